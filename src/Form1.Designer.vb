<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.guessTextBox = New System.Windows.Forms.TextBox()
        Me.guessButton = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lengthLabel = New System.Windows.Forms.Label()
        Me.startingLabel = New System.Windows.Forms.Label()
        Me.endingLabel = New System.Windows.Forms.Label()
        Me.containALabel = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.resetButton = New System.Windows.Forms.Button()
        Me.revealButton = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.mainWordLabel = New System.Windows.Forms.Label()
        Me.containsELabel = New System.Windows.Forms.Label()
        Me.containsILabel = New System.Windows.Forms.Label()
        Me.containsOLabel = New System.Windows.Forms.Label()
        Me.containsULabel = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.mainMenu = New System.Windows.Forms.Button()
        Me.pointsLabel = New System.Windows.Forms.Label()
        Me.newWordTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'guessTextBox
        '
        Me.guessTextBox.Location = New System.Drawing.Point(450, 552)
        Me.guessTextBox.Name = "guessTextBox"
        Me.guessTextBox.Size = New System.Drawing.Size(100, 20)
        Me.guessTextBox.TabIndex = 3
        '
        'guessButton
        '
        Me.guessButton.Location = New System.Drawing.Point(463, 578)
        Me.guessButton.Name = "guessButton"
        Me.guessButton.Size = New System.Drawing.Size(75, 23)
        Me.guessButton.TabIndex = 5
        Me.guessButton.Text = "Guess!"
        Me.guessButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(414, 355)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(175, 25)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Word Information"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(432, 393)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 143)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Word Length = " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Starting Letter = " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ending " &
    "Letter = " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contains A =" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contains E =" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contains I =" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Conta" &
    "ins O =" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contains U ="
        '
        'lengthLabel
        '
        Me.lengthLabel.AutoSize = True
        Me.lengthLabel.ForeColor = System.Drawing.Color.White
        Me.lengthLabel.Location = New System.Drawing.Point(521, 393)
        Me.lengthLabel.Name = "lengthLabel"
        Me.lengthLabel.Size = New System.Drawing.Size(29, 13)
        Me.lengthLabel.TabIndex = 12
        Me.lengthLabel.Text = "Start"
        '
        'startingLabel
        '
        Me.startingLabel.AutoSize = True
        Me.startingLabel.ForeColor = System.Drawing.Color.White
        Me.startingLabel.Location = New System.Drawing.Point(521, 420)
        Me.startingLabel.Name = "startingLabel"
        Me.startingLabel.Size = New System.Drawing.Size(29, 13)
        Me.startingLabel.TabIndex = 13
        Me.startingLabel.Text = "Start"
        '
        'endingLabel
        '
        Me.endingLabel.AutoSize = True
        Me.endingLabel.ForeColor = System.Drawing.Color.White
        Me.endingLabel.Location = New System.Drawing.Point(521, 446)
        Me.endingLabel.Name = "endingLabel"
        Me.endingLabel.Size = New System.Drawing.Size(29, 13)
        Me.endingLabel.TabIndex = 14
        Me.endingLabel.Text = "Start"
        '
        'containALabel
        '
        Me.containALabel.AutoSize = True
        Me.containALabel.ForeColor = System.Drawing.Color.White
        Me.containALabel.Location = New System.Drawing.Point(521, 472)
        Me.containALabel.Name = "containALabel"
        Me.containALabel.Size = New System.Drawing.Size(29, 13)
        Me.containALabel.TabIndex = 15
        Me.containALabel.Text = "Start"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe Print", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(106, 47)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(788, 168)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "WORD-GUESS"
        '
        'resetButton
        '
        Me.resetButton.Location = New System.Drawing.Point(12, 584)
        Me.resetButton.Name = "resetButton"
        Me.resetButton.Size = New System.Drawing.Size(75, 23)
        Me.resetButton.TabIndex = 18
        Me.resetButton.Text = "Reset"
        Me.resetButton.UseVisualStyleBackColor = True
        '
        'revealButton
        '
        Me.revealButton.Location = New System.Drawing.Point(12, 555)
        Me.revealButton.Name = "revealButton"
        Me.revealButton.Size = New System.Drawing.Size(75, 23)
        Me.revealButton.TabIndex = 19
        Me.revealButton.Text = "Reveal"
        Me.revealButton.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.PeachPuff
        Me.Label5.Location = New System.Drawing.Point(454, 215)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 13)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "The Word Is..."
        '
        'mainWordLabel
        '
        Me.mainWordLabel.AutoSize = True
        Me.mainWordLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mainWordLabel.ForeColor = System.Drawing.Color.PeachPuff
        Me.mainWordLabel.Location = New System.Drawing.Point(428, 248)
        Me.mainWordLabel.Name = "mainWordLabel"
        Me.mainWordLabel.Size = New System.Drawing.Size(128, 39)
        Me.mainWordLabel.TabIndex = 21
        Me.mainWordLabel.Text = "Guess!"
        Me.mainWordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'containsELabel
        '
        Me.containsELabel.AutoSize = True
        Me.containsELabel.ForeColor = System.Drawing.Color.White
        Me.containsELabel.Location = New System.Drawing.Point(521, 485)
        Me.containsELabel.Name = "containsELabel"
        Me.containsELabel.Size = New System.Drawing.Size(29, 13)
        Me.containsELabel.TabIndex = 22
        Me.containsELabel.Text = "Start"
        '
        'containsILabel
        '
        Me.containsILabel.AutoSize = True
        Me.containsILabel.ForeColor = System.Drawing.Color.White
        Me.containsILabel.Location = New System.Drawing.Point(521, 498)
        Me.containsILabel.Name = "containsILabel"
        Me.containsILabel.Size = New System.Drawing.Size(29, 13)
        Me.containsILabel.TabIndex = 23
        Me.containsILabel.Text = "Start"
        '
        'containsOLabel
        '
        Me.containsOLabel.AutoSize = True
        Me.containsOLabel.ForeColor = System.Drawing.Color.White
        Me.containsOLabel.Location = New System.Drawing.Point(521, 511)
        Me.containsOLabel.Name = "containsOLabel"
        Me.containsOLabel.Size = New System.Drawing.Size(29, 13)
        Me.containsOLabel.TabIndex = 24
        Me.containsOLabel.Text = "Start"
        '
        'containsULabel
        '
        Me.containsULabel.AutoSize = True
        Me.containsULabel.ForeColor = System.Drawing.Color.White
        Me.containsULabel.Location = New System.Drawing.Point(521, 524)
        Me.containsULabel.Name = "containsULabel"
        Me.containsULabel.Size = New System.Drawing.Size(29, 13)
        Me.containsULabel.TabIndex = 25
        Me.containsULabel.Text = "Start"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(914, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 18)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Jordan Smith"
        '
        'mainMenu
        '
        Me.mainMenu.Location = New System.Drawing.Point(929, 584)
        Me.mainMenu.Name = "mainMenu"
        Me.mainMenu.Size = New System.Drawing.Size(75, 23)
        Me.mainMenu.TabIndex = 27
        Me.mainMenu.Text = "Main Menu"
        Me.mainMenu.UseVisualStyleBackColor = True
        '
        'pointsLabel
        '
        Me.pointsLabel.AutoSize = True
        Me.pointsLabel.ForeColor = System.Drawing.Color.Gold
        Me.pointsLabel.Location = New System.Drawing.Point(41, 539)
        Me.pointsLabel.Name = "pointsLabel"
        Me.pointsLabel.Size = New System.Drawing.Size(13, 13)
        Me.pointsLabel.TabIndex = 28
        Me.pointsLabel.Text = "0"
        '
        'newWordTimer
        '
        Me.newWordTimer.Interval = 1000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.ClientSize = New System.Drawing.Size(1016, 619)
        Me.Controls.Add(Me.pointsLabel)
        Me.Controls.Add(Me.mainMenu)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.containsULabel)
        Me.Controls.Add(Me.containsOLabel)
        Me.Controls.Add(Me.containsILabel)
        Me.Controls.Add(Me.containsELabel)
        Me.Controls.Add(Me.mainWordLabel)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.revealButton)
        Me.Controls.Add(Me.resetButton)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.containALabel)
        Me.Controls.Add(Me.endingLabel)
        Me.Controls.Add(Me.startingLabel)
        Me.Controls.Add(Me.lengthLabel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.guessButton)
        Me.Controls.Add(Me.guessTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Word Guess"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents guessTextBox As TextBox
    Friend WithEvents guessButton As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents lengthLabel As Label
    Friend WithEvents startingLabel As Label
    Friend WithEvents endingLabel As Label
    Friend WithEvents containALabel As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents resetButton As Button
    Friend WithEvents revealButton As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents mainWordLabel As Label
    Friend WithEvents containsELabel As Label
    Friend WithEvents containsILabel As Label
    Friend WithEvents containsOLabel As Label
    Friend WithEvents containsULabel As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents mainMenu As Button
    Friend WithEvents pointsLabel As Label
    Friend WithEvents newWordTimer As Timer
End Class
