<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WordListForm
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
        Me.wordListBox = New System.Windows.Forms.ListBox()
        Me.mainMenu = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'wordListBox
        '
        Me.wordListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wordListBox.FormattingEnabled = True
        Me.wordListBox.Items.AddRange(New Object() {"Airplane", "House", "Easteregg", "Xylophone", "Money", "America", "Software", "Computer", "Keyboard", "Winner", "School", "Pickle", "Information", "Sail", "Green", "Clock", "Unfortunate", "Defeat", "Victory", "Medieval", "Murder", "Language", "Elephant", "Octopus", "Lion", "Fortunate", "March", "August", "Piano", "Mouse", "Sprint", "Truck", "Bagel", "Bored", "Punch", "Fruit", "Apple", "Banana", "Orange", "Strawberry", "Tree", "Doctor", "Input", "Telephone", "Destroy", "Programmer", "Justice", "Injustice", "Court", "Lawyer", "Convict", "Prison", "Among", "Rust", "President", "Speaker", "Dictator", "Owner", "Validate", "Value", "Verdict", "Branch", "Date", "Zebra", "Kangaroo", "Bunny", "Rabbit", "Predator", "Prey", "Movie", "Cinema", "Theater", "Present", "Presentation", "Story", "Short", "Long", "Climb", "Mountain", "Ascent", "Descent", "Unknown", "Known", "Rise", "Ground", "Below", "Above", "Submarine", "Source", "Core", "Control", "Browse", "Property", "Masked", "Domain", "Provide", "Exit", "Window", "Wall", "Battle", "Field", "Name", "Enforce", "Processor", "Extend", "Analyze", "Format", "Project", "Builder", "Index", "Size", "Modifier", "Friendship", "Marry", "Spouse", "Travel", "Destination", "Moon", "Levels", "Forlorn", "Decided"})
        Me.wordListBox.Location = New System.Drawing.Point(400, 40)
        Me.wordListBox.Name = "wordListBox"
        Me.wordListBox.Size = New System.Drawing.Size(200, 540)
        Me.wordListBox.TabIndex = 0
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
        'WordListForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.ClientSize = New System.Drawing.Size(999, 628)
        Me.Controls.Add(Me.mainMenu)
        Me.Controls.Add(Me.wordListBox)
        Me.Name = "WordListForm"
        Me.Text = "Word List"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents wordListBox As ListBox
    Friend WithEvents mainMenu As Button
End Class
