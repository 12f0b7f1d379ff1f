<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChallengeForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChallengeForm))
        Me.mainMenu = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.containsULabel = New System.Windows.Forms.Label()
        Me.containsOLabel = New System.Windows.Forms.Label()
        Me.containsILabel = New System.Windows.Forms.Label()
        Me.containsELabel = New System.Windows.Forms.Label()
        Me.mainWordLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.containALabel = New System.Windows.Forms.Label()
        Me.endingLabel = New System.Windows.Forms.Label()
        Me.startingLabel = New System.Windows.Forms.Label()
        Me.lengthLabel = New System.Windows.Forms.Label()
        Me.wordInfoTitles = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.guessButton = New System.Windows.Forms.Button()
        Me.guessTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.timerLabel = New System.Windows.Forms.Label()
        Me.pointsLabel = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.newWordTimer = New System.Windows.Forms.Timer(Me.components)
        Me.restartButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'mainMenu
        '
        Me.mainMenu.Location = New System.Drawing.Point(918, 592)
        Me.mainMenu.Name = "mainMenu"
        Me.mainMenu.Size = New System.Drawing.Size(75, 23)
        Me.mainMenu.TabIndex = 70
        Me.mainMenu.Text = "Main Menu"
        Me.mainMenu.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(891, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 18)
        Me.Label6.TabIndex = 69
        Me.Label6.Text = "Alex Sample"
        '
        'containsULabel
        '
        Me.containsULabel.AutoSize = True
        Me.containsULabel.ForeColor = System.Drawing.Color.White
        Me.containsULabel.Location = New System.Drawing.Point(521, 528)
        Me.containsULabel.Name = "containsULabel"
        Me.containsULabel.Size = New System.Drawing.Size(29, 13)
        Me.containsULabel.TabIndex = 68
        Me.containsULabel.Text = "Start"
        '
        'containsOLabel
        '
        Me.containsOLabel.AutoSize = True
        Me.containsOLabel.ForeColor = System.Drawing.Color.White
        Me.containsOLabel.Location = New System.Drawing.Point(521, 515)
        Me.containsOLabel.Name = "containsOLabel"
        Me.containsOLabel.Size = New System.Drawing.Size(29, 13)
        Me.containsOLabel.TabIndex = 67
        Me.containsOLabel.Text = "Start"
        '
        'containsILabel
        '
        Me.containsILabel.AutoSize = True
        Me.containsILabel.ForeColor = System.Drawing.Color.White
        Me.containsILabel.Location = New System.Drawing.Point(521, 502)
        Me.containsILabel.Name = "containsILabel"
        Me.containsILabel.Size = New System.Drawing.Size(29, 13)
        Me.containsILabel.TabIndex = 66
        Me.containsILabel.Text = "Start"
        '
        'containsELabel
        '
        Me.containsELabel.AutoSize = True
        Me.containsELabel.ForeColor = System.Drawing.Color.White
        Me.containsELabel.Location = New System.Drawing.Point(521, 489)
        Me.containsELabel.Name = "containsELabel"
        Me.containsELabel.Size = New System.Drawing.Size(29, 13)
        Me.containsELabel.TabIndex = 65
        Me.containsELabel.Text = "Start"
        '
        'mainWordLabel
        '
        Me.mainWordLabel.AutoSize = True
        Me.mainWordLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mainWordLabel.ForeColor = System.Drawing.Color.PeachPuff
        Me.mainWordLabel.Location = New System.Drawing.Point(433, 230)
        Me.mainWordLabel.Name = "mainWordLabel"
        Me.mainWordLabel.Size = New System.Drawing.Size(128, 39)
        Me.mainWordLabel.TabIndex = 64
        Me.mainWordLabel.Text = "Guess!"
        Me.mainWordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.PeachPuff
        Me.Label5.Location = New System.Drawing.Point(457, 217)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 13)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "The Word Is..."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe Print", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(112, 49)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(788, 168)
        Me.Label9.TabIndex = 62
        Me.Label9.Text = "WORD-GUESS"
        '
        'containALabel
        '
        Me.containALabel.AutoSize = True
        Me.containALabel.ForeColor = System.Drawing.Color.White
        Me.containALabel.Location = New System.Drawing.Point(521, 476)
        Me.containALabel.Name = "containALabel"
        Me.containALabel.Size = New System.Drawing.Size(29, 13)
        Me.containALabel.TabIndex = 61
        Me.containALabel.Text = "Start"
        '
        'endingLabel
        '
        Me.endingLabel.AutoSize = True
        Me.endingLabel.ForeColor = System.Drawing.Color.White
        Me.endingLabel.Location = New System.Drawing.Point(521, 450)
        Me.endingLabel.Name = "endingLabel"
        Me.endingLabel.Size = New System.Drawing.Size(29, 13)
        Me.endingLabel.TabIndex = 60
        Me.endingLabel.Text = "Start"
        '
        'startingLabel
        '
        Me.startingLabel.AutoSize = True
        Me.startingLabel.ForeColor = System.Drawing.Color.White
        Me.startingLabel.Location = New System.Drawing.Point(521, 424)
        Me.startingLabel.Name = "startingLabel"
        Me.startingLabel.Size = New System.Drawing.Size(29, 13)
        Me.startingLabel.TabIndex = 59
        Me.startingLabel.Text = "Start"
        '
        'lengthLabel
        '
        Me.lengthLabel.AutoSize = True
        Me.lengthLabel.ForeColor = System.Drawing.Color.White
        Me.lengthLabel.Location = New System.Drawing.Point(521, 397)
        Me.lengthLabel.Name = "lengthLabel"
        Me.lengthLabel.Size = New System.Drawing.Size(29, 13)
        Me.lengthLabel.TabIndex = 58
        Me.lengthLabel.Text = "Start"
        '
        'wordInfoTitles
        '
        Me.wordInfoTitles.AutoSize = True
        Me.wordInfoTitles.ForeColor = System.Drawing.Color.White
        Me.wordInfoTitles.Location = New System.Drawing.Point(432, 397)
        Me.wordInfoTitles.Name = "wordInfoTitles"
        Me.wordInfoTitles.Size = New System.Drawing.Size(85, 143)
        Me.wordInfoTitles.TabIndex = 57
        Me.wordInfoTitles.Text = "Word Length = " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Starting Let" &
    "ter = " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ending Lett" &
    "er = " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contains A =" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contains E =" &
    "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contains I =" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contains O =" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contains U =" &
    ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(414, 359)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(175, 25)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "Word Information"
        '
        'guessButton
        '
        Me.guessButton.Location = New System.Drawing.Point(463, 582)
        Me.guessButton.Name = "guessButton"
        Me.guessButton.Size = New System.Drawing.Size(75, 23)
        Me.guessButton.TabIndex = 54
        Me.guessButton.Text = "Guess!"
        Me.guessButton.UseVisualStyleBackColor = True
        '
        'guessTextBox
        '
        Me.guessTextBox.Location = New System.Drawing.Point(450, 556)
        Me.guessTextBox.Name = "guessTextBox"
        Me.guessTextBox.Size = New System.Drawing.Size(100, 20)
        Me.guessTextBox.TabIndex = 53
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe Print", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(135, 217)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 28)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Time"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe Print", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(748, 217)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 28)
        Me.Label7.TabIndex = 72
        Me.Label7.Text = "Points"
        '
        'timerLabel
        '
        Me.timerLabel.AutoSize = True
        Me.timerLabel.Font = New System.Drawing.Font("Segoe Print", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timerLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.timerLabel.Location = New System.Drawing.Point(94, 307)
        Me.timerLabel.Name = "timerLabel"
        Me.timerLabel.Size = New System.Drawing.Size(141, 112)
        Me.timerLabel.TabIndex = 73
        Me.timerLabel.Text = "60"
        '
        'pointsLabel
        '
        Me.pointsLabel.AutoSize = True
        Me.pointsLabel.Font = New System.Drawing.Font("Segoe Print", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pointsLabel.ForeColor = System.Drawing.Color.Orange
        Me.pointsLabel.Location = New System.Drawing.Point(734, 307)
        Me.pointsLabel.Name = "pointsLabel"
        Me.pointsLabel.Size = New System.Drawing.Size(94, 112)
        Me.pointsLabel.TabIndex = 74
        Me.pointsLabel.Text = "0"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(440, 285)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 48)
        Me.Button1.TabIndex = 75
        Me.Button1.Text = "START!"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'newWordTimer
        '
        '
        'restartButton
        '
        Me.restartButton.Location = New System.Drawing.Point(918, 563)
        Me.restartButton.Name = "restartButton"
        Me.restartButton.Size = New System.Drawing.Size(75, 23)
        Me.restartButton.TabIndex = 76
        Me.restartButton.Text = "Restart"
        Me.restartButton.UseVisualStyleBackColor = True
        '
        'ChallengeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.ClientSize = New System.Drawing.Size(1005, 627)
        Me.Controls.Add(Me.restartButton)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.pointsLabel)
        Me.Controls.Add(Me.timerLabel)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.mainMenu)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.containsULabel)
        Me.Controls.Add(Me.containsOLabel)
        Me.Controls.Add(Me.containsILabel)
        Me.Controls.Add(Me.containsELabel)
        Me.Controls.Add(Me.mainWordLabel)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.containALabel)
        Me.Controls.Add(Me.endingLabel)
        Me.Controls.Add(Me.startingLabel)
        Me.Controls.Add(Me.lengthLabel)
        Me.Controls.Add(Me.wordInfoTitles)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.guessButton)
        Me.Controls.Add(Me.guessTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ChallengeForm"
        Me.Text = "Challenge!"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mainMenu As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents containsULabel As Label
    Friend WithEvents containsOLabel As Label
    Friend WithEvents containsILabel As Label
    Friend WithEvents containsELabel As Label
    Friend WithEvents mainWordLabel As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents containALabel As Label
    Friend WithEvents endingLabel As Label
    Friend WithEvents startingLabel As Label
    Friend WithEvents lengthLabel As Label
    Friend WithEvents wordInfoTitles As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents guessButton As Button
    Friend WithEvents guessTextBox As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents timerLabel As Label
    Friend WithEvents pointsLabel As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents newWordTimer As Timer
    Friend WithEvents restartButton As Button
End Class
