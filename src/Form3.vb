''' <summary>
''' Runs a word-guessing round in which a word is typed in or drawn from a fixed list, and the form
''' shows clues about it while the player guesses. The round's word and clues live in the class
''' fields. Reset restores them to their starting state, and WordInformation then derives each clue
''' from the word and writes it to the labels, so Reset must come before WordInformation when a new
''' round starts. Guessing, revealing and reset all act on the same stored word.
''' </summary>
Public Class Form3

    ''' <summary>
    ''' Holds the current round's word; Reset sets it to an empty string, which guessButton_Click
    ''' treats as no round in progress.
    ''' </summary>
    Dim word As String
    Dim wordLength As String
    Dim startingL As String
    Dim endingL As String
    Dim num As Integer

    Dim containsA As Boolean
    Dim containsE As Boolean
    Dim containsI As Boolean
    Dim containsO As Boolean
    Dim containsU As Boolean

    ''' <summary>
    ''' An empty box leaves the round as it is. Otherwise Reset runs first so the previous round's
    ''' flags, colour and labels are cleared before the new word is read. The box is emptied
    ''' afterwards so the guessing player cannot see the word.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        If mainWordTextBox.Text = String.Empty Then Exit Sub
        Call Reset()
        word = mainWordTextBox.Text
        WordInformation()
        mainWordTextBox.Text = String.Empty

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)

        Call Reset()

        Dim strGen As New Random
        ' The upper bound of Next is exclusive, so num falls in 1 to 9 and every value matches one
        ' Case below.
        num = strGen.Next(1, 10)

        Select Case num

            Case 1
                word = "Cat"
            Case 2
                word = "Mouse"
            Case 3
                word = "Dog"
            Case 4
                word = "Xylophone"
            Case 5
                word = "School"
            Case 6
                word = "Airplane"
            Case 7
                word = "Computer"
            Case 8
                word = "House"
            Case 9
                word = "Lion"
        End Select

        Call WordInformation()


    End Sub

    ''' <summary>
    ''' Needs a non-empty word because First and Last read its end characters; the typed-word path
    ''' ensures this with its empty check.
    ''' </summary>
    Public Sub WordInformation()

        'word info label
        wordLength = word.Length
        ' The Integer length was converted to text when stored in the String field, so "Airplane"
        ' shows "8".
        lengthLabel.Text = wordLength

        'contains a label
        If word.Contains("a") Then
            containsA = True
        ElseIf word.Contains("A") Then
            containsA = True
        Else
            containsA = False
        End If
        'contains e Label
        If word.Contains("e") Then
            containsE = True
        ElseIf word.Contains("E") Then
            containsE = True
        Else
            containsE = False
        End If
        'contains i label
        If word.Contains("i") Then
            containsI = True
        ElseIf word.Contains("I") Then
            containsI = True
        Else
            containsI = False
        End If
        'contains o label
        If word.Contains("o") Then
            containsO = True
        ElseIf word.Contains("O") Then
            containsO = True
        Else
            containsO = False
        End If
        'contains u label
        If word.Contains("u") Then
            containsU = True
        ElseIf word.Contains("U") Then
            containsU = True
        Else
            containsU = False
        End If

        ' Each flag above ignores case by testing both letter forms, and the labels show the
        ' Booleans as "True" or "False"; "Dog" gives True only for O.
        containALabel.Text = containsA
        containsELabel.Text = containsE
        containsILabel.Text = containsI
        containsOLabel.Text = containsO
        containsULabel.Text = containsU

        'set label to starting letter
        startingLabel.Text = word.First
        'set label to ending letter
        endingLabel.Text = word.Last

    End Sub


    Private Sub revealButton_Click(sender As Object, e As EventArgs) Handles revealButton.Click

        'reveal the word.
        mainWordLabel.Text = word

    End Sub

    Private Sub resetButton_Click(sender As Object, e As EventArgs) Handles resetButton.Click

        Reset()

    End Sub

    ''' <summary>
    ''' The "Start" placeholders fill the length and letter labels until the next word is read.
    ''' </summary>
    Public Sub Reset()

        ' Teal marks a fresh round, replacing the red or green left by the last guess.
        BackColor = Color.Teal

        containsA = False
        containsE = False
        containsI = False
        containsO = False
        containsU = False

        wordLength = "Start"
        startingL = "Start"
        endingL = "Start"
        word = String.Empty
        num = 0

        'reset label text
        mainWordLabel.Text = "Guess!"

        lengthLabel.Text = wordLength

        containALabel.Text = containsA
        containsELabel.Text = containsE
        containsILabel.Text = containsI
        containsOLabel.Text = containsO
        containsULabel.Text = containsU

        startingLabel.Text = startingL
        endingLabel.Text = endingL

    End Sub

    Private Sub guessButton_Click(sender As Object, e As EventArgs) Handles guessButton.Click

        ' The non-empty check stops an empty guess from matching the cleared word after Reset.
        If guessTextBox.Text = word And word <> String.Empty Then

            Correct()

        Else

            mainWordLabel.Text = "Try Again!"
            BackColor = Color.Red

        End If

    End Sub

    Public Sub Correct()

        BackColor = Color.Green
        mainWordLabel.Text = word

    End Sub

    Private Sub mainMenu_Click(sender As Object, e As EventArgs) Handles mainMenu.Click

        ' Hiding rather than closing keeps this form instance, with its fields and labels as they
        ' were.
        Hide()
        MainMenuForm.Show()

    End Sub
End Class
