''' <summary>
''' Runs a word-guessing game on a single form: each round picks one of 121 built-in words and shows
''' clues about it, and the player scores a point for typing it exactly. NewWord drives each round
''' by calling Reset to restore the starting labels, choosing the word, then calling WordInformation
''' to fill in the clues. A correct guess in Correct adds a point and starts newWordTimer, whose
''' tick begins the next round and stops the timer again. The class fields hold the current word,
''' its clue values and the running score, and every handler reads and writes them.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' The secret word for the current round, set only in NewWord; Reset empties it, but NewWord
    ''' always assigns it again before WordInformation reads it.
    ''' </summary>
    Dim word As String
    ''' <summary>
    ''' Held as a String so it can carry either the placeholder "Start" or the word's length, which
    ''' is converted to text when assigned.
    ''' </summary>
    Dim wordLength As String
    Dim startingL As String
    Dim endingL As String
    ''' <summary>
    ''' The random pick, from 1 to 121, that selects the word in NewWord's Select Case; zero only
    ''' between Reset and that pick.
    ''' </summary>
    Dim num As Integer
    Dim containsA As Boolean
    Dim containsE As Boolean
    Dim containsI As Boolean
    Dim containsO As Boolean
    Dim containsU As Boolean
    ''' <summary>
    ''' The running score: raised by Correct and set to zero by the reveal, reset and load paths.
    ''' </summary>
    Dim points As Integer

    Private Sub Button3_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Fills the clue labels from the current word and must run only after NewWord has set it,
    ''' because First and Last throw on an empty string.
    ''' </summary>
    Sub WordInformation()
        'word length information
        wordLength = word.Length
        lengthLabel.Text = wordLength

        'Contains A
        If word.Contains("a") Then
            containsA = True
        ElseIf word.Contains("A") Then
            containsA = True
        Else
            containsA = False
        End If

        'Contains E
        If word.Contains("e") Then
            containsE = True
        ElseIf word.Contains("E") Then
            containsE = True
        Else
            containsE = False
        End If

        'Contains I
        If word.Contains("i") Then
            containsI = True
        ElseIf word.Contains("I") Then
            containsI = True
        Else
            containsI = False
        End If

        'Contains O
        If word.Contains("o") Then
            containsO = True
        ElseIf word.Contains("O") Then
            containsO = True
        Else
            containsO = False
        End If

        'Contains u
        If word.Contains("u") Then
            containsU = True
        ElseIf word.Contains("U") Then
            containsU = True
        Else
            containsU = False
        End If

        'reveal information
        containALabel.Text = containsA
        containsELabel.Text = containsE
        containsILabel.Text = containsI
        containsOLabel.Text = containsO
        containsULabel.Text = containsU


        'find starting letter information
        startingLabel.Text = word.First

        'find ending letter information
        endingLabel.Text = word.Last

    End Sub


    ''' <summary>
    ''' Shows the answer and clears the score as the cost of giving up; it does not start
    ''' newWordTimer, so the same word stays in play.
    ''' </summary>
    Private Sub revealButton_Click(sender As Object, e As EventArgs) Handles revealButton.Click
        'helps the user understand what the word is (choosing not to put a word information)
        mainWordLabel.Text = word

        'getting rid of points (takes points off)
        points = 0
        pointsLabel.Text = points
    End Sub

    ''' <summary>
    ''' Clears the score before picking a new word, so the player starts from zero.
    ''' </summary>
    Private Sub resetButton_Click(sender As Object, e As EventArgs) Handles resetButton.Click
        ' Reset points
        points = 0
        pointsLabel.Text = points

        'Make a new word
        NewWord()
    End Sub

    ''' <summary>
    ''' Puts the form back to its start-of-round look, which also undoes the red or green background
    ''' left by the last guess.
    ''' </summary>
    Sub Reset()
        'background colors
        BackColor = Color.Teal

        'declaring the vowel variables as false
        containsA = False
        containsE = False
        containsI = False
        containsO = False
        containsU = False

        'the word
        wordLength = "Start"
        startingL = "Start"
        endingL = "Start"
        ' The word is emptied here and refilled by NewWord right after this call returns.
        word = String.Empty
        num = 0

        'Set all lables to their starting text
        mainWordLabel.Text = "Guess!"
        lengthLabel.Text = wordLength
        containALabel.Text = containsA
        startingLabel.Text = startingL
        endingLabel.Text = endingL
    End Sub


    Private Sub guessButton_Click(sender As Object, e As EventArgs) Handles guessButton.Click
        'if guess is correct
        If guessTextBox.Text = word Then

            'user has >=1 points
            Correct()

        Else
            'tell the correct user to try again
            mainWordLabel.Text = "Try Again!"
            ' Red marks a wrong guess and stays until Correct turns the background green or Reset
            ' makes it teal again.
            BackColor = Color.Red
        End If
    End Sub
    Sub Correct()
        ' A word already guessed scores once; the timer brings the next one.
        If newWordTimer.Enabled Then Exit Sub
        'make background green to show the user they have the correct answer
        BackColor = Color.Green

        'make the point the user correct answer
        mainWordLabel.Text = word

        'adds to user points
        points = points + 1
        pointsLabel.Text = points

        'new word timer
        newWordTimer.Enabled = True

    End Sub


    ''' <summary>
    ''' Order matters: Reset clears the labels and empties the word, the Select Case assigns a new
    ''' word, and WordInformation then reads that word to show its clues.
    ''' </summary>
    Sub NewWord()
        'Reset all labels
        Reset()

        'Randomizer
        Dim rand As New Random
        ' The upper bound of Next is exclusive, so num is from 1 to 121, and each of these values
        ' has a case below; the word is therefore never left empty.
        num = rand.Next(1, 122)

        'Change/Randomize the word
        Select Case num
            ' The plain "Case 1" and the "Case = n" forms both match when num equals that number.
            Case 1
                word = "Airplane"
            Case = 2
                word = "House"
            Case = 3
                word = "Easteregg"
            Case = 4
                word = "Xylophone"
            Case = 5
                word = "Money"
            Case = 6
                word = "America"
            Case = 7
                word = "Software"
            Case = 8
                word = "Computer"
            Case = 9
                word = "Keyboard"
            Case = 10
                word = "Winner"
            Case = 11
                word = "School"
            Case = 12
                word = "Pickle"
            Case = 13
                word = "Information"
            Case = 14
                word = "Sail"
            Case = 15
                word = "Green"
            Case = 16
                word = "Clock"
            Case = 17
                word = "Unfortunate"
            Case = 18
                word = "Defeat"
            Case = 19
                word = "Victory"
            Case = 20
                word = "Medieval"
            Case = 21
                word = "Murder"
            Case = 22
                word = "Language"
            Case = 23
                word = "Elephant"
            Case = 24
                word = "Octopus"
            Case = 25
                word = "Lion"
            Case = 26
                word = "Fortunate"
            Case = 27
                word = "March"
            Case = 28
                word = "August"
            Case = 29
                word = "Piano"
            Case = 30
                word = "Mouse"
            Case = 31
                word = "Sprint"
            Case = 32
                word = "Truck"
            Case = 33
                word = "Bagel"
            Case = 34
                word = "Bored"
            Case = 35
                word = "Punch"
            Case = 36
                word = "Fruit"
            Case = 37
                word = "Apple"
            Case = 38
                word = "Banana"
            Case = 39
                word = "Orange"
            Case = 40
                word = "Strawberry"
            Case = 41
                word = "Tree"
            Case = 42
                word = "Doctor"
            Case = 43
                word = "Input"
            Case = 44
                word = "Telephone"
            Case = 45
                word = "Destroy"
            Case = 46
                word = "Programmer"
            Case = 47
                word = "Justice"
            Case = 48
                word = "Injustice"
            Case = 49
                word = "Court"
            Case = 50
                word = "Lawyer"
            Case = 51
                word = "Convict"
            Case = 52
                word = "Prison"
            Case = 53
                word = "Among"
            Case = 54
                word = "Rust"
            Case = 55
                word = "President"
            Case = 56
                word = "Speaker"
            Case = 57
                word = "Dictator"
            Case = 58
                word = "Owner"
            Case = 59
                word = "Validate"
            Case = 60
                word = "Value"
            Case = 61
                word = "Verdict"
            Case = 62
                word = "Branch"
            Case = 63
                word = "Date"
            Case = 64
                word = "Zebra"
            Case = 65
                word = "Kangaroo"
            Case = 66
                word = "Bunny"
            Case = 67
                word = "Rabbit"
            Case = 68
                word = "Predator"
            Case = 69
                word = "Prey"
            Case = 70
                word = "Movie"
            Case = 71
                word = "Cinema"
            Case = 72
                word = "Theater"
            Case = 73
                word = "Present"
            Case = 74
                word = "Presentation"
            Case = 75
                word = "Story"
            Case = 76
                word = "Short"
            Case = 77
                word = "Long"
            Case = 78
                word = "Climb"
            Case = 79
                word = "Mountain"
            Case = 80
                word = "Ascent"
            Case = 81
                word = "Descent"
            Case = 82
                word = "Unknown"
            Case = 83
                word = "Known"
            Case = 84
                word = "Rise"
            Case = 85
                word = "Ground"
            Case = 86
                word = "Below"
            Case = 87
                word = "Above"
            Case = 88
                word = "Submarine"
            Case = 89
                word = "Source"
            Case = 90
                word = "Core"
            Case = 91
                word = "Control"
            Case = 92
                word = "Browse"
            Case = 93
                word = "Property"
            Case = 94
                word = "Masked"
            Case = 95
                word = "Domain"
            Case = 96
                word = "Provide"
            Case = 97
                word = "Exit"
            Case = 98
                word = "Window"
            Case = 99
                word = "Wall"
            Case = 100
                word = "Battle"
            Case = 101
                word = "Field"
            Case = 102
                word = "Name"
            Case = 103
                word = "Enforce"
            Case = 104
                word = "Processor"
            Case = 105
                word = "Extend"
            Case = 106
                word = "Analyze"
            Case = 107
                word = "Format"
            Case = 108
                word = "Project"
            Case = 109
                word = "Builder"
            Case = 110
                word = "Index"
            Case = 111
                word = "Size"
            Case = 112
                word = "Modifier"
            Case = 113
                word = "Friendship"
            Case = 114
                word = "Marry"
            Case = 115
                word = "Spouse"
            Case = 116
                word = "Travel"
            Case = 117
                word = "Destination"
            Case = 118
                word = "Moon"
            Case = 119
                word = "Levels"
            Case = 120
                word = "Forlorn"
            Case = 121
                word = "Decided"
        End Select

        'Reveals all the information about the word
        WordInformation()
    End Sub

    ''' <summary>
    ''' The first word is chosen when the form loads, so the clues are filled before the player sees
    ''' the form.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Start up everythign needed for the game to run
        NewWord()
        ' The score starts at zero here; pointsLabel is not set in this handler, so it keeps
        ' whatever text it already has until a point is scored or cleared.
        points = 0

    End Sub

    ''' <summary>
    ''' Hide keeps this form and its fields in memory, so the word and score are still there if the
    ''' form is shown again.
    ''' </summary>
    Private Sub mainMenu_Click(sender As Object, e As EventArgs) Handles mainMenu.Click
        'brings the user back to the main menu
        Me.Hide()
        MainMenuForm.Show()
    End Sub

    ''' <summary>
    ''' Runs once after each correct guess: it picks the next word, then stops the timer so there is
    ''' one new word per correct guess and Correct can score again.
    ''' </summary>
    Private Sub newWordTimer_Tick(sender As Object, e As EventArgs) Handles newWordTimer.Tick
        'its starts a new wordd
        NewWord()
        newWordTimer.Enabled = False

    End Sub
End Class
