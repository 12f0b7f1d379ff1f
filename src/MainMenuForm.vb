''' <summary>
''' Acts as a hub that opens the single-player, multiplayer, help, word-list and challenge forms
''' through their default instances, hiding this menu rather than closing it so it stays loaded for
''' reuse, while the quit button closes the menu itself.
''' </summary>
Public Class MainMenuForm
    Private Sub quitButton_Click(sender As Object, e As EventArgs) Handles quitButton.Click
        Me.Close()
    End Sub

    Private Sub singleButton_Click(sender As Object, e As EventArgs) Handles singleButton.Click
        Form1.Show()
        Me.Hide()
    End Sub

    Private Sub multiButton_Click(sender As Object, e As EventArgs) Handles multiButton.Click
        Form3.Show()
        Me.Hide()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        HelpForm.Show()
    End Sub

    Private Sub wordList_Click(sender As Object, e As EventArgs) Handles wordList.Click
        WordListForm.Show()
        Me.Hide()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Hide()
        ChallengeForm.Show()
    End Sub


End Class
