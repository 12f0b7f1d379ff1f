''' <summary>
''' Opens help from the menu and checks that its text names each of the three game modes, then goes
''' back.
''' </summary>
Public Class HelpTests

    <Fact>
    Sub OpensWithTheHelpOfEachMode()
        Ui.Run(Sub()
                   Forms.MainMenuForm.Show()
                   Forms.MainMenuForm.Button1.PerformClick()
                   Dim help = Forms.HelpForm
                   Assert.True(help.Visible)
                   ' Contains matches substrings, so other text may surround each mode name.
                   For Each mode In {"Singleplayer (Random)", "Multiplayer (Custom)", "Challenge (Timed)"}
                       Assert.Contains(mode, help.helpLabel.Text)
                   Next
                   help.mainMenu.PerformClick()
               End Sub)
    End Sub
End Class
