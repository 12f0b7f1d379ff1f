<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HelpForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.helpLabel = New System.Windows.Forms.Label()
        Me.mainMenu = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'helpLabel
        '
        Me.helpLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpLabel.ForeColor = System.Drawing.Color.White
        Me.helpLabel.Location = New System.Drawing.Point(100, 40)
        Me.helpLabel.Name = "helpLabel"
        Me.helpLabel.Size = New System.Drawing.Size(800, 540)
        Me.helpLabel.TabIndex = 0
        Me.helpLabel.Text = "How to play" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Every mode shows clues about a hidden word: its length, its starting and ending letter, and whether it contains each of the vowels A, E, I, O and U (True or False). Type a guess in the box and press Guess!." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Singleplayer (Random): the game picks a word. A right guess turns the screen green, adds a point and brings a new word a second later. A wrong guess turns it red with ""Try Again!"". Reveal shows the word and sets your points to 0. Reset sets your points to 0 and picks a new word." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Multiplayer (Custom): one player types a word under Input Word and presses Go! (the box is emptied so the word stays hidden); the other player guesses it. There are no points. Reveal shows the word and Reset clears the round." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Challenge (Timed): START! begins 60 seconds. Each right guess scores a point and brings the next word. A wrong guess, or the end of the time, ends the game. Restart begins again." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A guess must match the word exactly, capital first letter included."
        '
        'mainMenu
        '
        Me.mainMenu.Location = New System.Drawing.Point(912, 593)
        Me.mainMenu.Name = "mainMenu"
        Me.mainMenu.Size = New System.Drawing.Size(75, 23)
        Me.mainMenu.TabIndex = 1
        Me.mainMenu.Text = "Main Menu"
        Me.mainMenu.UseVisualStyleBackColor = True
        '
        'HelpForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.ClientSize = New System.Drawing.Size(999, 628)
        Me.Controls.Add(Me.mainMenu)
        Me.Controls.Add(Me.helpLabel)
        Me.Name = "HelpForm"
        Me.Text = "Help"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents helpLabel As Label
    Friend WithEvents mainMenu As Button
End Class
