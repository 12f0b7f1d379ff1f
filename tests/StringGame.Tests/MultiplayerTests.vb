''' <summary>
''' Plays a custom multiplayer round. Starting with no word leaves the clues at Start, a typed word
''' sets the clues, a guess differing only in case fails and the exact word wins, and reset clears
''' the round.
''' </summary>
Public Class MultiplayerTests

    <Fact>
    Sub ATypedWordGivesItsCluesAndOnlyTheExactGuessWins()
        Ui.Run(Sub()
                   Forms.MainMenuForm.Show()
                   Forms.MainMenuForm.multiButton.PerformClick()
                   Dim game = Forms.Form3
                   game.Button3.PerformClick()
                   Assert.Equal("Start", game.lengthLabel.Text)
                   game.mainWordTextBox.Text = "Apple"
                   game.Button3.PerformClick()
                   ' Apple gives length 5, first A, last e, and only A and E present; the capital
                   ' A counts because vowels are matched ignoring case, as in CluesOf.
                   Assert.Equal("5 A e True True False False False", CluesOn(game))
                   Assert.Equal("", game.mainWordTextBox.Text)

                   ' Same letters with a lowercase a: the guess must match case exactly.
                   game.guessTextBox.Text = "apple"
                   game.guessButton.PerformClick()
                   Assert.Equal("Try Again!", game.mainWordLabel.Text)
                   Assert.Equal(Color.Red, game.BackColor)

                   game.guessTextBox.Text = "Apple"
                   game.guessButton.PerformClick()
                   Assert.Equal(Color.Green, game.BackColor)
                   Assert.Equal("Apple", game.mainWordLabel.Text)

                   game.resetButton.PerformClick()
                   Assert.Equal("Guess!", game.mainWordLabel.Text)
                   Assert.Equal("Start", game.lengthLabel.Text)
                   Assert.Equal(Color.Teal, game.BackColor)
                   game.mainMenu.PerformClick()
               End Sub)
    End Sub
End Class
