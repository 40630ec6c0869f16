<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Classic_FrmLuckyBonus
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
        Me.components = New System.ComponentModel.Container
        Me.Pots2 = New System.Windows.Forms.PictureBox
        Me.Pots0 = New System.Windows.Forms.PictureBox
        Me.Pots1 = New System.Windows.Forms.PictureBox
        Me.LuckyPayLabel0 = New System.Windows.Forms.Label
        Me.LuckyPayLabel2 = New System.Windows.Forms.Label
        Me.LuckyPayLabel1 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ExitButton = New System.Windows.Forms.Button
        CType(Me.Pots2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pots0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pots1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Pots2
        '
        Me.Pots2.BackColor = System.Drawing.Color.Transparent
        Me.Pots2.Location = New System.Drawing.Point(90, 262)
        Me.Pots2.Name = "Pots2"
        Me.Pots2.Size = New System.Drawing.Size(126, 180)
        Me.Pots2.TabIndex = 0
        Me.Pots2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pots2, "test1")
        '
        'Pots0
        '
        Me.Pots0.BackColor = System.Drawing.Color.Transparent
        Me.Pots0.Location = New System.Drawing.Point(336, 85)
        Me.Pots0.Name = "Pots0"
        Me.Pots0.Size = New System.Drawing.Size(126, 180)
        Me.Pots0.TabIndex = 1
        Me.Pots0.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pots0, "test2")
        '
        'Pots1
        '
        Me.Pots1.BackColor = System.Drawing.Color.Transparent
        Me.Pots1.Location = New System.Drawing.Point(589, 261)
        Me.Pots1.Name = "Pots1"
        Me.Pots1.Size = New System.Drawing.Size(126, 180)
        Me.Pots1.TabIndex = 2
        Me.Pots1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pots1, "test3")
        '
        'LuckyPayLabel0
        '
        Me.LuckyPayLabel0.BackColor = System.Drawing.Color.Transparent
        Me.LuckyPayLabel0.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LuckyPayLabel0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LuckyPayLabel0.Image = My.Resources.Resources.moneyback_copy
        Me.LuckyPayLabel0.Location = New System.Drawing.Point(330, 158)
        Me.LuckyPayLabel0.Name = "LuckyPayLabel0"
        Me.LuckyPayLabel0.Size = New System.Drawing.Size(138, 34)
        Me.LuckyPayLabel0.TabIndex = 6
        Me.LuckyPayLabel0.Text = "$300.00"
        Me.LuckyPayLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LuckyPayLabel0.Visible = False
        '
        'LuckyPayLabel2
        '
        Me.LuckyPayLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LuckyPayLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LuckyPayLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LuckyPayLabel2.Image = My.Resources.Resources.moneyback_copy
        Me.LuckyPayLabel2.Location = New System.Drawing.Point(84, 335)
        Me.LuckyPayLabel2.Name = "LuckyPayLabel2"
        Me.LuckyPayLabel2.Size = New System.Drawing.Size(138, 34)
        Me.LuckyPayLabel2.TabIndex = 8
        Me.LuckyPayLabel2.Text = "$300.00"
        Me.LuckyPayLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LuckyPayLabel2.Visible = False
        '
        'LuckyPayLabel1
        '
        Me.LuckyPayLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LuckyPayLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LuckyPayLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LuckyPayLabel1.Image = My.Resources.Resources.moneyback_copy
        Me.LuckyPayLabel1.Location = New System.Drawing.Point(583, 334)
        Me.LuckyPayLabel1.Name = "LuckyPayLabel1"
        Me.LuckyPayLabel1.Size = New System.Drawing.Size(138, 34)
        Me.LuckyPayLabel1.TabIndex = 9
        Me.LuckyPayLabel1.Text = "$300.00"
        Me.LuckyPayLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LuckyPayLabel1.Visible = False
        '
        'ExitButton
        '
        Me.ExitButton.Location = New System.Drawing.Point(305, 545)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(192, 33)
        Me.ExitButton.TabIndex = 10
        Me.ExitButton.Text = "Exit Bonus Round"
        Me.ExitButton.UseVisualStyleBackColor = True
        Me.ExitButton.Visible = False
        '
        'Classic_FrmLuckyBonus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.bonusbac77_copy
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.LuckyPayLabel1)
        Me.Controls.Add(Me.LuckyPayLabel2)
        Me.Controls.Add(Me.LuckyPayLabel0)
        Me.Controls.Add(Me.Pots1)
        Me.Controls.Add(Me.Pots0)
        Me.Controls.Add(Me.Pots2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Classic_FrmLuckyBonus"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Classic_FrmLuckyBonus"
        CType(Me.Pots2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pots0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pots1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Pots2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pots0 As System.Windows.Forms.PictureBox
    Friend WithEvents Pots1 As System.Windows.Forms.PictureBox
    Friend WithEvents LuckyPayLabel0 As System.Windows.Forms.Label
    Friend WithEvents LuckyPayLabel2 As System.Windows.Forms.Label
    Friend WithEvents LuckyPayLabel1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ExitButton As System.Windows.Forms.Button
End Class
