<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenuForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainMenuForm))
        Me.multiButton = New System.Windows.Forms.Button()
        Me.quitButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.singleButton = New System.Windows.Forms.Button()
        Me.wordList = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'multiButton
        '
        Me.multiButton.Location = New System.Drawing.Point(427, 355)
        Me.multiButton.Name = "multiButton"
        Me.multiButton.Size = New System.Drawing.Size(122, 25)
        Me.multiButton.TabIndex = 0
        Me.multiButton.Text = "Multiplayer (Custom)"
        Me.multiButton.UseVisualStyleBackColor = True
        '
        'quitButton
        '
        Me.quitButton.Location = New System.Drawing.Point(914, 590)
        Me.quitButton.Name = "quitButton"
        Me.quitButton.Size = New System.Drawing.Size(75, 23)
        Me.quitButton.TabIndex = 3
        Me.quitButton.Text = "Quit"
        Me.quitButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe Print", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(160, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(660, 168)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Word-Guess"
        '
        'singleButton
        '
        Me.singleButton.Location = New System.Drawing.Point(427, 398)
        Me.singleButton.Name = "singleButton"
        Me.singleButton.Size = New System.Drawing.Size(122, 25)
        Me.singleButton.TabIndex = 5
        Me.singleButton.Text = "Singleplayer (Random)"
        Me.singleButton.UseVisualStyleBackColor = True
        '
        'wordList
        '
        Me.wordList.Location = New System.Drawing.Point(427, 442)
        Me.wordList.Name = "wordList"
        Me.wordList.Size = New System.Drawing.Size(122, 25)
        Me.wordList.TabIndex = 6
        Me.wordList.Text = "Word List"
        Me.wordList.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(427, 487)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(122, 25)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Help"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(427, 310)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(122, 25)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Challenge (Timed)"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'MainMenuForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.ClientSize = New System.Drawing.Size(1001, 625)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.wordList)
        Me.Controls.Add(Me.singleButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.quitButton)
        Me.Controls.Add(Me.multiButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainMenuForm"
        Me.Text = "Word Guess!"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents multiButton As Button
    Friend WithEvents quitButton As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents singleButton As Button
    Friend WithEvents wordList As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
End Class
