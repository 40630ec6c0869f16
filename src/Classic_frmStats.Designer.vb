Partial Class Classic_frmStats
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.StatsFrameCK = New System.Windows.Forms.GroupBox()
        Me.ProgManGroup0 = New System.Windows.Forms.GroupBox()
        Me.ResetProgressive0 = New System.Windows.Forms.Button()
        Me.UpdateProgressiveButton0 = New System.Windows.Forms.Button()
        Me.InputMinProg0 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.InputMaxProg0 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ProgAmountLabel0 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GameStatsGroup0 = New System.Windows.Forms.GroupBox()
        Me.ResetStatsButton0 = New System.Windows.Forms.Button()
        Me.ReturnLabel0 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TotalDealtLabel0 = New System.Windows.Forms.Label()
        Me.TotalWonLabel0 = New System.Windows.Forms.Label()
        Me.TotalBetLabel0 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.StatsFramePK = New System.Windows.Forms.GroupBox()
        Me.ProgManGroup1 = New System.Windows.Forms.GroupBox()
        Me.ResetProgressive1 = New System.Windows.Forms.Button()
        Me.UpdateProgressiveButton1 = New System.Windows.Forms.Button()
        Me.InputMinProg1 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.InputMaxProg1 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ProgAmountLabel1 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.GameStatsGroup1 = New System.Windows.Forms.GroupBox()
        Me.ResetStatsButton1 = New System.Windows.Forms.Button()
        Me.ReturnLabel1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TotalDealtLabel1 = New System.Windows.Forms.Label()
        Me.TotalWonLabel1 = New System.Windows.Forms.Label()
        Me.TotalBetLabel1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.StatsFrame1T7s = New System.Windows.Forms.GroupBox()
        Me.ProgManGroup2 = New System.Windows.Forms.GroupBox()
        Me.ResetProgressive2 = New System.Windows.Forms.Button()
        Me.UpdateProgressiveButton2 = New System.Windows.Forms.Button()
        Me.InputMinProg2 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.InputMaxProg2 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ProgAmountLabel2 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.GameStatsGroup2 = New System.Windows.Forms.GroupBox()
        Me.ResetStatsButton2 = New System.Windows.Forms.Button()
        Me.ReturnLabel2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TotalDealtLabel2 = New System.Windows.Forms.Label()
        Me.TotalWonLabel2 = New System.Windows.Forms.Label()
        Me.TotalBetLabel2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.StatsFrame25T7s = New System.Windows.Forms.GroupBox()
        Me.ProgManGroup3 = New System.Windows.Forms.GroupBox()
        Me.ResetProgressive3 = New System.Windows.Forms.Button()
        Me.UpdateProgressiveButton3 = New System.Windows.Forms.Button()
        Me.InputMinProg3 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.InputMaxProg3 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ProgAmountLabel3 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.GameStatsGroup3 = New System.Windows.Forms.GroupBox()
        Me.ResetStatsButton3 = New System.Windows.Forms.Button()
        Me.ReturnLabel3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TotalDealtLabel3 = New System.Windows.Forms.Label()
        Me.TotalWonLabel3 = New System.Windows.Forms.Label()
        Me.TotalBetLabel3 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.StatsFrameDW = New System.Windows.Forms.GroupBox()
        Me.ProgManGroup4 = New System.Windows.Forms.GroupBox()
        Me.ResetProgressive4 = New System.Windows.Forms.Button()
        Me.UpdateProgressiveButton4 = New System.Windows.Forms.Button()
        Me.InputMinProg4 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.InputMaxProg4 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.ProgAmountLabel4 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GameStatsGroup4 = New System.Windows.Forms.GroupBox()
        Me.ResetStatsButton4 = New System.Windows.Forms.Button()
        Me.ReturnLabel4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TotalDealtLabel4 = New System.Windows.Forms.Label()
        Me.TotalWonLabel4 = New System.Windows.Forms.Label()
        Me.TotalBetLabel4 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.StatsFrameMHP = New System.Windows.Forms.GroupBox()
        Me.ProgManGroup5 = New System.Windows.Forms.GroupBox()
        Me.ResetProgressive5 = New System.Windows.Forms.Button()
        Me.UpdateProgressiveButton5 = New System.Windows.Forms.Button()
        Me.InputMinProg5 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.InputMaxProg5 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ProgAmountLabel5 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.GameStatsGroup5 = New System.Windows.Forms.GroupBox()
        Me.ResetStatsButton5 = New System.Windows.Forms.Button()
        Me.ReturnLabel5 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TotalDealtLabel5 = New System.Windows.Forms.Label()
        Me.TotalWonLabel5 = New System.Windows.Forms.Label()
        Me.TotalBetLabel5 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TSReturnLabel = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.SWon = New System.Windows.Forms.Label()
        Me.SLost = New System.Windows.Forms.Label()
        Me.ResetOverAllReturnButton = New System.Windows.Forms.Button()
        Me.CloseStatsButton = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PMulti_5 = New System.Windows.Forms.CheckBox()
        Me.PMulti_4 = New System.Windows.Forms.CheckBox()
        Me.PMulti_3 = New System.Windows.Forms.CheckBox()
        Me.PMulti_2 = New System.Windows.Forms.CheckBox()
        Me.PMulti_1 = New System.Windows.Forms.CheckBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.StatsFrameCK.SuspendLayout()
        Me.ProgManGroup0.SuspendLayout()
        Me.GameStatsGroup0.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.StatsFramePK.SuspendLayout()
        Me.ProgManGroup1.SuspendLayout()
        Me.GameStatsGroup1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.StatsFrame1T7s.SuspendLayout()
        Me.ProgManGroup2.SuspendLayout()
        Me.GameStatsGroup2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.StatsFrame25T7s.SuspendLayout()
        Me.ProgManGroup3.SuspendLayout()
        Me.GameStatsGroup3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.StatsFrameDW.SuspendLayout()
        Me.ProgManGroup4.SuspendLayout()
        Me.GameStatsGroup4.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.StatsFrameMHP.SuspendLayout()
        Me.ProgManGroup5.SuspendLayout()
        Me.GameStatsGroup5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(645, 387)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.StatsFrameCK)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(637, 361)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Classic Keno"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'StatsFrameCK
        '
        Me.StatsFrameCK.Controls.Add(Me.ProgManGroup0)
        Me.StatsFrameCK.Controls.Add(Me.GameStatsGroup0)
        Me.StatsFrameCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatsFrameCK.Location = New System.Drawing.Point(8, 10)
        Me.StatsFrameCK.Name = "StatsFrameCK"
        Me.StatsFrameCK.Size = New System.Drawing.Size(615, 340)
        Me.StatsFrameCK.TabIndex = 0
        Me.StatsFrameCK.TabStop = False
        Me.StatsFrameCK.Text = "Classic Keno Stats"
        '
        'ProgManGroup0
        '
        Me.ProgManGroup0.BackColor = System.Drawing.Color.Transparent
        Me.ProgManGroup0.Controls.Add(Me.ResetProgressive0)
        Me.ProgManGroup0.Controls.Add(Me.UpdateProgressiveButton0)
        Me.ProgManGroup0.Controls.Add(Me.InputMinProg0)
        Me.ProgManGroup0.Controls.Add(Me.Label21)
        Me.ProgManGroup0.Controls.Add(Me.InputMaxProg0)
        Me.ProgManGroup0.Controls.Add(Me.Label17)
        Me.ProgManGroup0.Controls.Add(Me.ProgAmountLabel0)
        Me.ProgManGroup0.Controls.Add(Me.Label5)
        Me.ProgManGroup0.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgManGroup0.Location = New System.Drawing.Point(319, 25)
        Me.ProgManGroup0.Name = "ProgManGroup0"
        Me.ProgManGroup0.Size = New System.Drawing.Size(290, 307)
        Me.ProgManGroup0.TabIndex = 1
        Me.ProgManGroup0.TabStop = False
        Me.ProgManGroup0.Text = "Progressive Management"
        '
        'ResetProgressive0
        '
        Me.ResetProgressive0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetProgressive0.Location = New System.Drawing.Point(90, 97)
        Me.ResetProgressive0.Name = "ResetProgressive0"
        Me.ResetProgressive0.Size = New System.Drawing.Size(115, 26)
        Me.ResetProgressive0.TabIndex = 14
        Me.ResetProgressive0.Text = "Reset Progressive"
        Me.ResetProgressive0.UseVisualStyleBackColor = True
        '
        'UpdateProgressiveButton0
        '
        Me.UpdateProgressiveButton0.Location = New System.Drawing.Point(62, 249)
        Me.UpdateProgressiveButton0.Name = "UpdateProgressiveButton0"
        Me.UpdateProgressiveButton0.Size = New System.Drawing.Size(170, 36)
        Me.UpdateProgressiveButton0.TabIndex = 13
        Me.UpdateProgressiveButton0.Text = "Update Progressive"
        Me.UpdateProgressiveButton0.UseVisualStyleBackColor = True
        '
        'InputMinProg0
        '
        Me.InputMinProg0.Location = New System.Drawing.Point(64, 216)
        Me.InputMinProg0.Name = "InputMinProg0"
        Me.InputMinProg0.Size = New System.Drawing.Size(166, 23)
        Me.InputMinProg0.TabIndex = 12
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(53, 191)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(188, 15)
        Me.Label21.TabIndex = 11
        Me.Label21.Text = "Starting Progressive Amount"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InputMaxProg0
        '
        Me.InputMaxProg0.ForeColor = System.Drawing.Color.Black
        Me.InputMaxProg0.Location = New System.Drawing.Point(64, 158)
        Me.InputMaxProg0.Name = "InputMaxProg0"
        Me.InputMaxProg0.Size = New System.Drawing.Size(166, 23)
        Me.InputMaxProg0.TabIndex = 10
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(47, 133)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(201, 15)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "Maximum Progressive Amount"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProgAmountLabel0
        '
        Me.ProgAmountLabel0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ProgAmountLabel0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgAmountLabel0.ForeColor = System.Drawing.Color.Teal
        Me.ProgAmountLabel0.Location = New System.Drawing.Point(56, 66)
        Me.ProgAmountLabel0.Name = "ProgAmountLabel0"
        Me.ProgAmountLabel0.Size = New System.Drawing.Size(182, 21)
        Me.ProgAmountLabel0.TabIndex = 8
        Me.ProgAmountLabel0.Text = "Label5"
        Me.ProgAmountLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(55, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(185, 15)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Current Progressive Amount"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GameStatsGroup0
        '
        Me.GameStatsGroup0.Controls.Add(Me.ResetStatsButton0)
        Me.GameStatsGroup0.Controls.Add(Me.ReturnLabel0)
        Me.GameStatsGroup0.Controls.Add(Me.Label4)
        Me.GameStatsGroup0.Controls.Add(Me.TotalDealtLabel0)
        Me.GameStatsGroup0.Controls.Add(Me.TotalWonLabel0)
        Me.GameStatsGroup0.Controls.Add(Me.TotalBetLabel0)
        Me.GameStatsGroup0.Controls.Add(Me.Label3)
        Me.GameStatsGroup0.Controls.Add(Me.Label2)
        Me.GameStatsGroup0.Controls.Add(Me.Label1)
        Me.GameStatsGroup0.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameStatsGroup0.Location = New System.Drawing.Point(6, 64)
        Me.GameStatsGroup0.Name = "GameStatsGroup0"
        Me.GameStatsGroup0.Size = New System.Drawing.Size(278, 211)
        Me.GameStatsGroup0.TabIndex = 0
        Me.GameStatsGroup0.TabStop = False
        Me.GameStatsGroup0.Text = "Game Stats"
        '
        'ResetStatsButton0
        '
        Me.ResetStatsButton0.Location = New System.Drawing.Point(154, 152)
        Me.ResetStatsButton0.Name = "ResetStatsButton0"
        Me.ResetStatsButton0.Size = New System.Drawing.Size(96, 36)
        Me.ResetStatsButton0.TabIndex = 8
        Me.ResetStatsButton0.Text = "Reset Stats"
        Me.ResetStatsButton0.UseVisualStyleBackColor = True
        '
        'ReturnLabel0
        '
        Me.ReturnLabel0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ReturnLabel0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReturnLabel0.ForeColor = System.Drawing.Color.Maroon
        Me.ReturnLabel0.Location = New System.Drawing.Point(22, 147)
        Me.ReturnLabel0.Name = "ReturnLabel0"
        Me.ReturnLabel0.Size = New System.Drawing.Size(124, 21)
        Me.ReturnLabel0.TabIndex = 7
        Me.ReturnLabel0.Text = "Label5"
        Me.ReturnLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Return Percentage"
        '
        'TotalDealtLabel0
        '
        Me.TotalDealtLabel0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalDealtLabel0.AutoSize = True
        Me.TotalDealtLabel0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalDealtLabel0.Location = New System.Drawing.Point(145, 96)
        Me.TotalDealtLabel0.Name = "TotalDealtLabel0"
        Me.TotalDealtLabel0.Size = New System.Drawing.Size(88, 13)
        Me.TotalDealtLabel0.TabIndex = 5
        Me.TotalDealtLabel0.Text = "100,000,000,000"
        Me.TotalDealtLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalWonLabel0
        '
        Me.TotalWonLabel0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalWonLabel0.AutoSize = True
        Me.TotalWonLabel0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalWonLabel0.Location = New System.Drawing.Point(145, 72)
        Me.TotalWonLabel0.Name = "TotalWonLabel0"
        Me.TotalWonLabel0.Size = New System.Drawing.Size(88, 13)
        Me.TotalWonLabel0.TabIndex = 4
        Me.TotalWonLabel0.Text = "100,000,000,000"
        Me.TotalWonLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalBetLabel0
        '
        Me.TotalBetLabel0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalBetLabel0.AutoSize = True
        Me.TotalBetLabel0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalBetLabel0.Location = New System.Drawing.Point(145, 48)
        Me.TotalBetLabel0.Name = "TotalBetLabel0"
        Me.TotalBetLabel0.Size = New System.Drawing.Size(88, 13)
        Me.TotalBetLabel0.TabIndex = 3
        Me.TotalBetLabel0.Text = "100,000,000,000"
        Me.TotalBetLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(133, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Total Amount Dealt:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(127, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Total Amount Won:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Total Amount Bet:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.StatsFramePK)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(637, 361)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "PowerPlay Keno"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'StatsFramePK
        '
        Me.StatsFramePK.Controls.Add(Me.ProgManGroup1)
        Me.StatsFramePK.Controls.Add(Me.GameStatsGroup1)
        Me.StatsFramePK.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatsFramePK.Location = New System.Drawing.Point(11, 10)
        Me.StatsFramePK.Name = "StatsFramePK"
        Me.StatsFramePK.Size = New System.Drawing.Size(615, 340)
        Me.StatsFramePK.TabIndex = 1
        Me.StatsFramePK.TabStop = False
        Me.StatsFramePK.Text = "Power Play Keno Stats"
        '
        'ProgManGroup1
        '
        Me.ProgManGroup1.BackColor = System.Drawing.Color.Transparent
        Me.ProgManGroup1.Controls.Add(Me.ResetProgressive1)
        Me.ProgManGroup1.Controls.Add(Me.UpdateProgressiveButton1)
        Me.ProgManGroup1.Controls.Add(Me.InputMinProg1)
        Me.ProgManGroup1.Controls.Add(Me.Label25)
        Me.ProgManGroup1.Controls.Add(Me.InputMaxProg1)
        Me.ProgManGroup1.Controls.Add(Me.Label29)
        Me.ProgManGroup1.Controls.Add(Me.ProgAmountLabel1)
        Me.ProgManGroup1.Controls.Add(Me.Label31)
        Me.ProgManGroup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgManGroup1.Location = New System.Drawing.Point(319, 20)
        Me.ProgManGroup1.Name = "ProgManGroup1"
        Me.ProgManGroup1.Size = New System.Drawing.Size(290, 307)
        Me.ProgManGroup1.TabIndex = 2
        Me.ProgManGroup1.TabStop = False
        Me.ProgManGroup1.Text = "Progressive Management"
        '
        'ResetProgressive1
        '
        Me.ResetProgressive1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetProgressive1.Location = New System.Drawing.Point(90, 97)
        Me.ResetProgressive1.Name = "ResetProgressive1"
        Me.ResetProgressive1.Size = New System.Drawing.Size(115, 26)
        Me.ResetProgressive1.TabIndex = 15
        Me.ResetProgressive1.Text = "Reset Progressive"
        Me.ResetProgressive1.UseVisualStyleBackColor = True
        '
        'UpdateProgressiveButton1
        '
        Me.UpdateProgressiveButton1.Location = New System.Drawing.Point(62, 249)
        Me.UpdateProgressiveButton1.Name = "UpdateProgressiveButton1"
        Me.UpdateProgressiveButton1.Size = New System.Drawing.Size(170, 36)
        Me.UpdateProgressiveButton1.TabIndex = 13
        Me.UpdateProgressiveButton1.Text = "Update Progressive"
        Me.UpdateProgressiveButton1.UseVisualStyleBackColor = True
        '
        'InputMinProg1
        '
        Me.InputMinProg1.Location = New System.Drawing.Point(64, 216)
        Me.InputMinProg1.Name = "InputMinProg1"
        Me.InputMinProg1.Size = New System.Drawing.Size(166, 23)
        Me.InputMinProg1.TabIndex = 12
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(53, 191)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(188, 15)
        Me.Label25.TabIndex = 11
        Me.Label25.Text = "Starting Progressive Amount"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InputMaxProg1
        '
        Me.InputMaxProg1.Location = New System.Drawing.Point(64, 158)
        Me.InputMaxProg1.Name = "InputMaxProg1"
        Me.InputMaxProg1.Size = New System.Drawing.Size(166, 23)
        Me.InputMaxProg1.TabIndex = 10
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(47, 133)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(201, 15)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "Maximum Progressive Amount"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProgAmountLabel1
        '
        Me.ProgAmountLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ProgAmountLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgAmountLabel1.ForeColor = System.Drawing.Color.Teal
        Me.ProgAmountLabel1.Location = New System.Drawing.Point(56, 66)
        Me.ProgAmountLabel1.Name = "ProgAmountLabel1"
        Me.ProgAmountLabel1.Size = New System.Drawing.Size(182, 21)
        Me.ProgAmountLabel1.TabIndex = 8
        Me.ProgAmountLabel1.Text = "Label5"
        Me.ProgAmountLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(55, 41)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(185, 15)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "Current Progressive Amount"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GameStatsGroup1
        '
        Me.GameStatsGroup1.Controls.Add(Me.ResetStatsButton1)
        Me.GameStatsGroup1.Controls.Add(Me.ReturnLabel1)
        Me.GameStatsGroup1.Controls.Add(Me.Label6)
        Me.GameStatsGroup1.Controls.Add(Me.TotalDealtLabel1)
        Me.GameStatsGroup1.Controls.Add(Me.TotalWonLabel1)
        Me.GameStatsGroup1.Controls.Add(Me.TotalBetLabel1)
        Me.GameStatsGroup1.Controls.Add(Me.Label10)
        Me.GameStatsGroup1.Controls.Add(Me.Label11)
        Me.GameStatsGroup1.Controls.Add(Me.Label12)
        Me.GameStatsGroup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameStatsGroup1.Location = New System.Drawing.Point(6, 57)
        Me.GameStatsGroup1.Name = "GameStatsGroup1"
        Me.GameStatsGroup1.Size = New System.Drawing.Size(278, 211)
        Me.GameStatsGroup1.TabIndex = 1
        Me.GameStatsGroup1.TabStop = False
        Me.GameStatsGroup1.Text = "Game Stats"
        '
        'ResetStatsButton1
        '
        Me.ResetStatsButton1.Location = New System.Drawing.Point(154, 152)
        Me.ResetStatsButton1.Name = "ResetStatsButton1"
        Me.ResetStatsButton1.Size = New System.Drawing.Size(96, 36)
        Me.ResetStatsButton1.TabIndex = 8
        Me.ResetStatsButton1.Text = "Reset Stats"
        Me.ResetStatsButton1.UseVisualStyleBackColor = True
        '
        'ReturnLabel1
        '
        Me.ReturnLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ReturnLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReturnLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.ReturnLabel1.Location = New System.Drawing.Point(22, 147)
        Me.ReturnLabel1.Name = "ReturnLabel1"
        Me.ReturnLabel1.Size = New System.Drawing.Size(124, 21)
        Me.ReturnLabel1.TabIndex = 7
        Me.ReturnLabel1.Text = "Label5"
        Me.ReturnLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(19, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 17)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Return Percentage"
        '
        'TotalDealtLabel1
        '
        Me.TotalDealtLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalDealtLabel1.AutoSize = True
        Me.TotalDealtLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalDealtLabel1.Location = New System.Drawing.Point(145, 96)
        Me.TotalDealtLabel1.Name = "TotalDealtLabel1"
        Me.TotalDealtLabel1.Size = New System.Drawing.Size(88, 13)
        Me.TotalDealtLabel1.TabIndex = 5
        Me.TotalDealtLabel1.Text = "100,000,000,000"
        Me.TotalDealtLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalWonLabel1
        '
        Me.TotalWonLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalWonLabel1.AutoSize = True
        Me.TotalWonLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalWonLabel1.Location = New System.Drawing.Point(145, 72)
        Me.TotalWonLabel1.Name = "TotalWonLabel1"
        Me.TotalWonLabel1.Size = New System.Drawing.Size(88, 13)
        Me.TotalWonLabel1.TabIndex = 4
        Me.TotalWonLabel1.Text = "100,000,000,000"
        Me.TotalWonLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalBetLabel1
        '
        Me.TotalBetLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalBetLabel1.AutoSize = True
        Me.TotalBetLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalBetLabel1.Location = New System.Drawing.Point(145, 48)
        Me.TotalBetLabel1.Name = "TotalBetLabel1"
        Me.TotalBetLabel1.Size = New System.Drawing.Size(88, 13)
        Me.TotalBetLabel1.TabIndex = 3
        Me.TotalBetLabel1.Text = "100,000,000,000"
        Me.TotalBetLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(13, 94)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(133, 15)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Total Amount Dealt:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(19, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(127, 15)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Total Amount Won:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(26, 46)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 15)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Total Amount Bet:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.StatsFrame1T7s)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(637, 361)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "$1 Triple 7's"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'StatsFrame1T7s
        '
        Me.StatsFrame1T7s.Controls.Add(Me.ProgManGroup2)
        Me.StatsFrame1T7s.Controls.Add(Me.GameStatsGroup2)
        Me.StatsFrame1T7s.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatsFrame1T7s.Location = New System.Drawing.Point(11, 10)
        Me.StatsFrame1T7s.Name = "StatsFrame1T7s"
        Me.StatsFrame1T7s.Size = New System.Drawing.Size(615, 340)
        Me.StatsFrame1T7s.TabIndex = 1
        Me.StatsFrame1T7s.TabStop = False
        Me.StatsFrame1T7s.Text = "Big Triple Seven Stats"
        '
        'ProgManGroup2
        '
        Me.ProgManGroup2.BackColor = System.Drawing.Color.Transparent
        Me.ProgManGroup2.Controls.Add(Me.ResetProgressive2)
        Me.ProgManGroup2.Controls.Add(Me.UpdateProgressiveButton2)
        Me.ProgManGroup2.Controls.Add(Me.InputMinProg2)
        Me.ProgManGroup2.Controls.Add(Me.Label30)
        Me.ProgManGroup2.Controls.Add(Me.InputMaxProg2)
        Me.ProgManGroup2.Controls.Add(Me.Label32)
        Me.ProgManGroup2.Controls.Add(Me.ProgAmountLabel2)
        Me.ProgManGroup2.Controls.Add(Me.Label34)
        Me.ProgManGroup2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgManGroup2.Location = New System.Drawing.Point(319, 20)
        Me.ProgManGroup2.Name = "ProgManGroup2"
        Me.ProgManGroup2.Size = New System.Drawing.Size(290, 307)
        Me.ProgManGroup2.TabIndex = 3
        Me.ProgManGroup2.TabStop = False
        Me.ProgManGroup2.Text = "Progressive Management"
        '
        'ResetProgressive2
        '
        Me.ResetProgressive2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetProgressive2.Location = New System.Drawing.Point(90, 97)
        Me.ResetProgressive2.Name = "ResetProgressive2"
        Me.ResetProgressive2.Size = New System.Drawing.Size(115, 26)
        Me.ResetProgressive2.TabIndex = 15
        Me.ResetProgressive2.Text = "Reset Progressive"
        Me.ResetProgressive2.UseVisualStyleBackColor = True
        '
        'UpdateProgressiveButton2
        '
        Me.UpdateProgressiveButton2.Location = New System.Drawing.Point(62, 249)
        Me.UpdateProgressiveButton2.Name = "UpdateProgressiveButton2"
        Me.UpdateProgressiveButton2.Size = New System.Drawing.Size(170, 36)
        Me.UpdateProgressiveButton2.TabIndex = 13
        Me.UpdateProgressiveButton2.Text = "Update Progressive"
        Me.UpdateProgressiveButton2.UseVisualStyleBackColor = True
        '
        'InputMinProg2
        '
        Me.InputMinProg2.Location = New System.Drawing.Point(64, 216)
        Me.InputMinProg2.Name = "InputMinProg2"
        Me.InputMinProg2.Size = New System.Drawing.Size(166, 23)
        Me.InputMinProg2.TabIndex = 12
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(53, 191)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(188, 15)
        Me.Label30.TabIndex = 11
        Me.Label30.Text = "Starting Progressive Amount"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InputMaxProg2
        '
        Me.InputMaxProg2.Location = New System.Drawing.Point(64, 158)
        Me.InputMaxProg2.Name = "InputMaxProg2"
        Me.InputMaxProg2.Size = New System.Drawing.Size(166, 23)
        Me.InputMaxProg2.TabIndex = 10
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(47, 133)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(201, 15)
        Me.Label32.TabIndex = 9
        Me.Label32.Text = "Maximum Progressive Amount"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProgAmountLabel2
        '
        Me.ProgAmountLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ProgAmountLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgAmountLabel2.ForeColor = System.Drawing.Color.Teal
        Me.ProgAmountLabel2.Location = New System.Drawing.Point(56, 66)
        Me.ProgAmountLabel2.Name = "ProgAmountLabel2"
        Me.ProgAmountLabel2.Size = New System.Drawing.Size(182, 21)
        Me.ProgAmountLabel2.TabIndex = 8
        Me.ProgAmountLabel2.Text = "Label5"
        Me.ProgAmountLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(55, 41)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(185, 15)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "Current Progressive Amount"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GameStatsGroup2
        '
        Me.GameStatsGroup2.Controls.Add(Me.ResetStatsButton2)
        Me.GameStatsGroup2.Controls.Add(Me.ReturnLabel2)
        Me.GameStatsGroup2.Controls.Add(Me.Label7)
        Me.GameStatsGroup2.Controls.Add(Me.TotalDealtLabel2)
        Me.GameStatsGroup2.Controls.Add(Me.TotalWonLabel2)
        Me.GameStatsGroup2.Controls.Add(Me.TotalBetLabel2)
        Me.GameStatsGroup2.Controls.Add(Me.Label14)
        Me.GameStatsGroup2.Controls.Add(Me.Label15)
        Me.GameStatsGroup2.Controls.Add(Me.Label16)
        Me.GameStatsGroup2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameStatsGroup2.Location = New System.Drawing.Point(6, 71)
        Me.GameStatsGroup2.Name = "GameStatsGroup2"
        Me.GameStatsGroup2.Size = New System.Drawing.Size(278, 211)
        Me.GameStatsGroup2.TabIndex = 2
        Me.GameStatsGroup2.TabStop = False
        Me.GameStatsGroup2.Text = "Game Stats"
        '
        'ResetStatsButton2
        '
        Me.ResetStatsButton2.Location = New System.Drawing.Point(154, 152)
        Me.ResetStatsButton2.Name = "ResetStatsButton2"
        Me.ResetStatsButton2.Size = New System.Drawing.Size(96, 36)
        Me.ResetStatsButton2.TabIndex = 8
        Me.ResetStatsButton2.Text = "Reset Stats"
        Me.ResetStatsButton2.UseVisualStyleBackColor = True
        '
        'ReturnLabel2
        '
        Me.ReturnLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ReturnLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReturnLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.ReturnLabel2.Location = New System.Drawing.Point(22, 147)
        Me.ReturnLabel2.Name = "ReturnLabel2"
        Me.ReturnLabel2.Size = New System.Drawing.Size(124, 21)
        Me.ReturnLabel2.TabIndex = 7
        Me.ReturnLabel2.Text = "Label5"
        Me.ReturnLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(19, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 17)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Return Percentage"
        '
        'TotalDealtLabel2
        '
        Me.TotalDealtLabel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalDealtLabel2.AutoSize = True
        Me.TotalDealtLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalDealtLabel2.Location = New System.Drawing.Point(145, 96)
        Me.TotalDealtLabel2.Name = "TotalDealtLabel2"
        Me.TotalDealtLabel2.Size = New System.Drawing.Size(88, 13)
        Me.TotalDealtLabel2.TabIndex = 5
        Me.TotalDealtLabel2.Text = "100,000,000,000"
        Me.TotalDealtLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalWonLabel2
        '
        Me.TotalWonLabel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalWonLabel2.AutoSize = True
        Me.TotalWonLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalWonLabel2.Location = New System.Drawing.Point(145, 72)
        Me.TotalWonLabel2.Name = "TotalWonLabel2"
        Me.TotalWonLabel2.Size = New System.Drawing.Size(88, 13)
        Me.TotalWonLabel2.TabIndex = 4
        Me.TotalWonLabel2.Text = "100,000,000,000"
        Me.TotalWonLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalBetLabel2
        '
        Me.TotalBetLabel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalBetLabel2.AutoSize = True
        Me.TotalBetLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalBetLabel2.Location = New System.Drawing.Point(145, 48)
        Me.TotalBetLabel2.Name = "TotalBetLabel2"
        Me.TotalBetLabel2.Size = New System.Drawing.Size(88, 13)
        Me.TotalBetLabel2.TabIndex = 3
        Me.TotalBetLabel2.Text = "100,000,000,000"
        Me.TotalBetLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(13, 94)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(133, 15)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Total Amount Dealt:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(19, 70)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(127, 15)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Total Amount Won:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(26, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 15)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Total Amount Bet:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.StatsFrame25T7s)
        Me.TabPage4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(637, 361)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Four Card Keno"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'StatsFrame25T7s
        '
        Me.StatsFrame25T7s.Controls.Add(Me.ProgManGroup3)
        Me.StatsFrame25T7s.Controls.Add(Me.GameStatsGroup3)
        Me.StatsFrame25T7s.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatsFrame25T7s.Location = New System.Drawing.Point(11, 10)
        Me.StatsFrame25T7s.Name = "StatsFrame25T7s"
        Me.StatsFrame25T7s.Size = New System.Drawing.Size(615, 340)
        Me.StatsFrame25T7s.TabIndex = 1
        Me.StatsFrame25T7s.TabStop = False
        Me.StatsFrame25T7s.Text = "Four Card Keno Stats"
        '
        'ProgManGroup3
        '
        Me.ProgManGroup3.BackColor = System.Drawing.Color.Transparent
        Me.ProgManGroup3.Controls.Add(Me.ResetProgressive3)
        Me.ProgManGroup3.Controls.Add(Me.UpdateProgressiveButton3)
        Me.ProgManGroup3.Controls.Add(Me.InputMinProg3)
        Me.ProgManGroup3.Controls.Add(Me.Label33)
        Me.ProgManGroup3.Controls.Add(Me.InputMaxProg3)
        Me.ProgManGroup3.Controls.Add(Me.Label35)
        Me.ProgManGroup3.Controls.Add(Me.ProgAmountLabel3)
        Me.ProgManGroup3.Controls.Add(Me.Label37)
        Me.ProgManGroup3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgManGroup3.Location = New System.Drawing.Point(319, 20)
        Me.ProgManGroup3.Name = "ProgManGroup3"
        Me.ProgManGroup3.Size = New System.Drawing.Size(290, 307)
        Me.ProgManGroup3.TabIndex = 4
        Me.ProgManGroup3.TabStop = False
        Me.ProgManGroup3.Text = "Progressive Management"
        Me.ProgManGroup3.Visible = False
        '
        'ResetProgressive3
        '
        Me.ResetProgressive3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetProgressive3.Location = New System.Drawing.Point(90, 97)
        Me.ResetProgressive3.Name = "ResetProgressive3"
        Me.ResetProgressive3.Size = New System.Drawing.Size(115, 26)
        Me.ResetProgressive3.TabIndex = 15
        Me.ResetProgressive3.Text = "Reset Progressive"
        Me.ResetProgressive3.UseVisualStyleBackColor = True
        '
        'UpdateProgressiveButton3
        '
        Me.UpdateProgressiveButton3.Location = New System.Drawing.Point(62, 249)
        Me.UpdateProgressiveButton3.Name = "UpdateProgressiveButton3"
        Me.UpdateProgressiveButton3.Size = New System.Drawing.Size(170, 36)
        Me.UpdateProgressiveButton3.TabIndex = 13
        Me.UpdateProgressiveButton3.Text = "Update Progressive"
        Me.UpdateProgressiveButton3.UseVisualStyleBackColor = True
        '
        'InputMinProg3
        '
        Me.InputMinProg3.Location = New System.Drawing.Point(64, 216)
        Me.InputMinProg3.Name = "InputMinProg3"
        Me.InputMinProg3.Size = New System.Drawing.Size(166, 23)
        Me.InputMinProg3.TabIndex = 12
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(53, 191)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(188, 15)
        Me.Label33.TabIndex = 11
        Me.Label33.Text = "Starting Progressive Amount"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InputMaxProg3
        '
        Me.InputMaxProg3.Location = New System.Drawing.Point(64, 158)
        Me.InputMaxProg3.Name = "InputMaxProg3"
        Me.InputMaxProg3.Size = New System.Drawing.Size(166, 23)
        Me.InputMaxProg3.TabIndex = 10
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(47, 133)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(201, 15)
        Me.Label35.TabIndex = 9
        Me.Label35.Text = "Maximum Progressive Amount"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProgAmountLabel3
        '
        Me.ProgAmountLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ProgAmountLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgAmountLabel3.ForeColor = System.Drawing.Color.Teal
        Me.ProgAmountLabel3.Location = New System.Drawing.Point(56, 66)
        Me.ProgAmountLabel3.Name = "ProgAmountLabel3"
        Me.ProgAmountLabel3.Size = New System.Drawing.Size(182, 21)
        Me.ProgAmountLabel3.TabIndex = 8
        Me.ProgAmountLabel3.Text = "Label5"
        Me.ProgAmountLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(55, 41)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(185, 15)
        Me.Label37.TabIndex = 1
        Me.Label37.Text = "Current Progressive Amount"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GameStatsGroup3
        '
        Me.GameStatsGroup3.Controls.Add(Me.ResetStatsButton3)
        Me.GameStatsGroup3.Controls.Add(Me.ReturnLabel3)
        Me.GameStatsGroup3.Controls.Add(Me.Label8)
        Me.GameStatsGroup3.Controls.Add(Me.TotalDealtLabel3)
        Me.GameStatsGroup3.Controls.Add(Me.TotalWonLabel3)
        Me.GameStatsGroup3.Controls.Add(Me.TotalBetLabel3)
        Me.GameStatsGroup3.Controls.Add(Me.Label18)
        Me.GameStatsGroup3.Controls.Add(Me.Label19)
        Me.GameStatsGroup3.Controls.Add(Me.Label20)
        Me.GameStatsGroup3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameStatsGroup3.Location = New System.Drawing.Point(6, 68)
        Me.GameStatsGroup3.Name = "GameStatsGroup3"
        Me.GameStatsGroup3.Size = New System.Drawing.Size(278, 211)
        Me.GameStatsGroup3.TabIndex = 3
        Me.GameStatsGroup3.TabStop = False
        Me.GameStatsGroup3.Text = "Game Stats"
        '
        'ResetStatsButton3
        '
        Me.ResetStatsButton3.Location = New System.Drawing.Point(154, 152)
        Me.ResetStatsButton3.Name = "ResetStatsButton3"
        Me.ResetStatsButton3.Size = New System.Drawing.Size(96, 36)
        Me.ResetStatsButton3.TabIndex = 8
        Me.ResetStatsButton3.Text = "Reset Stats"
        Me.ResetStatsButton3.UseVisualStyleBackColor = True
        '
        'ReturnLabel3
        '
        Me.ReturnLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ReturnLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReturnLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.ReturnLabel3.Location = New System.Drawing.Point(22, 147)
        Me.ReturnLabel3.Name = "ReturnLabel3"
        Me.ReturnLabel3.Size = New System.Drawing.Size(124, 21)
        Me.ReturnLabel3.TabIndex = 7
        Me.ReturnLabel3.Text = "Label5"
        Me.ReturnLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(19, 128)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 17)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Return Percentage"
        '
        'TotalDealtLabel3
        '
        Me.TotalDealtLabel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalDealtLabel3.AutoSize = True
        Me.TotalDealtLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalDealtLabel3.Location = New System.Drawing.Point(145, 96)
        Me.TotalDealtLabel3.Name = "TotalDealtLabel3"
        Me.TotalDealtLabel3.Size = New System.Drawing.Size(88, 13)
        Me.TotalDealtLabel3.TabIndex = 5
        Me.TotalDealtLabel3.Text = "100,000,000,000"
        Me.TotalDealtLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalWonLabel3
        '
        Me.TotalWonLabel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalWonLabel3.AutoSize = True
        Me.TotalWonLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalWonLabel3.Location = New System.Drawing.Point(145, 72)
        Me.TotalWonLabel3.Name = "TotalWonLabel3"
        Me.TotalWonLabel3.Size = New System.Drawing.Size(88, 13)
        Me.TotalWonLabel3.TabIndex = 4
        Me.TotalWonLabel3.Text = "100,000,000,000"
        Me.TotalWonLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalBetLabel3
        '
        Me.TotalBetLabel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalBetLabel3.AutoSize = True
        Me.TotalBetLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalBetLabel3.Location = New System.Drawing.Point(145, 48)
        Me.TotalBetLabel3.Name = "TotalBetLabel3"
        Me.TotalBetLabel3.Size = New System.Drawing.Size(88, 13)
        Me.TotalBetLabel3.TabIndex = 3
        Me.TotalBetLabel3.Text = "100,000,000,000"
        Me.TotalBetLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(13, 94)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(133, 15)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "Total Amount Dealt:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(19, 70)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(127, 15)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Total Amount Won:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(26, 46)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 15)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Total Amount Bet:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.StatsFrameDW)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(637, 361)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Deuces Wild"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'StatsFrameDW
        '
        Me.StatsFrameDW.Controls.Add(Me.ProgManGroup4)
        Me.StatsFrameDW.Controls.Add(Me.GameStatsGroup4)
        Me.StatsFrameDW.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatsFrameDW.Location = New System.Drawing.Point(11, 10)
        Me.StatsFrameDW.Name = "StatsFrameDW"
        Me.StatsFrameDW.Size = New System.Drawing.Size(615, 340)
        Me.StatsFrameDW.TabIndex = 1
        Me.StatsFrameDW.TabStop = False
        Me.StatsFrameDW.Text = "Deuces Wild Stats"
        '
        'ProgManGroup4
        '
        Me.ProgManGroup4.BackColor = System.Drawing.Color.Transparent
        Me.ProgManGroup4.Controls.Add(Me.ResetProgressive4)
        Me.ProgManGroup4.Controls.Add(Me.UpdateProgressiveButton4)
        Me.ProgManGroup4.Controls.Add(Me.InputMinProg4)
        Me.ProgManGroup4.Controls.Add(Me.Label36)
        Me.ProgManGroup4.Controls.Add(Me.InputMaxProg4)
        Me.ProgManGroup4.Controls.Add(Me.Label38)
        Me.ProgManGroup4.Controls.Add(Me.ProgAmountLabel4)
        Me.ProgManGroup4.Controls.Add(Me.Label40)
        Me.ProgManGroup4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgManGroup4.Location = New System.Drawing.Point(316, 19)
        Me.ProgManGroup4.Name = "ProgManGroup4"
        Me.ProgManGroup4.Size = New System.Drawing.Size(290, 307)
        Me.ProgManGroup4.TabIndex = 5
        Me.ProgManGroup4.TabStop = False
        Me.ProgManGroup4.Text = "Progressive Management"
        '
        'ResetProgressive4
        '
        Me.ResetProgressive4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetProgressive4.Location = New System.Drawing.Point(90, 97)
        Me.ResetProgressive4.Name = "ResetProgressive4"
        Me.ResetProgressive4.Size = New System.Drawing.Size(115, 26)
        Me.ResetProgressive4.TabIndex = 15
        Me.ResetProgressive4.Text = "Reset Progressive"
        Me.ResetProgressive4.UseVisualStyleBackColor = True
        '
        'UpdateProgressiveButton4
        '
        Me.UpdateProgressiveButton4.Location = New System.Drawing.Point(62, 249)
        Me.UpdateProgressiveButton4.Name = "UpdateProgressiveButton4"
        Me.UpdateProgressiveButton4.Size = New System.Drawing.Size(170, 36)
        Me.UpdateProgressiveButton4.TabIndex = 13
        Me.UpdateProgressiveButton4.Text = "Update Progressive"
        Me.UpdateProgressiveButton4.UseVisualStyleBackColor = True
        '
        'InputMinProg4
        '
        Me.InputMinProg4.Location = New System.Drawing.Point(64, 216)
        Me.InputMinProg4.Name = "InputMinProg4"
        Me.InputMinProg4.Size = New System.Drawing.Size(166, 23)
        Me.InputMinProg4.TabIndex = 12
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(53, 191)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(188, 15)
        Me.Label36.TabIndex = 11
        Me.Label36.Text = "Starting Progressive Amount"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InputMaxProg4
        '
        Me.InputMaxProg4.Location = New System.Drawing.Point(64, 158)
        Me.InputMaxProg4.Name = "InputMaxProg4"
        Me.InputMaxProg4.Size = New System.Drawing.Size(166, 23)
        Me.InputMaxProg4.TabIndex = 10
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(47, 133)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(201, 15)
        Me.Label38.TabIndex = 9
        Me.Label38.Text = "Maximum Progressive Amount"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProgAmountLabel4
        '
        Me.ProgAmountLabel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ProgAmountLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgAmountLabel4.ForeColor = System.Drawing.Color.Teal
        Me.ProgAmountLabel4.Location = New System.Drawing.Point(56, 66)
        Me.ProgAmountLabel4.Name = "ProgAmountLabel4"
        Me.ProgAmountLabel4.Size = New System.Drawing.Size(182, 21)
        Me.ProgAmountLabel4.TabIndex = 8
        Me.ProgAmountLabel4.Text = "Label5"
        Me.ProgAmountLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(55, 41)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(185, 15)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = "Current Progressive Amount"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GameStatsGroup4
        '
        Me.GameStatsGroup4.Controls.Add(Me.ResetStatsButton4)
        Me.GameStatsGroup4.Controls.Add(Me.ReturnLabel4)
        Me.GameStatsGroup4.Controls.Add(Me.Label9)
        Me.GameStatsGroup4.Controls.Add(Me.TotalDealtLabel4)
        Me.GameStatsGroup4.Controls.Add(Me.TotalWonLabel4)
        Me.GameStatsGroup4.Controls.Add(Me.TotalBetLabel4)
        Me.GameStatsGroup4.Controls.Add(Me.Label22)
        Me.GameStatsGroup4.Controls.Add(Me.Label23)
        Me.GameStatsGroup4.Controls.Add(Me.Label24)
        Me.GameStatsGroup4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameStatsGroup4.Location = New System.Drawing.Point(6, 71)
        Me.GameStatsGroup4.Name = "GameStatsGroup4"
        Me.GameStatsGroup4.Size = New System.Drawing.Size(278, 211)
        Me.GameStatsGroup4.TabIndex = 4
        Me.GameStatsGroup4.TabStop = False
        Me.GameStatsGroup4.Text = "Game Stats"
        '
        'ResetStatsButton4
        '
        Me.ResetStatsButton4.Location = New System.Drawing.Point(154, 152)
        Me.ResetStatsButton4.Name = "ResetStatsButton4"
        Me.ResetStatsButton4.Size = New System.Drawing.Size(96, 36)
        Me.ResetStatsButton4.TabIndex = 8
        Me.ResetStatsButton4.Text = "Reset Stats"
        Me.ResetStatsButton4.UseVisualStyleBackColor = True
        '
        'ReturnLabel4
        '
        Me.ReturnLabel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ReturnLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReturnLabel4.ForeColor = System.Drawing.Color.Maroon
        Me.ReturnLabel4.Location = New System.Drawing.Point(22, 147)
        Me.ReturnLabel4.Name = "ReturnLabel4"
        Me.ReturnLabel4.Size = New System.Drawing.Size(124, 21)
        Me.ReturnLabel4.TabIndex = 7
        Me.ReturnLabel4.Text = "Label5"
        Me.ReturnLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(19, 128)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 17)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Return Percentage"
        '
        'TotalDealtLabel4
        '
        Me.TotalDealtLabel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalDealtLabel4.AutoSize = True
        Me.TotalDealtLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalDealtLabel4.Location = New System.Drawing.Point(145, 96)
        Me.TotalDealtLabel4.Name = "TotalDealtLabel4"
        Me.TotalDealtLabel4.Size = New System.Drawing.Size(88, 13)
        Me.TotalDealtLabel4.TabIndex = 5
        Me.TotalDealtLabel4.Text = "100,000,000,000"
        Me.TotalDealtLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalWonLabel4
        '
        Me.TotalWonLabel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalWonLabel4.AutoSize = True
        Me.TotalWonLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalWonLabel4.Location = New System.Drawing.Point(145, 72)
        Me.TotalWonLabel4.Name = "TotalWonLabel4"
        Me.TotalWonLabel4.Size = New System.Drawing.Size(88, 13)
        Me.TotalWonLabel4.TabIndex = 4
        Me.TotalWonLabel4.Text = "100,000,000,000"
        Me.TotalWonLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalBetLabel4
        '
        Me.TotalBetLabel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalBetLabel4.AutoSize = True
        Me.TotalBetLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalBetLabel4.Location = New System.Drawing.Point(145, 48)
        Me.TotalBetLabel4.Name = "TotalBetLabel4"
        Me.TotalBetLabel4.Size = New System.Drawing.Size(88, 13)
        Me.TotalBetLabel4.TabIndex = 3
        Me.TotalBetLabel4.Text = "100,000,000,000"
        Me.TotalBetLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(13, 94)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(133, 15)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "Total Amount Dealt:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(19, 70)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(127, 15)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Total Amount Won:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(26, 46)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(120, 15)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Total Amount Bet:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.StatsFrameMHP)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(637, 361)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Multi-Hand Poker"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'StatsFrameMHP
        '
        Me.StatsFrameMHP.Controls.Add(Me.ProgManGroup5)
        Me.StatsFrameMHP.Controls.Add(Me.GameStatsGroup5)
        Me.StatsFrameMHP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatsFrameMHP.Location = New System.Drawing.Point(11, 10)
        Me.StatsFrameMHP.Name = "StatsFrameMHP"
        Me.StatsFrameMHP.Size = New System.Drawing.Size(615, 340)
        Me.StatsFrameMHP.TabIndex = 1
        Me.StatsFrameMHP.TabStop = False
        Me.StatsFrameMHP.Text = "Multi-Hand Poker Stats"
        '
        'ProgManGroup5
        '
        Me.ProgManGroup5.BackColor = System.Drawing.Color.Transparent
        Me.ProgManGroup5.Controls.Add(Me.ResetProgressive5)
        Me.ProgManGroup5.Controls.Add(Me.UpdateProgressiveButton5)
        Me.ProgManGroup5.Controls.Add(Me.InputMinProg5)
        Me.ProgManGroup5.Controls.Add(Me.Label39)
        Me.ProgManGroup5.Controls.Add(Me.InputMaxProg5)
        Me.ProgManGroup5.Controls.Add(Me.Label41)
        Me.ProgManGroup5.Controls.Add(Me.ProgAmountLabel5)
        Me.ProgManGroup5.Controls.Add(Me.Label43)
        Me.ProgManGroup5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgManGroup5.Location = New System.Drawing.Point(315, 18)
        Me.ProgManGroup5.Name = "ProgManGroup5"
        Me.ProgManGroup5.Size = New System.Drawing.Size(290, 307)
        Me.ProgManGroup5.TabIndex = 6
        Me.ProgManGroup5.TabStop = False
        Me.ProgManGroup5.Text = "Progressive Management"
        Me.ProgManGroup5.Visible = False
        '
        'ResetProgressive5
        '
        Me.ResetProgressive5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetProgressive5.Location = New System.Drawing.Point(89, 97)
        Me.ResetProgressive5.Name = "ResetProgressive5"
        Me.ResetProgressive5.Size = New System.Drawing.Size(115, 26)
        Me.ResetProgressive5.TabIndex = 15
        Me.ResetProgressive5.Text = "Reset Progressive"
        Me.ResetProgressive5.UseVisualStyleBackColor = True
        '
        'UpdateProgressiveButton5
        '
        Me.UpdateProgressiveButton5.Location = New System.Drawing.Point(61, 249)
        Me.UpdateProgressiveButton5.Name = "UpdateProgressiveButton5"
        Me.UpdateProgressiveButton5.Size = New System.Drawing.Size(170, 36)
        Me.UpdateProgressiveButton5.TabIndex = 13
        Me.UpdateProgressiveButton5.Text = "Update Progressive"
        Me.UpdateProgressiveButton5.UseVisualStyleBackColor = True
        '
        'InputMinProg5
        '
        Me.InputMinProg5.Location = New System.Drawing.Point(63, 216)
        Me.InputMinProg5.Name = "InputMinProg5"
        Me.InputMinProg5.Size = New System.Drawing.Size(166, 23)
        Me.InputMinProg5.TabIndex = 12
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(52, 191)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(188, 15)
        Me.Label39.TabIndex = 11
        Me.Label39.Text = "Starting Progressive Amount"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InputMaxProg5
        '
        Me.InputMaxProg5.Location = New System.Drawing.Point(63, 158)
        Me.InputMaxProg5.Name = "InputMaxProg5"
        Me.InputMaxProg5.Size = New System.Drawing.Size(166, 23)
        Me.InputMaxProg5.TabIndex = 10
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(46, 133)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(201, 15)
        Me.Label41.TabIndex = 9
        Me.Label41.Text = "Maximum Progressive Amount"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProgAmountLabel5
        '
        Me.ProgAmountLabel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ProgAmountLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgAmountLabel5.ForeColor = System.Drawing.Color.Teal
        Me.ProgAmountLabel5.Location = New System.Drawing.Point(55, 66)
        Me.ProgAmountLabel5.Name = "ProgAmountLabel5"
        Me.ProgAmountLabel5.Size = New System.Drawing.Size(182, 21)
        Me.ProgAmountLabel5.TabIndex = 8
        Me.ProgAmountLabel5.Text = "Label5"
        Me.ProgAmountLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(54, 41)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(185, 15)
        Me.Label43.TabIndex = 1
        Me.Label43.Text = "Current Progressive Amount"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GameStatsGroup5
        '
        Me.GameStatsGroup5.Controls.Add(Me.ResetStatsButton5)
        Me.GameStatsGroup5.Controls.Add(Me.ReturnLabel5)
        Me.GameStatsGroup5.Controls.Add(Me.Label13)
        Me.GameStatsGroup5.Controls.Add(Me.TotalDealtLabel5)
        Me.GameStatsGroup5.Controls.Add(Me.TotalWonLabel5)
        Me.GameStatsGroup5.Controls.Add(Me.TotalBetLabel5)
        Me.GameStatsGroup5.Controls.Add(Me.Label26)
        Me.GameStatsGroup5.Controls.Add(Me.Label27)
        Me.GameStatsGroup5.Controls.Add(Me.Label28)
        Me.GameStatsGroup5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameStatsGroup5.Location = New System.Drawing.Point(6, 71)
        Me.GameStatsGroup5.Name = "GameStatsGroup5"
        Me.GameStatsGroup5.Size = New System.Drawing.Size(278, 211)
        Me.GameStatsGroup5.TabIndex = 5
        Me.GameStatsGroup5.TabStop = False
        Me.GameStatsGroup5.Text = "Game Stats"
        '
        'ResetStatsButton5
        '
        Me.ResetStatsButton5.Location = New System.Drawing.Point(154, 152)
        Me.ResetStatsButton5.Name = "ResetStatsButton5"
        Me.ResetStatsButton5.Size = New System.Drawing.Size(96, 36)
        Me.ResetStatsButton5.TabIndex = 8
        Me.ResetStatsButton5.Text = "Reset Stats"
        Me.ResetStatsButton5.UseVisualStyleBackColor = True
        '
        'ReturnLabel5
        '
        Me.ReturnLabel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ReturnLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReturnLabel5.ForeColor = System.Drawing.Color.Maroon
        Me.ReturnLabel5.Location = New System.Drawing.Point(22, 147)
        Me.ReturnLabel5.Name = "ReturnLabel5"
        Me.ReturnLabel5.Size = New System.Drawing.Size(124, 21)
        Me.ReturnLabel5.TabIndex = 7
        Me.ReturnLabel5.Text = "Label5"
        Me.ReturnLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(19, 128)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(128, 17)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Return Percentage"
        '
        'TotalDealtLabel5
        '
        Me.TotalDealtLabel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalDealtLabel5.AutoSize = True
        Me.TotalDealtLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalDealtLabel5.Location = New System.Drawing.Point(145, 96)
        Me.TotalDealtLabel5.Name = "TotalDealtLabel5"
        Me.TotalDealtLabel5.Size = New System.Drawing.Size(88, 13)
        Me.TotalDealtLabel5.TabIndex = 5
        Me.TotalDealtLabel5.Text = "100,000,000,000"
        Me.TotalDealtLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalWonLabel5
        '
        Me.TotalWonLabel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalWonLabel5.AutoSize = True
        Me.TotalWonLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalWonLabel5.Location = New System.Drawing.Point(145, 72)
        Me.TotalWonLabel5.Name = "TotalWonLabel5"
        Me.TotalWonLabel5.Size = New System.Drawing.Size(88, 13)
        Me.TotalWonLabel5.TabIndex = 4
        Me.TotalWonLabel5.Text = "100,000,000,000"
        Me.TotalWonLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalBetLabel5
        '
        Me.TotalBetLabel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TotalBetLabel5.AutoSize = True
        Me.TotalBetLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalBetLabel5.Location = New System.Drawing.Point(145, 48)
        Me.TotalBetLabel5.Name = "TotalBetLabel5"
        Me.TotalBetLabel5.Size = New System.Drawing.Size(88, 13)
        Me.TotalBetLabel5.TabIndex = 3
        Me.TotalBetLabel5.Text = "100,000,000,000"
        Me.TotalBetLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(13, 94)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(133, 15)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "Total Amount Dealt:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(19, 70)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(127, 15)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "Total Amount Won:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(26, 46)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(120, 15)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "Total Amount Bet:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(29, 404)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(174, 20)
        Me.Label42.TabIndex = 1
        Me.Label42.Text = "Total Return All Games"
        '
        'TSReturnLabel
        '
        Me.TSReturnLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.TSReturnLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSReturnLabel.ForeColor = System.Drawing.Color.Maroon
        Me.TSReturnLabel.Location = New System.Drawing.Point(209, 398)
        Me.TSReturnLabel.Name = "TSReturnLabel"
        Me.TSReturnLabel.Size = New System.Drawing.Size(109, 36)
        Me.TSReturnLabel.TabIndex = 8
        Me.TSReturnLabel.Text = "Label5"
        Me.TSReturnLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(24, 440)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(77, 17)
        Me.Label44.TabIndex = 9
        Me.Label44.Text = "Total Won:"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(208, 440)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(75, 17)
        Me.Label45.TabIndex = 10
        Me.Label45.Text = "Total Lost:"
        '
        'SWon
        '
        Me.SWon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SWon.AutoSize = True
        Me.SWon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SWon.Location = New System.Drawing.Point(107, 442)
        Me.SWon.Name = "SWon"
        Me.SWon.Size = New System.Drawing.Size(88, 13)
        Me.SWon.TabIndex = 11
        Me.SWon.Text = "100,000,000,000"
        Me.SWon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SLost
        '
        Me.SLost.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SLost.AutoSize = True
        Me.SLost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SLost.Location = New System.Drawing.Point(289, 442)
        Me.SLost.Name = "SLost"
        Me.SLost.Size = New System.Drawing.Size(88, 13)
        Me.SLost.TabIndex = 12
        Me.SLost.Text = "100,000,000,000"
        Me.SLost.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ResetOverAllReturnButton
        '
        Me.ResetOverAllReturnButton.Location = New System.Drawing.Point(329, 397)
        Me.ResetOverAllReturnButton.Name = "ResetOverAllReturnButton"
        Me.ResetOverAllReturnButton.Size = New System.Drawing.Size(83, 37)
        Me.ResetOverAllReturnButton.TabIndex = 13
        Me.ResetOverAllReturnButton.Text = "Reset Overall Return"
        Me.ResetOverAllReturnButton.UseVisualStyleBackColor = True
        '
        'CloseStatsButton
        '
        Me.CloseStatsButton.Location = New System.Drawing.Point(579, 434)
        Me.CloseStatsButton.Name = "CloseStatsButton"
        Me.CloseStatsButton.Size = New System.Drawing.Size(78, 23)
        Me.CloseStatsButton.TabIndex = 14
        Me.CloseStatsButton.Text = "Close Stats"
        Me.CloseStatsButton.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PMulti_5)
        Me.GroupBox1.Controls.Add(Me.PMulti_4)
        Me.GroupBox1.Controls.Add(Me.PMulti_3)
        Me.GroupBox1.Controls.Add(Me.PMulti_2)
        Me.GroupBox1.Controls.Add(Me.PMulti_1)
        Me.GroupBox1.Location = New System.Drawing.Point(417, 403)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(156, 52)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Progressive Multiplier"
        '
        'PMulti_5
        '
        Me.PMulti_5.AutoSize = True
        Me.PMulti_5.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PMulti_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PMulti_5.Location = New System.Drawing.Point(128, 18)
        Me.PMulti_5.Name = "PMulti_5"
        Me.PMulti_5.Size = New System.Drawing.Size(17, 31)
        Me.PMulti_5.TabIndex = 4
        Me.PMulti_5.Text = "5"
        Me.PMulti_5.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.PMulti_5.UseVisualStyleBackColor = False
        '
        'PMulti_4
        '
        Me.PMulti_4.AutoSize = True
        Me.PMulti_4.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PMulti_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PMulti_4.Location = New System.Drawing.Point(99, 18)
        Me.PMulti_4.Name = "PMulti_4"
        Me.PMulti_4.Size = New System.Drawing.Size(17, 31)
        Me.PMulti_4.TabIndex = 3
        Me.PMulti_4.Text = "4"
        Me.PMulti_4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.PMulti_4.UseVisualStyleBackColor = False
        '
        'PMulti_3
        '
        Me.PMulti_3.AutoSize = True
        Me.PMulti_3.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PMulti_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PMulti_3.Location = New System.Drawing.Point(70, 18)
        Me.PMulti_3.Name = "PMulti_3"
        Me.PMulti_3.Size = New System.Drawing.Size(17, 31)
        Me.PMulti_3.TabIndex = 2
        Me.PMulti_3.Text = "3"
        Me.PMulti_3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.PMulti_3.UseVisualStyleBackColor = False
        '
        'PMulti_2
        '
        Me.PMulti_2.AutoSize = True
        Me.PMulti_2.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PMulti_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PMulti_2.Location = New System.Drawing.Point(41, 18)
        Me.PMulti_2.Name = "PMulti_2"
        Me.PMulti_2.Size = New System.Drawing.Size(17, 31)
        Me.PMulti_2.TabIndex = 1
        Me.PMulti_2.Text = "2"
        Me.PMulti_2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.PMulti_2.UseVisualStyleBackColor = False
        '
        'PMulti_1
        '
        Me.PMulti_1.AutoSize = True
        Me.PMulti_1.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PMulti_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PMulti_1.Location = New System.Drawing.Point(12, 18)
        Me.PMulti_1.Name = "PMulti_1"
        Me.PMulti_1.Size = New System.Drawing.Size(17, 31)
        Me.PMulti_1.TabIndex = 0
        Me.PMulti_1.Text = "1"
        Me.PMulti_1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.PMulti_1.UseVisualStyleBackColor = False
        '
        'Classic_frmStats
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(662, 468)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CloseStatsButton)
        Me.Controls.Add(Me.ResetOverAllReturnButton)
        Me.Controls.Add(Me.SLost)
        Me.Controls.Add(Me.SWon)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.TSReturnLabel)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Classic_frmStats"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Stats Management"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.StatsFrameCK.ResumeLayout(False)
        Me.ProgManGroup0.ResumeLayout(False)
        Me.ProgManGroup0.PerformLayout()
        Me.GameStatsGroup0.ResumeLayout(False)
        Me.GameStatsGroup0.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.StatsFramePK.ResumeLayout(False)
        Me.ProgManGroup1.ResumeLayout(False)
        Me.ProgManGroup1.PerformLayout()
        Me.GameStatsGroup1.ResumeLayout(False)
        Me.GameStatsGroup1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.StatsFrame1T7s.ResumeLayout(False)
        Me.ProgManGroup2.ResumeLayout(False)
        Me.ProgManGroup2.PerformLayout()
        Me.GameStatsGroup2.ResumeLayout(False)
        Me.GameStatsGroup2.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.StatsFrame25T7s.ResumeLayout(False)
        Me.ProgManGroup3.ResumeLayout(False)
        Me.ProgManGroup3.PerformLayout()
        Me.GameStatsGroup3.ResumeLayout(False)
        Me.GameStatsGroup3.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.StatsFrameDW.ResumeLayout(False)
        Me.ProgManGroup4.ResumeLayout(False)
        Me.ProgManGroup4.PerformLayout()
        Me.GameStatsGroup4.ResumeLayout(False)
        Me.GameStatsGroup4.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.StatsFrameMHP.ResumeLayout(False)
        Me.ProgManGroup5.ResumeLayout(False)
        Me.ProgManGroup5.PerformLayout()
        Me.GameStatsGroup5.ResumeLayout(False)
        Me.GameStatsGroup5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
