<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Label6 = New System.Windows.Forms.Label()
        Me.containsULabel = New System.Windows.Forms.Label()
        Me.containsOLabel = New System.Windows.Forms.Label()
        Me.containsILabel = New System.Windows.Forms.Label()
        Me.containsELabel = New System.Windows.Forms.Label()
        Me.mainWordLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.revealButton = New System.Windows.Forms.Button()
        Me.resetButton = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.containALabel = New System.Windows.Forms.Label()
        Me.endingLabel = New System.Windows.Forms.Label()
        Me.startingLabel = New System.Windows.Forms.Label()
        Me.lengthLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.guessButton = New System.Windows.Forms.Button()
        Me.guessTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.mainWordTextBox = New System.Windows.Forms.TextBox()
        Me.mainMenu = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(899, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 18)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "Jordan Ellis"
        '
        'containsULabel
        '
        Me.containsULabel.AutoSize = True
        Me.containsULabel.ForeColor = System.Drawing.Color.White
        Me.containsULabel.Location = New System.Drawing.Point(506, 525)
        Me.containsULabel.Name = "containsULabel"
        Me.containsULabel.Size = New System.Drawing.Size(29, 13)
        Me.containsULabel.TabIndex = 48
        Me.containsULabel.Text = "Start"
        '
        'containsOLabel
        '
        Me.containsOLabel.AutoSize = True
        Me.containsOLabel.ForeColor = System.Drawing.Color.White
        Me.containsOLabel.Location = New System.Drawing.Point(506, 512)
        Me.containsOLabel.Name = "containsOLabel"
        Me.containsOLabel.Size = New System.Drawing.Size(29, 13)
        Me.containsOLabel.TabIndex = 47
        Me.containsOLabel.Text = "Start"
        '
        'containsILabel
        '
        Me.containsILabel.AutoSize = True
        Me.containsILabel.ForeColor = System.Drawing.Color.White
        Me.containsILabel.Location = New System.Drawing.Point(506, 499)
        Me.containsILabel.Name = "containsILabel"
        Me.containsILabel.Size = New System.Drawing.Size(29, 13)
        Me.containsILabel.TabIndex = 46
        Me.containsILabel.Text = "Start"
        '
        'containsELabel
        '
        Me.containsELabel.AutoSize = True
        Me.containsELabel.ForeColor = System.Drawing.Color.White
        Me.containsELabel.Location = New System.Drawing.Point(506, 486)
        Me.containsELabel.Name = "containsELabel"
        Me.containsELabel.Size = New System.Drawing.Size(29, 13)
        Me.containsELabel.TabIndex = 45
        Me.containsELabel.Text = "Start"
        '
        'mainWordLabel
        '
        Me.mainWordLabel.AutoSize = True
        Me.mainWordLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mainWordLabel.ForeColor = System.Drawing.Color.PeachPuff
        Me.mainWordLabel.Location = New System.Drawing.Point(428, 229)
        Me.mainWordLabel.Name = "mainWordLabel"
        Me.mainWordLabel.Size = New System.Drawing.Size(128, 39)
        Me.mainWordLabel.TabIndex = 44
        Me.mainWordLabel.Text = "Guess!"
        Me.mainWordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.PeachPuff
        Me.Label5.Location = New System.Drawing.Point(452, 216)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 13)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "The Word Is..."
        '
        'revealButton
        '
        Me.revealButton.Location = New System.Drawing.Point(12, 569)
        Me.revealButton.Name = "revealButton"
        Me.revealButton.Size = New System.Drawing.Size(75, 23)
        Me.revealButton.TabIndex = 42
        Me.revealButton.Text = "Reveal"
        Me.revealButton.UseVisualStyleBackColor = True
        '
        'resetButton
        '
        Me.resetButton.Location = New System.Drawing.Point(12, 598)
        Me.resetButton.Name = "resetButton"
        Me.resetButton.Size = New System.Drawing.Size(75, 23)
        Me.resetButton.TabIndex = 41
        Me.resetButton.Text = "Reset"
        Me.resetButton.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe Print", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(107, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(788, 168)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "WORD-GUESS"
        '
        'containALabel
        '
        Me.containALabel.AutoSize = True
        Me.containALabel.ForeColor = System.Drawing.Color.White
        Me.containALabel.Location = New System.Drawing.Point(506, 473)
        Me.containALabel.Name = "containALabel"
        Me.containALabel.Size = New System.Drawing.Size(29, 13)
        Me.containALabel.TabIndex = 38
        Me.containALabel.Text = "Start"
        '
        'endingLabel
        '
        Me.endingLabel.AutoSize = True
        Me.endingLabel.ForeColor = System.Drawing.Color.White
        Me.endingLabel.Location = New System.Drawing.Point(506, 447)
        Me.endingLabel.Name = "endingLabel"
        Me.endingLabel.Size = New System.Drawing.Size(29, 13)
        Me.endingLabel.TabIndex = 37
        Me.endingLabel.Text = "Start"
        '
        'startingLabel
        '
        Me.startingLabel.AutoSize = True
        Me.startingLabel.ForeColor = System.Drawing.Color.White
        Me.startingLabel.Location = New System.Drawing.Point(506, 421)
        Me.startingLabel.Name = "startingLabel"
        Me.startingLabel.Size = New System.Drawing.Size(29, 13)
        Me.startingLabel.TabIndex = 36
        Me.startingLabel.Text = "Start"
        '
        'lengthLabel
        '
        Me.lengthLabel.AutoSize = True
        Me.lengthLabel.ForeColor = System.Drawing.Color.White
        Me.lengthLabel.Location = New System.Drawing.Point(506, 394)
        Me.lengthLabel.Name = "lengthLabel"
        Me.lengthLabel.Size = New System.Drawing.Size(29, 13)
        Me.lengthLabel.TabIndex = 35
        Me.lengthLabel.Text = "Start"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(417, 394)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 143)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Word Length = " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Starting Letter = " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ending Letter = " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contains A =" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contains E =" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contains I =" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contains O =" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contains U ="
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(399, 356)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(175, 25)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Word Information"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(448, 332)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 20)
        Me.Button3.TabIndex = 31
        Me.Button3.Text = "Go!"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'guessButton
        '
        Me.guessButton.Location = New System.Drawing.Point(448, 579)
        Me.guessButton.Name = "guessButton"
        Me.guessButton.Size = New System.Drawing.Size(75, 23)
        Me.guessButton.TabIndex = 30
        Me.guessButton.Text = "Guess!"
        Me.guessButton.UseVisualStyleBackColor = True
        '
        'guessTextBox
        '
        Me.guessTextBox.Location = New System.Drawing.Point(435, 553)
        Me.guessTextBox.Name = "guessTextBox"
        Me.guessTextBox.Size = New System.Drawing.Size(100, 20)
        Me.guessTextBox.TabIndex = 29
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(452, 290)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Input Word"
        '
        'mainWordTextBox
        '
        Me.mainWordTextBox.Location = New System.Drawing.Point(435, 306)
        Me.mainWordTextBox.Name = "mainWordTextBox"
        Me.mainWordTextBox.Size = New System.Drawing.Size(100, 20)
        Me.mainWordTextBox.TabIndex = 27
        '
        'mainMenu
        '
        Me.mainMenu.Location = New System.Drawing.Point(912, 593)
        Me.mainMenu.Name = "mainMenu"
        Me.mainMenu.Size = New System.Drawing.Size(75, 23)
        Me.mainMenu.TabIndex = 50
        Me.mainMenu.Text = "Main Menu"
        Me.mainMenu.UseVisualStyleBackColor = True
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.ClientSize = New System.Drawing.Size(999, 628)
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
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.guessButton)
        Me.Controls.Add(Me.guessTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.mainWordTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form3"
        Me.Text = "Form3"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As Label
    Friend WithEvents containsULabel As Label
    Friend WithEvents containsOLabel As Label
    Friend WithEvents containsILabel As Label
    Friend WithEvents containsELabel As Label
    Friend WithEvents mainWordLabel As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents revealButton As Button
    Friend WithEvents resetButton As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents containALabel As Label
    Friend WithEvents endingLabel As Label
    Friend WithEvents startingLabel As Label
    Friend WithEvents lengthLabel As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents guessButton As Button
    Friend WithEvents guessTextBox As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents mainWordTextBox As TextBox
    Friend WithEvents mainMenu As Button
End Class
