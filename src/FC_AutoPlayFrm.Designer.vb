<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FC_AutoPlayFrm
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
        Me.AmountOfAutoPlayLabel = New System.Windows.Forms.Label
        Me.AutoBetLabel = New System.Windows.Forms.Label
        Me.AutoCreditsLabel = New System.Windows.Forms.Label
        Me.FastModeKnob = New System.Windows.Forms.PictureBox
        Me.AutoCancelButton = New System.Windows.Forms.PictureBox
        Me.RunAutoButton = New System.Windows.Forms.PictureBox
        Me.FastModeONOFF1 = New System.Windows.Forms.PictureBox
        Me.FastModeONOFF0 = New System.Windows.Forms.PictureBox
        Me.AutoPlaySlider = New System.Windows.Forms.TrackBar
        CType(Me.FastModeKnob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoCancelButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RunAutoButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FastModeONOFF1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FastModeONOFF0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoPlaySlider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AmountOfAutoPlayLabel
        '
        Me.AmountOfAutoPlayLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.AmountOfAutoPlayLabel.BackColor = System.Drawing.Color.Transparent
        Me.AmountOfAutoPlayLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountOfAutoPlayLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AmountOfAutoPlayLabel.Location = New System.Drawing.Point(391, 174)
        Me.AmountOfAutoPlayLabel.Name = "AmountOfAutoPlayLabel"
        Me.AmountOfAutoPlayLabel.Size = New System.Drawing.Size(87, 30)
        Me.AmountOfAutoPlayLabel.TabIndex = 0
        Me.AmountOfAutoPlayLabel.Text = "100,000"
        Me.AmountOfAutoPlayLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AutoBetLabel
        '
        Me.AutoBetLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.AutoBetLabel.BackColor = System.Drawing.Color.Transparent
        Me.AutoBetLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoBetLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AutoBetLabel.Location = New System.Drawing.Point(406, 227)
        Me.AutoBetLabel.Name = "AutoBetLabel"
        Me.AutoBetLabel.Size = New System.Drawing.Size(58, 28)
        Me.AutoBetLabel.TabIndex = 1
        Me.AutoBetLabel.Text = "70"
        Me.AutoBetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AutoCreditsLabel
        '
        Me.AutoCreditsLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.AutoCreditsLabel.BackColor = System.Drawing.Color.Transparent
        Me.AutoCreditsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoCreditsLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AutoCreditsLabel.Location = New System.Drawing.Point(324, 271)
        Me.AutoCreditsLabel.Name = "AutoCreditsLabel"
        Me.AutoCreditsLabel.Size = New System.Drawing.Size(155, 30)
        Me.AutoCreditsLabel.TabIndex = 2
        Me.AutoCreditsLabel.Text = "100,000"
        Me.AutoCreditsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FastModeKnob
        '
        Me.FastModeKnob.BackColor = System.Drawing.Color.Transparent
        Me.FastModeKnob.Image = My.Resources.onoffknob
        Me.FastModeKnob.Location = New System.Drawing.Point(71, 294)
        Me.FastModeKnob.Name = "FastModeKnob"
        Me.FastModeKnob.Size = New System.Drawing.Size(30, 17)
        Me.FastModeKnob.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.FastModeKnob.TabIndex = 3
        Me.FastModeKnob.TabStop = False
        '
        'AutoCancelButton
        '
        Me.AutoCancelButton.BackColor = System.Drawing.Color.Transparent
        Me.AutoCancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AutoCancelButton.Location = New System.Drawing.Point(218, 306)
        Me.AutoCancelButton.Name = "AutoCancelButton"
        Me.AutoCancelButton.Size = New System.Drawing.Size(129, 31)
        Me.AutoCancelButton.TabIndex = 4
        Me.AutoCancelButton.TabStop = False
        '
        'RunAutoButton
        '
        Me.RunAutoButton.BackColor = System.Drawing.Color.Transparent
        Me.RunAutoButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RunAutoButton.Location = New System.Drawing.Point(349, 306)
        Me.RunAutoButton.Name = "RunAutoButton"
        Me.RunAutoButton.Size = New System.Drawing.Size(129, 31)
        Me.RunAutoButton.TabIndex = 5
        Me.RunAutoButton.TabStop = False
        '
        'FastModeONOFF1
        '
        Me.FastModeONOFF1.BackColor = System.Drawing.Color.Transparent
        Me.FastModeONOFF1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FastModeONOFF1.Location = New System.Drawing.Point(171, 290)
        Me.FastModeONOFF1.Name = "FastModeONOFF1"
        Me.FastModeONOFF1.Size = New System.Drawing.Size(35, 26)
        Me.FastModeONOFF1.TabIndex = 6
        Me.FastModeONOFF1.TabStop = False
        '
        'FastModeONOFF0
        '
        Me.FastModeONOFF0.BackColor = System.Drawing.Color.Transparent
        Me.FastModeONOFF0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FastModeONOFF0.Location = New System.Drawing.Point(30, 291)
        Me.FastModeONOFF0.Name = "FastModeONOFF0"
        Me.FastModeONOFF0.Size = New System.Drawing.Size(35, 26)
        Me.FastModeONOFF0.TabIndex = 7
        Me.FastModeONOFF0.TabStop = False
        '
        'AutoPlaySlider
        '
        Me.AutoPlaySlider.AutoSize = False
        Me.AutoPlaySlider.BackColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.AutoPlaySlider.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AutoPlaySlider.Location = New System.Drawing.Point(21, 121)
        Me.AutoPlaySlider.Name = "AutoPlaySlider"
        Me.AutoPlaySlider.Size = New System.Drawing.Size(450, 27)
        Me.AutoPlaySlider.TabIndex = 8
        Me.AutoPlaySlider.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'FC_AutoPlayFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BackgroundImage = My.Resources.FC_AutoPlayBack
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(500, 350)
        Me.ControlBox = False
        Me.Controls.Add(Me.AutoPlaySlider)
        Me.Controls.Add(Me.FastModeONOFF0)
        Me.Controls.Add(Me.FastModeONOFF1)
        Me.Controls.Add(Me.RunAutoButton)
        Me.Controls.Add(Me.AutoCancelButton)
        Me.Controls.Add(Me.FastModeKnob)
        Me.Controls.Add(Me.AutoCreditsLabel)
        Me.Controls.Add(Me.AutoBetLabel)
        Me.Controls.Add(Me.AmountOfAutoPlayLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FC_AutoPlayFrm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FC_AutoPlayFrm"
        CType(Me.FastModeKnob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoCancelButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RunAutoButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FastModeONOFF1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FastModeONOFF0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoPlaySlider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AmountOfAutoPlayLabel As System.Windows.Forms.Label
    Friend WithEvents AutoBetLabel As System.Windows.Forms.Label
    Friend WithEvents AutoCreditsLabel As System.Windows.Forms.Label
    Friend WithEvents FastModeKnob As System.Windows.Forms.PictureBox
    Friend WithEvents AutoCancelButton As System.Windows.Forms.PictureBox
    Friend WithEvents RunAutoButton As System.Windows.Forms.PictureBox
    Friend WithEvents FastModeONOFF1 As System.Windows.Forms.PictureBox
    Friend WithEvents FastModeONOFF0 As System.Windows.Forms.PictureBox
    Friend WithEvents AutoPlaySlider As System.Windows.Forms.TrackBar
End Class
