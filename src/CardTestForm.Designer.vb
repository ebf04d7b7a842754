<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CardTestForm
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
        Me.ShuffleButton = New System.Windows.Forms.Button()
        Me.DealButton = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.FourPlayersRadioButton = New System.Windows.Forms.RadioButton()
        Me.ThreePlayersRadioButton = New System.Windows.Forms.RadioButton()
        Me.TwoPlayersRadioButton = New System.Windows.Forms.RadioButton()
        Me.OnePlayerRadioButton = New System.Windows.Forms.RadioButton()
        Me.DealerHitButton = New System.Windows.Forms.Button()
        Me.DealerStandButton = New System.Windows.Forms.Button()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.ScoreLabel = New System.Windows.Forms.Label()
        Me.AutomaticCheckBox = New System.Windows.Forms.CheckBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShuffleButton
        '
        Me.ShuffleButton.Location = New System.Drawing.Point(182, 127)
        Me.ShuffleButton.Name = "ShuffleButton"
        Me.ShuffleButton.Size = New System.Drawing.Size(79, 23)
        Me.ShuffleButton.TabIndex = 6
        Me.ShuffleButton.Text = "&Shuffle"
        Me.ShuffleButton.UseVisualStyleBackColor = True
        '
        'DealButton
        '
        Me.DealButton.Location = New System.Drawing.Point(267, 127)
        Me.DealButton.Name = "DealButton"
        Me.DealButton.Size = New System.Drawing.Size(79, 23)
        Me.DealButton.TabIndex = 7
        Me.DealButton.Text = "&Deal"
        Me.DealButton.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(79, 103)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(97, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(79, 103)
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(182, 12)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(79, 103)
        Me.PictureBox3.TabIndex = 10
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(267, 12)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(79, 103)
        Me.PictureBox4.TabIndex = 11
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(352, 12)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(79, 103)
        Me.PictureBox5.TabIndex = 12
        Me.PictureBox5.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.FourPlayersRadioButton)
        Me.GroupBox2.Controls.Add(Me.ThreePlayersRadioButton)
        Me.GroupBox2.Controls.Add(Me.TwoPlayersRadioButton)
        Me.GroupBox2.Controls.Add(Me.OnePlayerRadioButton)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 121)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(165, 63)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Number of Players: "
        '
        'FourPlayersRadioButton
        '
        Me.FourPlayersRadioButton.AutoSize = True
        Me.FourPlayersRadioButton.Location = New System.Drawing.Point(82, 40)
        Me.FourPlayersRadioButton.Name = "FourPlayersRadioButton"
        Me.FourPlayersRadioButton.Size = New System.Drawing.Size(46, 17)
        Me.FourPlayersRadioButton.TabIndex = 3
        Me.FourPlayersRadioButton.Text = "Four"
        Me.FourPlayersRadioButton.UseVisualStyleBackColor = True
        '
        'ThreePlayersRadioButton
        '
        Me.ThreePlayersRadioButton.AutoSize = True
        Me.ThreePlayersRadioButton.Checked = True
        Me.ThreePlayersRadioButton.Location = New System.Drawing.Point(82, 19)
        Me.ThreePlayersRadioButton.Name = "ThreePlayersRadioButton"
        Me.ThreePlayersRadioButton.Size = New System.Drawing.Size(53, 17)
        Me.ThreePlayersRadioButton.TabIndex = 2
        Me.ThreePlayersRadioButton.TabStop = True
        Me.ThreePlayersRadioButton.Text = "Three"
        Me.ThreePlayersRadioButton.UseVisualStyleBackColor = True
        '
        'TwoPlayersRadioButton
        '
        Me.TwoPlayersRadioButton.AutoSize = True
        Me.TwoPlayersRadioButton.Location = New System.Drawing.Point(17, 40)
        Me.TwoPlayersRadioButton.Name = "TwoPlayersRadioButton"
        Me.TwoPlayersRadioButton.Size = New System.Drawing.Size(46, 17)
        Me.TwoPlayersRadioButton.TabIndex = 1
        Me.TwoPlayersRadioButton.Text = "Two"
        Me.TwoPlayersRadioButton.UseVisualStyleBackColor = True
        '
        'OnePlayerRadioButton
        '
        Me.OnePlayerRadioButton.AutoSize = True
        Me.OnePlayerRadioButton.Location = New System.Drawing.Point(17, 19)
        Me.OnePlayerRadioButton.Name = "OnePlayerRadioButton"
        Me.OnePlayerRadioButton.Size = New System.Drawing.Size(45, 17)
        Me.OnePlayerRadioButton.TabIndex = 0
        Me.OnePlayerRadioButton.Text = "One"
        Me.OnePlayerRadioButton.UseVisualStyleBackColor = True
        '
        'DealerHitButton
        '
        Me.DealerHitButton.Enabled = False
        Me.DealerHitButton.Location = New System.Drawing.Point(437, 127)
        Me.DealerHitButton.Name = "DealerHitButton"
        Me.DealerHitButton.Size = New System.Drawing.Size(79, 23)
        Me.DealerHitButton.TabIndex = 5
        Me.DealerHitButton.Text = "Dealer &Hit"
        Me.DealerHitButton.UseVisualStyleBackColor = True
        '
        'DealerStandButton
        '
        Me.DealerStandButton.Enabled = False
        Me.DealerStandButton.Location = New System.Drawing.Point(522, 127)
        Me.DealerStandButton.Name = "DealerStandButton"
        Me.DealerStandButton.Size = New System.Drawing.Size(79, 23)
        Me.DealerStandButton.TabIndex = 15
        Me.DealerStandButton.Text = "Dealer &Stand"
        Me.DealerStandButton.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(437, 12)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(79, 103)
        Me.PictureBox6.TabIndex = 18
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(522, 12)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(79, 103)
        Me.PictureBox7.TabIndex = 19
        Me.PictureBox7.TabStop = False
        '
        'ScoreLabel
        '
        Me.ScoreLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ScoreLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScoreLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ScoreLabel.Location = New System.Drawing.Point(352, 127)
        Me.ScoreLabel.Name = "ScoreLabel"
        Me.ScoreLabel.Size = New System.Drawing.Size(79, 23)
        Me.ScoreLabel.TabIndex = 21
        Me.ScoreLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AutomaticCheckBox
        '
        Me.AutomaticCheckBox.AutoSize = True
        Me.AutomaticCheckBox.Location = New System.Drawing.Point(437, 161)
        Me.AutomaticCheckBox.Name = "AutomaticCheckBox"
        Me.AutomaticCheckBox.Size = New System.Drawing.Size(73, 17)
        Me.AutomaticCheckBox.TabIndex = 23
        Me.AutomaticCheckBox.Text = "Automatic"
        Me.AutomaticCheckBox.UseVisualStyleBackColor = True
        '
        'CardTestForm
        '
        Me.AcceptButton = Me.DealerHitButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(614, 192)
        Me.ControlBox = False
        Me.Controls.Add(Me.AutomaticCheckBox)
        Me.Controls.Add(Me.ScoreLabel)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.DealerStandButton)
        Me.Controls.Add(Me.DealerHitButton)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.DealButton)
        Me.Controls.Add(Me.ShuffleButton)
        Me.Name = "CardTestForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Dealer"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ShuffleButton As System.Windows.Forms.Button
    Friend WithEvents DealButton As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents FourPlayersRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ThreePlayersRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TwoPlayersRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents OnePlayerRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents DealerHitButton As System.Windows.Forms.Button
    Friend WithEvents DealerStandButton As System.Windows.Forms.Button
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents ScoreLabel As System.Windows.Forms.Label
    Friend WithEvents AutomaticCheckBox As System.Windows.Forms.CheckBox

End Class
