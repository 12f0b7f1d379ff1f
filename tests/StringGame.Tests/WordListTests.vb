''' <summary>
''' Checks that the Word List screen holds 121 different words and that ten singleplayer words, each
''' revealed after a reset, all come from that list.
''' </summary>
Public Class WordListTests

    <Fact>
    Sub HoldsTheWordsThatSingleplayerPicks()
        Ui.Run(Sub()
                   Forms.MainMenuForm.Show()
                   Forms.MainMenuForm.wordList.PerformClick()
                   Dim words = Forms.WordListForm.wordListBox.Items.Cast(Of String)().ToList()
                   ' Only distinct words are counted, so a duplicate entry would not change this
                   ' number.
                   Assert.Equal(121, words.Distinct().Count())
                   Forms.WordListForm.mainMenu.PerformClick()

                   Forms.MainMenuForm.singleButton.PerformClick()
                   For i = 1 To 10
                       Forms.Form1.resetButton.PerformClick()
                       Forms.Form1.revealButton.PerformClick()
                       Assert.Contains(Forms.Form1.mainWordLabel.Text, words)
                   Next
                   Forms.Form1.mainMenu.PerformClick()
               End Sub)
    End Sub
End Class
