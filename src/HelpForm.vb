''' <summary>
''' Its main-menu button hides this screen and shows the main menu form.
''' </summary>
Public Class HelpForm

    Private Sub mainMenu_Click(sender As Object, e As EventArgs) Handles mainMenu.Click

        Hide()
        MainMenuForm.Show()

    End Sub
End Class
