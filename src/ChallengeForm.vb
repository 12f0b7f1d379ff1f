''' <summary>
''' Runs a timed word-guessing game on a form: a word is drawn at random from a fixed list, and the
''' player sees only its length, its first and last letters and which vowels it contains. Button1
''' starts play by calling NewWord and enabling Timer1. Each guess either scores a point and draws
''' the next word through Correct, or ends play through GameOver. NewWord always runs Reset first
''' and WordInformation last, so the hint labels are cleared and then refilled for the new word.
''' Timer ticks count counter down and call GameOver at zero, and NewGame shows the hidden controls
''' again, zeroes points and restarts the countdown.
''' </summary>
Public Class ChallengeForm

    ''' <summary>
    ''' The current answer: Nothing until the first NewWord, String.Empty for a moment after Reset
    ''' inside NewWord, then one of the 121 listed words.
    ''' </summary>
    Dim word As String
    ''' <summary>
    ''' Held as a String, so the Integer length assigned in WordInformation becomes text, e.g. 8
    ''' becomes "8".
    ''' </summary>
    Dim wordLength As String
    Dim startingL As String
    Dim endingL As String
    ''' <summary>
    ''' The random pick made in NewWord, from 1 to 121, which chooses the Case; Reset sets it to 0.
    ''' </summary>
    Dim num As Integer
    ''' <summary>
    ''' The five vowel flags are worked out again for every word and shown on their labels.
    ''' </summary>
    Dim containsA As Boolean
    Dim containsE As Boolean
    Dim containsI As Boolean
    Dim containsO As Boolean
    Dim containsU As Boolean
    ''' <summary>
    ''' Timer ticks left in the round; Timer1_Tick counts it down and ends the game once it is 0 or
    ''' below.
    ''' </summary>
    Dim counter As Integer
    ''' <summary>
    ''' Score for the current game; each correct guess adds one, and only Load and NewGame set it
    ''' back to 0, so the score from a lost game stays on pointsLabel.
    ''' </summary>
    Dim points As Integer

    Private Sub Button3_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)

    End Sub

    'Method for displaying the basic info of the word like contains, length, and first/last characters
    Sub WordInformation()
        ' Runs after NewWord has set word; every listed word is non-empty, which First and Last
        ' below need, since they throw on an empty sequence.
        wordLength = word.Length
        lengthLabel.Text = wordLength

        ' Each vowel is tested in its lower-case form first and its upper-case form second, so a
        ' capital first letter still counts, e.g. "Apple" has no lower-case a and sets containsA
        ' through the ElseIf.
        If word.Contains("a") Then
            containsA = True
        ElseIf word.Contains("A") Then
            containsA = True
        Else
            containsA = False
        End If

        If word.Contains("e") Then
            containsE = True
        ElseIf word.Contains("E") Then
            containsE = True
        Else
            containsE = False
        End If

        If word.Contains("i") Then
            containsI = True
        ElseIf word.Contains("I") Then
            containsI = True
        Else
            containsI = False
        End If

        If word.Contains("o") Then
            containsO = True
        ElseIf word.Contains("O") Then
            containsO = True
        Else
            containsO = False
        End If

        If word.Contains("u") Then
            containsU = True
        ElseIf word.Contains("U") Then
            containsU = True
        Else
            containsU = False
        End If

        ' Assigning a Boolean to Text shows it as "True" or "False".
        containALabel.Text = containsA
        containsELabel.Text = containsE
        containsILabel.Text = containsI
        containsOLabel.Text = containsO
        containsULabel.Text = containsU
        ' First and Last return single Chars, e.g. "Pickle" shows P and e.
        startingLabel.Text = word.First()
        endingLabel.Text = word.Last()
    End Sub

    'Sub for reseting all labels to default state
    Sub Reset()
        ' Puts back the playing background that GameOver turns red.
        BackColor = Color.Teal
        containsA = False
        containsE = False
        containsI = False
        containsO = False
        containsU = False
        ' The "Start" texts are placeholders; when NewWord calls Reset, WordInformation replaces
        ' them straight after.
        wordLength = "Start"
        startingL = "Start"
        endingL = "Start"
        word = String.Empty
        num = 0
        mainWordLabel.Text = "Guess!"

        lengthLabel.Text = wordLength
        containALabel.Text = containsA
        startingLabel.Text = startingL
        endingLabel.Text = endingL
    End Sub

    'Clicking the guess button either initializes a new word or ends the game.
    Private Sub guessButton_Click(sender As Object, e As EventArgs) Handles guessButton.Click
        ' VB's = on strings treats Nothing as an empty string, so before the first word is drawn
        ' an empty box counts as a match.
        If guessTextBox.Text = word Then
            Correct()
        Else
            ' A single wrong guess ends the game in the same way as running out of time; points
            ' are left unchanged.
            mainWordLabel.Text = "You lost!"
            GameOver()
        End If

    End Sub

    'Shows the guessed word, writes a new word, adds a point and clears the guess box
    Sub Correct()
        Dim guessedWord As String = word
        ' NewWord calls Reset, which sets mainWordLabel back to "Guess!", so the guessed word is
        ' shown after it.
        NewWord()
        mainWordLabel.Text = guessedWord
        ' NewWord does not touch points, so the score carries from one word to the next.
        points = points + 1
        pointsLabel.Text = points
        guessTextBox.Text = String.Empty
    End Sub

    'Generates a random integer and uses that integer to initiate a new word
    Sub NewWord()
        Reset()
        Dim rnd As New Random
        ' The upper bound of Next is exclusive, so num runs from 1 to 121 and every value has a
        ' Case below, e.g. 121 gives "Decided"; word is never left empty.
        num = rnd.Next(1, 122)

        Select Case num
            Case 1
                word = "Airplane"
            Case 2
                word = "House"
            Case 3
                word = "Easteregg"
            Case 4
                word = "Xylophone"
            Case 5
                word = "Money"
            Case 6
                word = "America"
            Case 7
                word = "Software"
            Case 8
                word = "Computer"
            Case 9
                word = "Keyboard"
            Case 10
                word = "Winner"
            Case 11
                word = "School"
            Case 12
                word = "Pickle"
            Case 13
                word = "Information"
            Case 14
                word = "Sail"
            Case 15
                word = "Green"
            Case 16
                word = "Clock"
            Case 17
                word = "Unfortunate"
            Case 18
                word = "Defeat"
            Case 19
                word = "Victory"
            Case 20
                word = "Medieval"
            Case 21
                word = "Murder"
            Case 22
                word = "Language"
            Case 23
                word = "Elephant"
            Case 24
                word = "Octopus"
            Case 25
                word = "Lion"
            Case 26
                word = "Fortunate"
            Case 27
                word = "March"
            Case 28
                word = "August"
            Case 29
                word = "Piano"
            Case 30
                word = "Mouse"
            Case 31
                word = "Sprint"
            Case 32
                word = "Truck"
            Case 33
                word = "Bagel"
            Case 34
                word = "Bored"
            Case 35
                word = "Punch"
            Case 36
                word = "Fruit"
            Case 37
                word = "Apple"
            Case 38
                word = "Banana"
            Case 39
                word = "Orange"
            Case 40
                word = "Strawberry"
            Case 41
                word = "Tree"
            Case 42
                word = "Doctor"
            Case 43
                word = "Input"
            Case 44
                word = "Telephone"
            Case 45
                word = "Destroy"
            Case 46
                word = "Programmer"
            Case 47
                word = "Justice"
            Case 48
                word = "Injustice"
            Case 49
                word = "Court"
            Case 50
                word = "Lawyer"
            Case 51
                word = "Convict"
            Case 52
                word = "Prison"
            Case 53
                word = "Among"
            Case 54
                word = "Rust"
            Case 55
                word = "President"
            Case 56
                word = "Speaker"
            Case 57
                word = "Dictator"
            Case 58
                word = "Owner"
            Case 59
                word = "Validate"
            Case 60
                word = "Value"
            Case 61
                word = "Verdict"
            Case 62
                word = "Branch"
            Case 63
                word = "Date"
            Case 64
                word = "Zebra"
            Case 65
                word = "Kangaroo"
            Case 66
                word = "Bunny"
            Case 67
                word = "Rabbit"
            Case 68
                word = "Predator"
            Case 69
                word = "Prey"
            Case 70
                word = "Movie"
            Case 71
                word = "Cinema"
            Case 72
                word = "Theater"
            Case 73
                word = "Present"
            Case 74
                word = "Presentation"
            Case 75
                word = "Story"
            Case 76
                word = "Short"
            Case 77
                word = "Long"
            Case 78
                word = "Climb"
            Case 79
                word = "Mountain"
            Case 80
                word = "Ascent"
            Case 81
                word = "Descent"
            Case 82
                word = "Unknown"
            Case 83
                word = "Known"
            Case 84
                word = "Rise"
            Case 85
                word = "Ground"
            Case 86
                word = "Below"
            Case 87
                word = "Above"
            Case 88
                word = "Submarine"
            Case 89
                word = "Source"
            Case 90
                word = "Core"
            Case 91
                word = "Control"
            Case 92
                word = "Browse"
            Case 93
                word = "Property"
            Case 94
                word = "Masked"
            Case 95
                word = "Domain"
            Case 96
                word = "Provide"
            Case 97
                word = "Exit"
            Case 98
                word = "Window"
            Case 99
                word = "Wall"
            Case 100
                word = "Battle"
            Case 101
                word = "Field"
            Case 102
                word = "Name"
            Case 103
                word = "Enforce"
            Case 104
                word = "Processor"
            Case 105
                word = "Extend"
            Case 106
                word = "Analyze"
            Case 107
                word = "Format"
            Case 108
                word = "Project"
            Case 109
                word = "Builder"
            Case 110
                word = "Index"
            Case 111
                word = "Size"
            Case 112
                word = "Modifier"
            Case 113
                word = "Friendship"
            Case 114
                word = "Marry"
            Case 115
                word = "Spouse"
            Case 116
                word = "Travel"
            Case 117
                word = "Destination"
            Case 118
                word = "Moon"
            Case 119
                word = "Levels"
            Case 120
                word = "Forlorn"
            Case 121
                word = "Decided"
        End Select
        ' Fills the hint labels from the word chosen above.
        WordInformation()

    End Sub

    'When the form is loaded set points to 0
    Private Sub ChallengeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the score is set here; counter and Timer1 wait for Button1.
        points = 0
    End Sub

    'Go back to the main menu from challenge mode
    Private Sub mainMenu_Click(sender As Object, e As EventArgs) Handles mainMenu.Click
        ' Hide keeps this form and its fields alive, so the same instance is there when it is
        ' shown again.
        Me.Hide()
        MainMenuForm.Show()
        ' NewGame runs after the form is hidden, leaving a fresh word and zero points on it, and
        ' it also re-enables Timer1, whose ticks do nothing until the form is shown again.
        NewGame()
    End Sub

    'When the game starts create a new word
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' NewWord clears and fills every hint before the countdown begins.
        NewWord()
        ' Starting at 60, the first tick shows 59, and GameOver comes on the tick after the one
        ' that shows 0.
        counter = 60
        Timer1.Enabled = True
        ' No code in this form shows Button1 again; later games start through restartButton or
        ' mainMenu, both of which call NewGame.
        Button1.Hide()
    End Sub

    'Timer that actives every second
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Ticks are ignored while the form is hidden, so counter holds its value until the form is
        ' shown.
        If Not Visible Then Exit Sub
        ' The check comes before the decrement, so a counter of 1 becomes 0 and is displayed, and
        ' only the next tick calls GameOver.
        If counter <= 0 Then
            GameOver()
        Else
            counter = counter - 1
            timerLabel.Text = counter
        End If
    End Sub

    'Method for when the time runs out and the game is lost
    Sub GameOver()
        ' Stopping Timer1 first means no later tick calls GameOver again.
        Timer1.Enabled = False
        ' Hides the hints and guess controls so no further guess can be made; mainWordLabel and
        ' pointsLabel stay visible.
        wordInfoTitles.Hide()
        containALabel.Hide()
        containsELabel.Hide()
        containsILabel.Hide()
        containsOLabel.Hide()
        containsULabel.Hide()
        guessTextBox.Hide()
        guessButton.Hide()
        Label3.Hide()
        startingLabel.Hide()
        endingLabel.Hide()
        lengthLabel.Hide()

        ' Red marks the loss; NewGame and Reset set it back to Teal.
        BackColor = Color.Red
    End Sub

    'Method for starting a new game from a loss
    Sub NewGame()
        ' Clears any guess left over from the last game.
        guessTextBox.Text = String.Empty
        BackColor = Color.Teal
        ' NewWord also runs Reset and fills the hints for a fresh word; points is zeroed after it,
        ' since NewWord leaves points alone.
        NewWord()
        points = 0

        pointsLabel.Text = points
        ' 61 makes the first tick show 60, while Button1's 60 makes its first tick show 59.
        counter = 61
        Timer1.Enabled = True

        ' Shows again, one by one, each control that GameOver hid.
        wordInfoTitles.Show()
        containALabel.Show()
        containsELabel.Show()
        containsILabel.Show()
        containsOLabel.Show()
        containsULabel.Show()
        guessTextBox.Show()
        guessButton.Show()
        Label3.Show()
        startingLabel.Show()
        endingLabel.Show()
        lengthLabel.Show()

    End Sub

    ''' <summary>
    ''' Calls NewGame whether or not the current game has ended, so it also restarts a game in
    ''' progress and zeroes its points.
    ''' </summary>
    Private Sub restartButton_Click(sender As Object, e As EventArgs) Handles restartButton.Click
        NewGame()
    End Sub
End Class
