<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HelpFrm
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.HelpPic = New System.Windows.Forms.PictureBox()
        Me.CloseHelpButton = New System.Windows.Forms.Button()
        CType(Me.HelpPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HelpPic
        '
        Me.HelpPic.BackColor = System.Drawing.Color.Transparent
        Me.HelpPic.Location = New System.Drawing.Point(12, 12)
        Me.HelpPic.Name = "HelpPic"
        Me.HelpPic.Size = New System.Drawing.Size(600, 420)
        Me.HelpPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.HelpPic.TabIndex = 0
        Me.HelpPic.TabStop = False
        '
        'CloseHelpButton
        '
        Me.CloseHelpButton.Location = New System.Drawing.Point(534, 440)
        Me.CloseHelpButton.Name = "CloseHelpButton"
        Me.CloseHelpButton.Size = New System.Drawing.Size(78, 23)
        Me.CloseHelpButton.TabIndex = 1
        Me.CloseHelpButton.Text = "Close Help"
        Me.CloseHelpButton.UseVisualStyleBackColor = True
        '
        'HelpFrm
        '
        Me.BackgroundImage = My.Resources.help_frm_back
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.CloseHelpButton
        Me.ClientSize = New System.Drawing.Size(624, 475)
        Me.Controls.Add(Me.HelpPic)
        Me.Controls.Add(Me.CloseHelpButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "HelpFrm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Help"
        CType(Me.HelpPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HelpPic As System.Windows.Forms.PictureBox
    Friend WithEvents CloseHelpButton As System.Windows.Forms.Button
End Class
