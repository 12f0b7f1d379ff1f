''' <summary>
''' Drives one challenge game through the default forms on the shared UI thread: start, a right
''' guess, a wrong guess, a restart, and a clock that runs out. The test never reads the hidden word
''' directly; Candidates finds it by matching the shown clues against the word list, and PumpUntil
''' handles messages so the form's timer can tick.
''' </summary>
Public Class ChallengeTests

    <Fact>
    Sub StartCountsDownARightGuessScoresAndAWrongGuessOrTheTimeEndsTheGame()
        Ui.Run(Sub()
                   ' Clearing the default instance makes the menu click create a fresh challenge
                   ' form, so no points or timer state carry over from another test.
                   Forms.ChallengeForm = Nothing
                   Forms.MainMenuForm.Show()
                   Forms.MainMenuForm.Button2.PerformClick()
                   Dim game = Forms.ChallengeForm
                   game.Button1.PerformClick()
                   Assert.NotEmpty(Candidates(game))
                   ' PumpUntil lets the timer tick; the label must read 59 within three seconds of
                   ' Start.
                   Assert.True(PumpUntil(Function() game.timerLabel.Text = "59", 3))

                   ' Source and Spouse give the same clues; a player would start again.
                   Do While Candidates(game).Count > 1
                       ' Restarting draws new words until the clues fit exactly one list word, so
                       ' the guess below is certain.
                       game.restartButton.PerformClick()
                   Loop
                   game.guessTextBox.Text = Candidates(game).Single()
                   game.guessButton.PerformClick()
                   Assert.Equal("1", game.pointsLabel.Text)
                   Assert.Equal("", game.guessTextBox.Text)
                   Assert.Equal(Color.Teal, game.BackColor)

                   ' A lowercased word counts as wrong, and one wrong guess is expected to end the
                   ' game at once.
                   game.guessTextBox.Text = Candidates(game).First().ToLowerInvariant()
                   game.guessButton.PerformClick()
                   Assert.Equal("You lost!", game.mainWordLabel.Text)
                   Assert.Equal(Color.Red, game.BackColor)
                   Assert.False(game.guessTextBox.Visible)
                   Assert.False(game.lengthLabel.Visible)

                   ' Restart must undo the loss: points back to 0, teal again, and the hidden clue
                   ' controls shown.
                   game.restartButton.PerformClick()
                   Assert.Equal("0", game.pointsLabel.Text)
                   Assert.Equal(Color.Teal, game.BackColor)
                   Assert.True(game.guessTextBox.Visible)
                   Assert.True(game.lengthLabel.Visible)
                   Assert.NotEmpty(Candidates(game))

                   ' A 1 ms interval lets the countdown run out within the pump time below.
                   game.Timer1.Interval = 1
                   game.mainMenu.PerformClick()
                   ' While the player is away at the menu, the game must not end within two
                   ' seconds.
                   Assert.False(PumpUntil(Function() game.BackColor = Color.Red, 2))
                   Forms.MainMenuForm.Button2.PerformClick()
                   ' Reopening the challenge lets the 1 ms countdown run again until it reaches 0
                   ' and ends the game.
                   Assert.True(PumpUntil(Function() Not game.guessTextBox.Visible, 10))
                   Assert.Equal("0", game.timerLabel.Text)
                   Assert.Equal(Color.Red, game.BackColor)
                   Forms.ChallengeForm = Nothing
               End Sub)
    End Sub
End Class
