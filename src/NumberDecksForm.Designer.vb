<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NumberDecksForm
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
        Me.OneDeckRadioButton = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.FourDecksRadioButton = New System.Windows.Forms.RadioButton()
        Me.ContinueButton = New System.Windows.Forms.Button()
        Me.EndGameButton = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.OneThousandRadioButton = New System.Windows.Forms.RadioButton()
        Me.OneHundredRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'OneDeckRadioButton
        '
        Me.OneDeckRadioButton.AutoSize = True
        Me.OneDeckRadioButton.Checked = True
        Me.OneDeckRadioButton.Location = New System.Drawing.Point(17, 19)
        Me.OneDeckRadioButton.Name = "OneDeckRadioButton"
        Me.OneDeckRadioButton.Size = New System.Drawing.Size(74, 17)
        Me.OneDeckRadioButton.TabIndex = 0
        Me.OneDeckRadioButton.TabStop = True
        Me.OneDeckRadioButton.Text = "One Deck"
        Me.OneDeckRadioButton.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FourDecksRadioButton)
        Me.GroupBox1.Controls.Add(Me.OneDeckRadioButton)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(116, 70)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Number of Decks: "
        '
        'FourDecksRadioButton
        '
        Me.FourDecksRadioButton.AutoSize = True
        Me.FourDecksRadioButton.Location = New System.Drawing.Point(17, 42)
        Me.FourDecksRadioButton.Name = "FourDecksRadioButton"
        Me.FourDecksRadioButton.Size = New System.Drawing.Size(80, 17)
        Me.FourDecksRadioButton.TabIndex = 1
        Me.FourDecksRadioButton.Text = "Four Decks"
        Me.FourDecksRadioButton.UseVisualStyleBackColor = True
        '
        'ContinueButton
        '
        Me.ContinueButton.Location = New System.Drawing.Point(275, 28)
        Me.ContinueButton.Name = "ContinueButton"
        Me.ContinueButton.Size = New System.Drawing.Size(75, 23)
        Me.ContinueButton.TabIndex = 2
        Me.ContinueButton.Text = "&Continue"
        Me.ContinueButton.UseVisualStyleBackColor = True
        '
        'EndGameButton
        '
        Me.EndGameButton.Location = New System.Drawing.Point(275, 59)
        Me.EndGameButton.Name = "EndGameButton"
        Me.EndGameButton.Size = New System.Drawing.Size(75, 23)
        Me.EndGameButton.TabIndex = 3
        Me.EndGameButton.Text = "&End Game"
        Me.EndGameButton.UseVisualStyleBackColor = True
        Me.EndGameButton.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.OneThousandRadioButton)
        Me.GroupBox2.Controls.Add(Me.OneHundredRadioButton)
        Me.GroupBox2.Location = New System.Drawing.Point(134, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(125, 70)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Beginning Credits: "
        '
        'OneThousandRadioButton
        '
        Me.OneThousandRadioButton.AutoSize = True
        Me.OneThousandRadioButton.Location = New System.Drawing.Point(6, 42)
        Me.OneThousandRadioButton.Name = "OneThousandRadioButton"
        Me.OneThousandRadioButton.Size = New System.Drawing.Size(96, 17)
        Me.OneThousandRadioButton.TabIndex = 5
        Me.OneThousandRadioButton.Text = "One Thousand"
        Me.OneThousandRadioButton.UseVisualStyleBackColor = True
        '
        'OneHundredRadioButton
        '
        Me.OneHundredRadioButton.AutoSize = True
        Me.OneHundredRadioButton.Checked = True
        Me.OneHundredRadioButton.Location = New System.Drawing.Point(6, 19)
        Me.OneHundredRadioButton.Name = "OneHundredRadioButton"
        Me.OneHundredRadioButton.Size = New System.Drawing.Size(89, 17)
        Me.OneHundredRadioButton.TabIndex = 4
        Me.OneHundredRadioButton.TabStop = True
        Me.OneHundredRadioButton.Text = "One Hundred"
        Me.OneHundredRadioButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Programmer: J Doe"
        '
        'NumberDecksForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(362, 101)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.EndGameButton)
        Me.Controls.Add(Me.ContinueButton)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "NumberDecksForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Game Setup"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OneDeckRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FourDecksRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ContinueButton As System.Windows.Forms.Button
    Friend WithEvents EndGameButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents OneThousandRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents OneHundredRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
