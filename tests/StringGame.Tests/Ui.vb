<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test bodies on one STA thread, as the program runs its screens on one thread, so the
''' default instances of My.Forms (kept per thread) and the forms' timers are shared by all tests.
''' </summary>
Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each item In Work.GetConsumingEnumerable()
                                    item()
                                Next
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        Return t
    End Function

    ReadOnly Property Forms As StringGame.My.MyProject.MyForms
        Get
            Return StringGame.My.MyProject.Forms
        End Get
    End Property

    Private ReadOnly ClueLabels As String() = {"lengthLabel", "startingLabel", "endingLabel", "containALabel", "containsELabel", "containsILabel", "containsOLabel", "containsULabel"}

    ''' <summary>The clues as the screen shows them: length, first, last letter, then A E I O U.</summary>
    Function CluesOn(screen As Form) As String
        Return String.Join(" ", ClueLabels.Select(Function(name) screen.Controls(name).Text))
    End Function

    ''' <summary>The clues a word should give, in the order of CluesOn.</summary>
    Function CluesOf(word As String) As String
        Dim vowels = "AEIOU".Select(Function(v) CStr(word.ToUpperInvariant().IndexOf(v) >= 0))
        Return String.Join(" ", {CStr(word.Length), CStr(word(0)), CStr(word(word.Length - 1))}.Concat(vowels))
    End Function

    ''' <summary>The words of the Word List screen that fit the clues on a screen, as a player would find them.</summary>
    Function Candidates(screen As Form) As List(Of String)
        Dim shown = CluesOn(screen)
        Return Forms.WordListForm.wordListBox.Items.Cast(Of String)().Where(Function(w) CluesOf(w) = shown).ToList()
    End Function

    Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Handles the screen's messages and timers until the condition holds or time runs out.</summary>
    Function PumpUntil(condition As Func(Of Boolean), seconds As Double) As Boolean
        Dim until = DateTime.Now.AddSeconds(seconds)
        Do Until condition() OrElse DateTime.Now > until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return condition()
    End Function
End Module
