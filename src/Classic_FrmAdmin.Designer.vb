<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Classic_FrmAdmin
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
        Me.CreditsGroup = New System.Windows.Forms.GroupBox()
        Me.CreditsLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.InputCredits = New System.Windows.Forms.TextBox()
        Me.AddCreditsButton = New System.Windows.Forms.Button()
        Me.OptionsGroup = New System.Windows.Forms.GroupBox()
        Me.SoundCheck = New System.Windows.Forms.CheckBox()
        Me.ToolTipsCheck = New System.Windows.Forms.CheckBox()
        Me.ResetSettingsButton = New System.Windows.Forms.Button()
        Me.CloseAdminButton = New System.Windows.Forms.Button()
        Me.CreditsGroup.SuspendLayout()
        Me.OptionsGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'CreditsGroup
        '
        Me.CreditsGroup.Controls.Add(Me.CreditsLabel)
        Me.CreditsGroup.Controls.Add(Me.Label1)
        Me.CreditsGroup.Controls.Add(Me.InputCredits)
        Me.CreditsGroup.Controls.Add(Me.AddCreditsButton)
        Me.CreditsGroup.Location = New System.Drawing.Point(12, 12)
        Me.CreditsGroup.Name = "CreditsGroup"
        Me.CreditsGroup.Size = New System.Drawing.Size(300, 90)
        Me.CreditsGroup.TabIndex = 0
        Me.CreditsGroup.TabStop = False
        Me.CreditsGroup.Text = "Credits"
        '
        'CreditsLabel
        '
        Me.CreditsLabel.Location = New System.Drawing.Point(10, 22)
        Me.CreditsLabel.Name = "CreditsLabel"
        Me.CreditsLabel.Size = New System.Drawing.Size(280, 18)
        Me.CreditsLabel.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Dollars:"
        '
        'InputCredits
        '
        Me.InputCredits.Location = New System.Drawing.Point(82, 52)
        Me.InputCredits.Name = "InputCredits"
        Me.InputCredits.Size = New System.Drawing.Size(110, 20)
        Me.InputCredits.TabIndex = 2
        '
        'AddCreditsButton
        '
        Me.AddCreditsButton.Location = New System.Drawing.Point(200, 50)
        Me.AddCreditsButton.Name = "AddCreditsButton"
        Me.AddCreditsButton.Size = New System.Drawing.Size(90, 23)
        Me.AddCreditsButton.TabIndex = 3
        Me.AddCreditsButton.Text = "Add Credits"
        Me.AddCreditsButton.UseVisualStyleBackColor = True
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.SoundCheck)
        Me.OptionsGroup.Controls.Add(Me.ToolTipsCheck)
        Me.OptionsGroup.Controls.Add(Me.ResetSettingsButton)
        Me.OptionsGroup.Location = New System.Drawing.Point(12, 110)
        Me.OptionsGroup.Name = "OptionsGroup"
        Me.OptionsGroup.Size = New System.Drawing.Size(300, 80)
        Me.OptionsGroup.TabIndex = 1
        Me.OptionsGroup.TabStop = False
        Me.OptionsGroup.Text = "Options"
        '
        'SoundCheck
        '
        Me.SoundCheck.Location = New System.Drawing.Point(10, 20)
        Me.SoundCheck.Name = "SoundCheck"
        Me.SoundCheck.Size = New System.Drawing.Size(130, 20)
        Me.SoundCheck.TabIndex = 0
        Me.SoundCheck.Text = "Sound"
        '
        'ToolTipsCheck
        '
        Me.ToolTipsCheck.Location = New System.Drawing.Point(10, 46)
        Me.ToolTipsCheck.Name = "ToolTipsCheck"
        Me.ToolTipsCheck.Size = New System.Drawing.Size(130, 20)
        Me.ToolTipsCheck.TabIndex = 1
        Me.ToolTipsCheck.Text = "Tooltips"
        '
        'ResetSettingsButton
        '
        Me.ResetSettingsButton.Location = New System.Drawing.Point(160, 44)
        Me.ResetSettingsButton.Name = "ResetSettingsButton"
        Me.ResetSettingsButton.Size = New System.Drawing.Size(130, 23)
        Me.ResetSettingsButton.TabIndex = 2
        Me.ResetSettingsButton.Text = "Reset All Settings"
        Me.ResetSettingsButton.UseVisualStyleBackColor = True
        '
        'CloseAdminButton
        '
        Me.CloseAdminButton.Location = New System.Drawing.Point(234, 198)
        Me.CloseAdminButton.Name = "CloseAdminButton"
        Me.CloseAdminButton.Size = New System.Drawing.Size(78, 23)
        Me.CloseAdminButton.TabIndex = 2
        Me.CloseAdminButton.Text = "Close"
        Me.CloseAdminButton.UseVisualStyleBackColor = True
        '
        'Classic_FrmAdmin
        '
        Me.AcceptButton = Me.AddCreditsButton
        Me.CancelButton = Me.CloseAdminButton
        Me.ClientSize = New System.Drawing.Size(324, 232)
        Me.Controls.Add(Me.CreditsGroup)
        Me.Controls.Add(Me.OptionsGroup)
        Me.Controls.Add(Me.CloseAdminButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = My.Resources.setup
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Classic_FrmAdmin"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Credits and Options"
        Me.CreditsGroup.ResumeLayout(False)
        Me.CreditsGroup.PerformLayout()
        Me.OptionsGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CreditsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents CreditsLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents InputCredits As System.Windows.Forms.TextBox
    Friend WithEvents AddCreditsButton As System.Windows.Forms.Button
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SoundCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTipsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ResetSettingsButton As System.Windows.Forms.Button
    Friend WithEvents CloseAdminButton As System.Windows.Forms.Button
End Class
