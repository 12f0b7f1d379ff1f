''' <summary>
''' Plays singleplayer on a fresh default form. Reveal shows the word so its clues can be checked
''' against it. A guess with changed case fails, the exact guess scores, and a timer then brings the
''' next word. Both reveal and reset set the points back to 0.
''' </summary>
Public Class SingleplayerTests

    <Fact>
    Sub CluesFitTheWordAndGuessesScoreWhileRevealAndResetClearThePoints()
        Ui.Run(Sub()
                   Forms.Form1 = Nothing
                   Forms.MainMenuForm.Show()
                   Forms.MainMenuForm.singleButton.PerformClick()
                   Dim game = Forms.Form1
                   ' Reveal puts the hidden word in mainWordLabel, and the guesses below reuse it.
                   game.revealButton.PerformClick()
                   Dim word = game.mainWordLabel.Text
                   Assert.Equal(CluesOf(word), CluesOn(game))

                   game.guessTextBox.Text = word.ToLowerInvariant()
                   game.guessButton.PerformClick()
                   Assert.Equal("Try Again!", game.mainWordLabel.Text)
                   Assert.Equal(Color.Red, game.BackColor)

                   game.guessTextBox.Text = word
                   game.guessButton.PerformClick()
                   Assert.Equal(Color.Green, game.BackColor)
                   Assert.Equal("1", game.pointsLabel.Text)
                   ' After a right guess newWordTimer runs; once it stops, the label and colour
                   ' must be back at Guess! and teal.
                   Assert.True(PumpUntil(Function() Not game.newWordTimer.Enabled, 3))
                   Assert.Equal("Guess!", game.mainWordLabel.Text)
                   Assert.Equal(Color.Teal, game.BackColor)

                   ' Revealing after scoring must drop the point back to 0.
                   game.revealButton.PerformClick()
                   Assert.Equal("0", game.pointsLabel.Text)
                   Assert.Equal(CluesOf(game.mainWordLabel.Text), CluesOn(game))

                   game.guessTextBox.Text = game.mainWordLabel.Text
                   game.guessButton.PerformClick()
                   ' The guess above scores on the revealed word, yet reset must still leave
                   ' points at 0 and the word hidden.
                   game.resetButton.PerformClick()
                   Assert.Equal("0", game.pointsLabel.Text)
                   Assert.Equal("Guess!", game.mainWordLabel.Text)
                   Assert.NotEmpty(Candidates(game))
                   game.mainMenu.PerformClick()
               End Sub)
    End Sub
End Class
