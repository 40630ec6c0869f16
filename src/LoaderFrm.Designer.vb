<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoaderFrm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LoaderFrm))
        Me.CashOutButton = New System.Windows.Forms.PictureBox()
        Me.NormalKenoButton = New System.Windows.Forms.PictureBox()
        Me.BigSevenButton = New System.Windows.Forms.PictureBox()
        Me.SuperBallButton = New System.Windows.Forms.PictureBox()
        Me.SevenButton = New System.Windows.Forms.PictureBox()
        Me.DeucesWildButton = New System.Windows.Forms.PictureBox()
        Me.MultiPenny = New System.Windows.Forms.PictureBox()
        Me.MultiNickel = New System.Windows.Forms.PictureBox()
        Me.MultiQuarter = New System.Windows.Forms.PictureBox()
        Me.MultiDollar = New System.Windows.Forms.PictureBox()
        Me.CashButton = New System.Windows.Forms.PictureBox()
        Me.StatsButton = New System.Windows.Forms.PictureBox()
        Me.PlayerCash = New System.Windows.Forms.Label()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.Help_Button = New System.Windows.Forms.PictureBox()
        Me.BigSevenProgLabel = New System.Windows.Forms.Label()
        Me.SuperBallProgLabel = New System.Windows.Forms.Label()
        Me.KenoProgLabel = New System.Windows.Forms.Label()
        Me.DeuceProgLabel = New System.Windows.Forms.Label()
        Me.LoaderToolTips = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.CashOutButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NormalKenoButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BigSevenButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuperBallButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SevenButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeucesWildButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MultiPenny, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MultiNickel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MultiQuarter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MultiDollar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatsButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Help_Button, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CashOutButton
        '
        Me.CashOutButton.BackColor = System.Drawing.Color.Transparent
        Me.CashOutButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CashOutButton.Location = New System.Drawing.Point(47, 506)
        Me.CashOutButton.Name = "CashOutButton"
        Me.CashOutButton.Size = New System.Drawing.Size(114, 63)
        Me.CashOutButton.TabIndex = 0
        Me.CashOutButton.TabStop = False
        Me.LoaderToolTips.SetToolTip(Me.CashOutButton, "Exit Game")
        '
        'NormalKenoButton
        '
        Me.NormalKenoButton.BackColor = System.Drawing.Color.Transparent
        Me.NormalKenoButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NormalKenoButton.Location = New System.Drawing.Point(525, 60)
        Me.NormalKenoButton.Name = "NormalKenoButton"
        Me.NormalKenoButton.Size = New System.Drawing.Size(211, 158)
        Me.NormalKenoButton.TabIndex = 1
        Me.NormalKenoButton.TabStop = False
        Me.LoaderToolTips.SetToolTip(Me.NormalKenoButton, "Normal Single Card Keno")
        '
        'BigSevenButton
        '
        Me.BigSevenButton.BackColor = System.Drawing.Color.Transparent
        Me.BigSevenButton.Location = New System.Drawing.Point(57, 61)
        Me.BigSevenButton.Name = "BigSevenButton"
        Me.BigSevenButton.Size = New System.Drawing.Size(208, 156)
        Me.BigSevenButton.TabIndex = 2
        Me.BigSevenButton.TabStop = False
        Me.LoaderToolTips.SetToolTip(Me.BigSevenButton, "Triple 7's Dollar")
        '
        'SuperBallButton
        '
        Me.SuperBallButton.BackColor = System.Drawing.Color.Transparent
        Me.SuperBallButton.Location = New System.Drawing.Point(292, 62)
        Me.SuperBallButton.Name = "SuperBallButton"
        Me.SuperBallButton.Size = New System.Drawing.Size(208, 156)
        Me.SuperBallButton.TabIndex = 3
        Me.SuperBallButton.TabStop = False
        Me.LoaderToolTips.SetToolTip(Me.SuperBallButton, "Keno With x4 PowerPlay")
        '
        'SevenButton
        '
        Me.SevenButton.BackColor = System.Drawing.Color.Transparent
        Me.SevenButton.Location = New System.Drawing.Point(57, 249)
        Me.SevenButton.Name = "SevenButton"
        Me.SevenButton.Size = New System.Drawing.Size(208, 156)
        Me.SevenButton.TabIndex = 4
        Me.SevenButton.TabStop = False
        Me.LoaderToolTips.SetToolTip(Me.SevenButton, "Four Card Keno")
        '
        'DeucesWildButton
        '
        Me.DeucesWildButton.BackColor = System.Drawing.Color.Transparent
        Me.DeucesWildButton.Location = New System.Drawing.Point(292, 249)
        Me.DeucesWildButton.Name = "DeucesWildButton"
        Me.DeucesWildButton.Size = New System.Drawing.Size(208, 156)
        Me.DeucesWildButton.TabIndex = 5
        Me.DeucesWildButton.TabStop = False
        Me.LoaderToolTips.SetToolTip(Me.DeucesWildButton, "Deuces Wild Poker Quarter")
        '
        'MultiPenny
        '
        Me.MultiPenny.BackColor = System.Drawing.Color.Transparent
        Me.MultiPenny.Location = New System.Drawing.Point(596, 269)
        Me.MultiPenny.Name = "MultiPenny"
        Me.MultiPenny.Size = New System.Drawing.Size(53, 28)
        Me.MultiPenny.TabIndex = 6
        Me.MultiPenny.TabStop = False
        Me.LoaderToolTips.SetToolTip(Me.MultiPenny, "Penny 50 Hand Poker ")
        '
        'MultiNickel
        '
        Me.MultiNickel.BackColor = System.Drawing.Color.Transparent
        Me.MultiNickel.Location = New System.Drawing.Point(655, 269)
        Me.MultiNickel.Name = "MultiNickel"
        Me.MultiNickel.Size = New System.Drawing.Size(53, 28)
        Me.MultiNickel.TabIndex = 7
        Me.MultiNickel.TabStop = False
        Me.LoaderToolTips.SetToolTip(Me.MultiNickel, "Nickel 50 Hand Poker ")
        '
        'MultiQuarter
        '
        Me.MultiQuarter.BackColor = System.Drawing.Color.Transparent
        Me.MultiQuarter.Location = New System.Drawing.Point(596, 297)
        Me.MultiQuarter.Name = "MultiQuarter"
        Me.MultiQuarter.Size = New System.Drawing.Size(53, 28)
        Me.MultiQuarter.TabIndex = 8
        Me.MultiQuarter.TabStop = False
        Me.LoaderToolTips.SetToolTip(Me.MultiQuarter, "Quarter 50 Hand Poker ")
        '
        'MultiDollar
        '
        Me.MultiDollar.BackColor = System.Drawing.Color.Transparent
        Me.MultiDollar.Location = New System.Drawing.Point(655, 297)
        Me.MultiDollar.Name = "MultiDollar"
        Me.MultiDollar.Size = New System.Drawing.Size(53, 28)
        Me.MultiDollar.TabIndex = 9
        Me.MultiDollar.TabStop = False
        Me.LoaderToolTips.SetToolTip(Me.MultiDollar, "Dollar 50 Hand Poker ")
        '
        'CashButton
        '
        Me.CashButton.BackColor = System.Drawing.Color.Transparent
        Me.CashButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CashButton.Location = New System.Drawing.Point(57, 423)
        Me.CashButton.Name = "CashButton"
        Me.CashButton.Size = New System.Drawing.Size(208, 40)
        Me.CashButton.TabIndex = 10
        Me.CashButton.TabStop = False
        Me.LoaderToolTips.SetToolTip(Me.CashButton, "Get Credits and Change Options")
        '
        'StatsButton
        '
        Me.StatsButton.BackColor = System.Drawing.Color.Transparent
        Me.StatsButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StatsButton.Location = New System.Drawing.Point(526, 422)
        Me.StatsButton.Name = "StatsButton"
        Me.StatsButton.Size = New System.Drawing.Size(208, 40)
        Me.StatsButton.TabIndex = 11
        Me.StatsButton.TabStop = False
        Me.LoaderToolTips.SetToolTip(Me.StatsButton, "Displays Stats For All Games")
        '
        'PlayerCash
        '
        Me.PlayerCash.BackColor = System.Drawing.Color.Transparent
        Me.PlayerCash.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayerCash.Location = New System.Drawing.Point(270, 505)
        Me.PlayerCash.Name = "PlayerCash"
        Me.PlayerCash.Size = New System.Drawing.Size(255, 26)
        Me.PlayerCash.TabIndex = 12
        Me.PlayerCash.Text = "Label1"
        Me.PlayerCash.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoaderToolTips.SetToolTip(Me.PlayerCash, "Current Cash Available")
        '
        'VersionLabel
        '
        Me.VersionLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VersionLabel.AutoSize = True
        Me.VersionLabel.BackColor = System.Drawing.Color.Transparent
        Me.VersionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VersionLabel.Location = New System.Drawing.Point(372, 9)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(39, 13)
        Me.VersionLabel.TabIndex = 13
        Me.VersionLabel.Text = "Label1"
        Me.VersionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Help_Button
        '
        Me.Help_Button.BackColor = System.Drawing.Color.Transparent
        Me.Help_Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Help_Button.Location = New System.Drawing.Point(634, 505)
        Me.Help_Button.Name = "Help_Button"
        Me.Help_Button.Size = New System.Drawing.Size(114, 63)
        Me.Help_Button.TabIndex = 14
        Me.Help_Button.TabStop = False
        Me.LoaderToolTips.SetToolTip(Me.Help_Button, "Displays The Help Dialog")
        '
        'BigSevenProgLabel
        '
        Me.BigSevenProgLabel.BackColor = System.Drawing.Color.Transparent
        Me.BigSevenProgLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BigSevenProgLabel.ForeColor = System.Drawing.Color.Maroon
        Me.BigSevenProgLabel.Location = New System.Drawing.Point(69, 182)
        Me.BigSevenProgLabel.Name = "BigSevenProgLabel"
        Me.BigSevenProgLabel.Size = New System.Drawing.Size(186, 19)
        Me.BigSevenProgLabel.TabIndex = 15
        Me.BigSevenProgLabel.Text = "$ 55,5599.0000"
        Me.BigSevenProgLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SuperBallProgLabel
        '
        Me.SuperBallProgLabel.BackColor = System.Drawing.Color.Transparent
        Me.SuperBallProgLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperBallProgLabel.ForeColor = System.Drawing.Color.Maroon
        Me.SuperBallProgLabel.Location = New System.Drawing.Point(302, 181)
        Me.SuperBallProgLabel.Name = "SuperBallProgLabel"
        Me.SuperBallProgLabel.Size = New System.Drawing.Size(186, 19)
        Me.SuperBallProgLabel.TabIndex = 16
        Me.SuperBallProgLabel.Text = "$ 55,5599.0000"
        Me.SuperBallProgLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KenoProgLabel
        '
        Me.KenoProgLabel.BackColor = System.Drawing.Color.Transparent
        Me.KenoProgLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KenoProgLabel.ForeColor = System.Drawing.Color.Maroon
        Me.KenoProgLabel.Location = New System.Drawing.Point(538, 181)
        Me.KenoProgLabel.Name = "KenoProgLabel"
        Me.KenoProgLabel.Size = New System.Drawing.Size(186, 19)
        Me.KenoProgLabel.TabIndex = 17
        Me.KenoProgLabel.Text = "$ 55,5599.0000"
        Me.KenoProgLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DeuceProgLabel
        '
        Me.DeuceProgLabel.BackColor = System.Drawing.Color.Transparent
        Me.DeuceProgLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeuceProgLabel.ForeColor = System.Drawing.Color.Maroon
        Me.DeuceProgLabel.Location = New System.Drawing.Point(302, 369)
        Me.DeuceProgLabel.Name = "DeuceProgLabel"
        Me.DeuceProgLabel.Size = New System.Drawing.Size(186, 19)
        Me.DeuceProgLabel.TabIndex = 19
        Me.DeuceProgLabel.Text = "$ 55,5599.0000"
        Me.DeuceProgLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LoaderToolTips
        '
        Me.LoaderToolTips.IsBalloon = True
        Me.LoaderToolTips.ToolTipTitle = "Nav Tip"
        '
        'LoaderFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Loader_Back2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(793, 592)
        Me.ControlBox = False
        Me.Controls.Add(Me.DeuceProgLabel)
        Me.Controls.Add(Me.KenoProgLabel)
        Me.Controls.Add(Me.SuperBallProgLabel)
        Me.Controls.Add(Me.BigSevenProgLabel)
        Me.Controls.Add(Me.Help_Button)
        Me.Controls.Add(Me.VersionLabel)
        Me.Controls.Add(Me.PlayerCash)
        Me.Controls.Add(Me.StatsButton)
        Me.Controls.Add(Me.CashButton)
        Me.Controls.Add(Me.MultiDollar)
        Me.Controls.Add(Me.MultiQuarter)
        Me.Controls.Add(Me.MultiNickel)
        Me.Controls.Add(Me.MultiPenny)
        Me.Controls.Add(Me.DeucesWildButton)
        Me.Controls.Add(Me.SevenButton)
        Me.Controls.Add(Me.SuperBallButton)
        Me.Controls.Add(Me.BigSevenButton)
        Me.Controls.Add(Me.NormalKenoButton)
        Me.Controls.Add(Me.CashOutButton)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "LoaderFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MegaKenoPlus"
        CType(Me.CashOutButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NormalKenoButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BigSevenButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuperBallButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SevenButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeucesWildButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MultiPenny, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MultiNickel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MultiQuarter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MultiDollar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatsButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Help_Button, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CashOutButton As System.Windows.Forms.PictureBox
    Friend WithEvents NormalKenoButton As System.Windows.Forms.PictureBox
    Friend WithEvents BigSevenButton As System.Windows.Forms.PictureBox
    Friend WithEvents SuperBallButton As System.Windows.Forms.PictureBox
    Friend WithEvents SevenButton As System.Windows.Forms.PictureBox
    Friend WithEvents DeucesWildButton As System.Windows.Forms.PictureBox
    Friend WithEvents MultiPenny As System.Windows.Forms.PictureBox
    Friend WithEvents MultiNickel As System.Windows.Forms.PictureBox
    Friend WithEvents MultiQuarter As System.Windows.Forms.PictureBox
    Friend WithEvents MultiDollar As System.Windows.Forms.PictureBox
    Friend WithEvents CashButton As System.Windows.Forms.PictureBox
    Friend WithEvents StatsButton As System.Windows.Forms.PictureBox
    Friend WithEvents PlayerCash As System.Windows.Forms.Label
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents Help_Button As System.Windows.Forms.PictureBox
    Friend WithEvents BigSevenProgLabel As System.Windows.Forms.Label
    Friend WithEvents SuperBallProgLabel As System.Windows.Forms.Label
    Friend WithEvents KenoProgLabel As System.Windows.Forms.Label
    Friend WithEvents DeuceProgLabel As System.Windows.Forms.Label
    Friend WithEvents LoaderToolTips As System.Windows.Forms.ToolTip

End Class
