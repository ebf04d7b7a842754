<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.StandButton = New System.Windows.Forms.Button()
        Me.HitButton = New System.Windows.Forms.Button()
        Me.ScoreLabel = New System.Windows.Forms.Label()
        Me.HitLabel = New System.Windows.Forms.Label()
        Me.DealerCard2ValueLabel = New System.Windows.Forms.Label()
        Me.DealerShowsLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TotalCreditsLabel = New System.Windows.Forms.Label()
        Me.BetTextBox = New System.Windows.Forms.TextBox()
        Me.PlaceBetButton = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(61, 78)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(91, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(64, 78)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(175, 12)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(64, 78)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(259, 12)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(62, 78)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(342, 12)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(61, 78)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'StandButton
        '
        Me.StandButton.Enabled = False
        Me.StandButton.Location = New System.Drawing.Point(419, 97)
        Me.StandButton.Name = "StandButton"
        Me.StandButton.Size = New System.Drawing.Size(75, 23)
        Me.StandButton.TabIndex = 5
        Me.StandButton.Text = "&Stand"
        Me.StandButton.UseVisualStyleBackColor = True
        '
        'HitButton
        '
        Me.HitButton.Enabled = False
        Me.HitButton.Location = New System.Drawing.Point(419, 68)
        Me.HitButton.Name = "HitButton"
        Me.HitButton.Size = New System.Drawing.Size(75, 23)
        Me.HitButton.TabIndex = 6
        Me.HitButton.Text = "&Hit"
        Me.HitButton.UseVisualStyleBackColor = True
        '
        'ScoreLabel
        '
        Me.ScoreLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ScoreLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScoreLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ScoreLabel.Location = New System.Drawing.Point(419, 12)
        Me.ScoreLabel.Name = "ScoreLabel"
        Me.ScoreLabel.Size = New System.Drawing.Size(75, 23)
        Me.ScoreLabel.TabIndex = 7
        Me.ScoreLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HitLabel
        '
        Me.HitLabel.Location = New System.Drawing.Point(36, 111)
        Me.HitLabel.Name = "HitLabel"
        Me.HitLabel.Size = New System.Drawing.Size(17, 14)
        Me.HitLabel.TabIndex = 8
        '
        'DealerCard2ValueLabel
        '
        Me.DealerCard2ValueLabel.Location = New System.Drawing.Point(79, 113)
        Me.DealerCard2ValueLabel.Name = "DealerCard2ValueLabel"
        Me.DealerCard2ValueLabel.Size = New System.Drawing.Size(23, 22)
        Me.DealerCard2ValueLabel.TabIndex = 10
        Me.DealerCard2ValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DealerShowsLabel
        '
        Me.DealerShowsLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DealerShowsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DealerShowsLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DealerShowsLabel.Location = New System.Drawing.Point(419, 40)
        Me.DealerShowsLabel.Name = "DealerShowsLabel"
        Me.DealerShowsLabel.Size = New System.Drawing.Size(75, 23)
        Me.DealerShowsLabel.TabIndex = 11
        Me.DealerShowsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(503, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Total credits: "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(545, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Bet: "
        '
        'TotalCreditsLabel
        '
        Me.TotalCreditsLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalCreditsLabel.Location = New System.Drawing.Point(580, 17)
        Me.TotalCreditsLabel.Name = "TotalCreditsLabel"
        Me.TotalCreditsLabel.Size = New System.Drawing.Size(44, 23)
        Me.TotalCreditsLabel.TabIndex = 14
        Me.TotalCreditsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BetTextBox
        '
        Me.BetTextBox.Location = New System.Drawing.Point(580, 43)
        Me.BetTextBox.Name = "BetTextBox"
        Me.BetTextBox.Size = New System.Drawing.Size(44, 20)
        Me.BetTextBox.TabIndex = 15
        Me.BetTextBox.Text = "10"
        Me.BetTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PlaceBetButton
        '
        Me.PlaceBetButton.Location = New System.Drawing.Point(549, 68)
        Me.PlaceBetButton.Name = "PlaceBetButton"
        Me.PlaceBetButton.Size = New System.Drawing.Size(75, 23)
        Me.PlaceBetButton.TabIndex = 16
        Me.PlaceBetButton.Text = "&Place Bet"
        Me.PlaceBetButton.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(636, 128)
        Me.ControlBox = False
        Me.Controls.Add(Me.PlaceBetButton)
        Me.Controls.Add(Me.BetTextBox)
        Me.Controls.Add(Me.TotalCreditsLabel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DealerShowsLabel)
        Me.Controls.Add(Me.DealerCard2ValueLabel)
        Me.Controls.Add(Me.HitLabel)
        Me.Controls.Add(Me.ScoreLabel)
        Me.Controls.Add(Me.HitButton)
        Me.Controls.Add(Me.StandButton)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form2"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents StandButton As System.Windows.Forms.Button
    Friend WithEvents HitButton As System.Windows.Forms.Button
    Friend WithEvents ScoreLabel As System.Windows.Forms.Label
    Friend WithEvents HitLabel As System.Windows.Forms.Label
    Friend WithEvents DealerCard2ValueLabel As System.Windows.Forms.Label
    Friend WithEvents DealerShowsLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TotalCreditsLabel As System.Windows.Forms.Label
    Friend WithEvents BetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlaceBetButton As System.Windows.Forms.Button
End Class
