''' <summary>
''' Clicks every menu button in turn, checking that each one swaps the menu for its screen and that
''' the screen's own main-menu button swaps them back; quitting at the end disposes the menu.
''' </summary>
Public Class MainMenuTests

    <Fact>
    Sub EachMenuButtonOpensItsScreenWhoseMainMenuButtonComesBackAndQuitCloses()
        Ui.Run(Sub()
                   Dim menu = Forms.MainMenuForm
                   menu.Show()
                   Dim buttons As Button() = {menu.Button2, menu.multiButton, menu.singleButton, menu.wordList, menu.Button1}
                   ' The arrays pair by index: each button must open the form at the same
                   ' position.
                   Dim screens As Form() = {Forms.ChallengeForm, Forms.Form3, Forms.Form1, Forms.WordListForm, Forms.HelpForm}
                   For i = 0 To buttons.Length - 1
                       buttons(i).PerformClick()
                       Assert.True(screens(i).Visible, buttons(i).Text)
                       Assert.False(menu.Visible, buttons(i).Text)
                       ' The button is looked up by the control name mainMenu, so every screen
                       ' must keep that name.
                       CType(screens(i).Controls("mainMenu"), Button).PerformClick()
                       Assert.False(screens(i).Visible, buttons(i).Text)
                       Assert.True(menu.Visible, buttons(i).Text)
                   Next
                   ' Quit runs last because it disposes the menu.
                   menu.quitButton.PerformClick()
                   Assert.True(menu.IsDisposed)
               End Sub)
    End Sub
End Class
