Partial Public Class ClassicKenoFrm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClassicKenoFrm))
        Me.SpotsMarkedLabel = New System.Windows.Forms.Label()
        Me.TitlePicTouch = New System.Windows.Forms.PictureBox()
        Me.TitlePicSuper = New System.Windows.Forms.PictureBox()
        Me.TouchToPlay = New System.Windows.Forms.PictureBox()
        Me.ProgressiveLabel = New System.Windows.Forms.Label()
        Me.CreditsLabel = New System.Windows.Forms.Label()
        Me.AmountBetLabel = New System.Windows.Forms.Label()
        Me.AmountWonLabel = New System.Windows.Forms.Label()
        Me.BallBox_1 = New System.Windows.Forms.PictureBox()
        Me.BallBox_2 = New System.Windows.Forms.PictureBox()
        Me.BallBox_4 = New System.Windows.Forms.PictureBox()
        Me.BallBox_3 = New System.Windows.Forms.PictureBox()
        Me.BallBox_8 = New System.Windows.Forms.PictureBox()
        Me.BallBox_7 = New System.Windows.Forms.PictureBox()
        Me.BallBox_6 = New System.Windows.Forms.PictureBox()
        Me.BallBox_5 = New System.Windows.Forms.PictureBox()
        Me.BallBox_12 = New System.Windows.Forms.PictureBox()
        Me.BallBox_11 = New System.Windows.Forms.PictureBox()
        Me.BallBox_10 = New System.Windows.Forms.PictureBox()
        Me.BallBox_9 = New System.Windows.Forms.PictureBox()
        Me.BallBox_16 = New System.Windows.Forms.PictureBox()
        Me.BallBox_15 = New System.Windows.Forms.PictureBox()
        Me.BallBox_14 = New System.Windows.Forms.PictureBox()
        Me.BallBox_13 = New System.Windows.Forms.PictureBox()
        Me.BallBox_20 = New System.Windows.Forms.PictureBox()
        Me.BallBox_19 = New System.Windows.Forms.PictureBox()
        Me.BallBox_18 = New System.Windows.Forms.PictureBox()
        Me.BallBox_17 = New System.Windows.Forms.PictureBox()
        Me.BetOneButton = New System.Windows.Forms.PictureBox()
        Me.CashOutButton = New System.Windows.Forms.PictureBox()
        Me.SpeedButton = New System.Windows.Forms.PictureBox()
        Me.QuickPickButton = New System.Windows.Forms.PictureBox()
        Me.BetMaxButton = New System.Windows.Forms.PictureBox()
        Me.StartButton = New System.Windows.Forms.PictureBox()
        Me.nhitspayLabel0 = New System.Windows.Forms.Label()
        Me.nhitslabel1 = New System.Windows.Forms.Label()
        Me.nhitslabel2 = New System.Windows.Forms.Label()
        Me.nhitslabel3 = New System.Windows.Forms.Label()
        Me.nhitslabel4 = New System.Windows.Forms.Label()
        Me.nhitslabel5 = New System.Windows.Forms.Label()
        Me.nhitslabel6 = New System.Windows.Forms.Label()
        Me.gonnapaylabel0 = New System.Windows.Forms.Label()
        Me.gonnapaylabel1 = New System.Windows.Forms.Label()
        Me.gonnapaylabel2 = New System.Windows.Forms.Label()
        Me.gonnapaylabel3 = New System.Windows.Forms.Label()
        Me.gonnapaylabel4 = New System.Windows.Forms.Label()
        Me.gonnapaylabel5 = New System.Windows.Forms.Label()
        Me.gonnapaylabel6 = New System.Windows.Forms.Label()
        Me.WinnerPic = New System.Windows.Forms.PictureBox()
        Me.WinnerLabel = New System.Windows.Forms.Label()
        Me.GameOverPic = New System.Windows.Forms.PictureBox()
        Me.SpotsHitLabel = New System.Windows.Forms.Label()
        Me.SuperBallPayout = New System.Windows.Forms.PictureBox()
        Me.Keno_Help_Button = New System.Windows.Forms.PictureBox()
        Me.MessageLabel = New System.Windows.Forms.Label()
        Me.LowerJackpotPic = New System.Windows.Forms.PictureBox()
        Me.PotTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.NumberBox0 = New System.Windows.Forms.PictureBox()
        Me.NumberBox1 = New System.Windows.Forms.PictureBox()
        Me.NumberBox2 = New System.Windows.Forms.PictureBox()
        Me.NumberBox3 = New System.Windows.Forms.PictureBox()
        Me.NumberBox4 = New System.Windows.Forms.PictureBox()
        Me.NumberBox5 = New System.Windows.Forms.PictureBox()
        Me.NumberBox6 = New System.Windows.Forms.PictureBox()
        Me.NumberBox7 = New System.Windows.Forms.PictureBox()
        Me.NumberBox8 = New System.Windows.Forms.PictureBox()
        Me.NumberBox9 = New System.Windows.Forms.PictureBox()
        Me.NumberBox19 = New System.Windows.Forms.PictureBox()
        Me.NumberBox18 = New System.Windows.Forms.PictureBox()
        Me.NumberBox17 = New System.Windows.Forms.PictureBox()
        Me.NumberBox16 = New System.Windows.Forms.PictureBox()
        Me.NumberBox15 = New System.Windows.Forms.PictureBox()
        Me.NumberBox14 = New System.Windows.Forms.PictureBox()
        Me.NumberBox13 = New System.Windows.Forms.PictureBox()
        Me.NumberBox12 = New System.Windows.Forms.PictureBox()
        Me.NumberBox11 = New System.Windows.Forms.PictureBox()
        Me.NumberBox10 = New System.Windows.Forms.PictureBox()
        Me.NumberBox39 = New System.Windows.Forms.PictureBox()
        Me.NumberBox38 = New System.Windows.Forms.PictureBox()
        Me.NumberBox37 = New System.Windows.Forms.PictureBox()
        Me.NumberBox36 = New System.Windows.Forms.PictureBox()
        Me.NumberBox35 = New System.Windows.Forms.PictureBox()
        Me.NumberBox34 = New System.Windows.Forms.PictureBox()
        Me.NumberBox33 = New System.Windows.Forms.PictureBox()
        Me.NumberBox32 = New System.Windows.Forms.PictureBox()
        Me.NumberBox31 = New System.Windows.Forms.PictureBox()
        Me.NumberBox30 = New System.Windows.Forms.PictureBox()
        Me.NumberBox29 = New System.Windows.Forms.PictureBox()
        Me.NumberBox28 = New System.Windows.Forms.PictureBox()
        Me.NumberBox27 = New System.Windows.Forms.PictureBox()
        Me.NumberBox26 = New System.Windows.Forms.PictureBox()
        Me.NumberBox25 = New System.Windows.Forms.PictureBox()
        Me.NumberBox24 = New System.Windows.Forms.PictureBox()
        Me.NumberBox23 = New System.Windows.Forms.PictureBox()
        Me.NumberBox22 = New System.Windows.Forms.PictureBox()
        Me.NumberBox21 = New System.Windows.Forms.PictureBox()
        Me.NumberBox20 = New System.Windows.Forms.PictureBox()
        Me.NumberBox79 = New System.Windows.Forms.PictureBox()
        Me.NumberBox78 = New System.Windows.Forms.PictureBox()
        Me.NumberBox77 = New System.Windows.Forms.PictureBox()
        Me.NumberBox76 = New System.Windows.Forms.PictureBox()
        Me.NumberBox75 = New System.Windows.Forms.PictureBox()
        Me.NumberBox74 = New System.Windows.Forms.PictureBox()
        Me.NumberBox73 = New System.Windows.Forms.PictureBox()
        Me.NumberBox72 = New System.Windows.Forms.PictureBox()
        Me.NumberBox71 = New System.Windows.Forms.PictureBox()
        Me.NumberBox70 = New System.Windows.Forms.PictureBox()
        Me.NumberBox69 = New System.Windows.Forms.PictureBox()
        Me.NumberBox68 = New System.Windows.Forms.PictureBox()
        Me.NumberBox67 = New System.Windows.Forms.PictureBox()
        Me.NumberBox66 = New System.Windows.Forms.PictureBox()
        Me.NumberBox65 = New System.Windows.Forms.PictureBox()
        Me.NumberBox64 = New System.Windows.Forms.PictureBox()
        Me.NumberBox63 = New System.Windows.Forms.PictureBox()
        Me.NumberBox62 = New System.Windows.Forms.PictureBox()
        Me.NumberBox61 = New System.Windows.Forms.PictureBox()
        Me.NumberBox60 = New System.Windows.Forms.PictureBox()
        Me.NumberBox59 = New System.Windows.Forms.PictureBox()
        Me.NumberBox58 = New System.Windows.Forms.PictureBox()
        Me.NumberBox57 = New System.Windows.Forms.PictureBox()
        Me.NumberBox56 = New System.Windows.Forms.PictureBox()
        Me.NumberBox55 = New System.Windows.Forms.PictureBox()
        Me.NumberBox54 = New System.Windows.Forms.PictureBox()
        Me.NumberBox53 = New System.Windows.Forms.PictureBox()
        Me.NumberBox52 = New System.Windows.Forms.PictureBox()
        Me.NumberBox51 = New System.Windows.Forms.PictureBox()
        Me.NumberBox50 = New System.Windows.Forms.PictureBox()
        Me.NumberBox49 = New System.Windows.Forms.PictureBox()
        Me.NumberBox48 = New System.Windows.Forms.PictureBox()
        Me.NumberBox47 = New System.Windows.Forms.PictureBox()
        Me.NumberBox46 = New System.Windows.Forms.PictureBox()
        Me.NumberBox45 = New System.Windows.Forms.PictureBox()
        Me.NumberBox44 = New System.Windows.Forms.PictureBox()
        Me.NumberBox43 = New System.Windows.Forms.PictureBox()
        Me.NumberBox42 = New System.Windows.Forms.PictureBox()
        Me.NumberBox41 = New System.Windows.Forms.PictureBox()
        Me.NumberBox40 = New System.Windows.Forms.PictureBox()
        CType(Me.TitlePicTouch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TitlePicSuper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TouchToPlay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BallBox_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BallBox_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BallBox_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BallBox_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BallBox_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BallBox_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BallBox_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BallBox_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BallBox_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BallBox_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BallBox_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BallBox_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BallBox_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BallBox_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BallBox_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BallBox_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BallBox_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BallBox_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BallBox_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BallBox_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetOneButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashOutButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpeedButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuickPickButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetMaxButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinnerPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GameOverPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuperBallPayout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Keno_Help_Button, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LowerJackpotPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SpotsMarkedLabel
        '
        Me.SpotsMarkedLabel.AutoSize = True
        Me.SpotsMarkedLabel.BackColor = System.Drawing.Color.Black
        Me.SpotsMarkedLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpotsMarkedLabel.ForeColor = System.Drawing.Color.White
        Me.SpotsMarkedLabel.Location = New System.Drawing.Point(416, 263)
        Me.SpotsMarkedLabel.Name = "SpotsMarkedLabel"
        Me.SpotsMarkedLabel.Size = New System.Drawing.Size(32, 24)
        Me.SpotsMarkedLabel.TabIndex = 0
        Me.SpotsMarkedLabel.Text = "10"
        Me.SpotsMarkedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TitlePicTouch
        '
        Me.TitlePicTouch.Image = My.Resources.classictitle
        Me.TitlePicTouch.Location = New System.Drawing.Point(161, 10)
        Me.TitlePicTouch.Name = "TitlePicTouch"
        Me.TitlePicTouch.Size = New System.Drawing.Size(458, 36)
        Me.TitlePicTouch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TitlePicTouch.TabIndex = 1
        Me.TitlePicTouch.TabStop = False
        Me.TitlePicTouch.Visible = False
        '
        'TitlePicSuper
        '
        Me.TitlePicSuper.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TitlePicSuper.Image = My.Resources.powerplaytitle_copy
        Me.TitlePicSuper.Location = New System.Drawing.Point(160, 3)
        Me.TitlePicSuper.Name = "TitlePicSuper"
        Me.TitlePicSuper.Size = New System.Drawing.Size(458, 36)
        Me.TitlePicSuper.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TitlePicSuper.TabIndex = 2
        Me.TitlePicSuper.TabStop = False
        Me.TitlePicSuper.Visible = False
        '
        'TouchToPlay
        '
        Me.TouchToPlay.Image = My.Resources.TOUCHTOPLAYCENTER_copy
        Me.TouchToPlay.Location = New System.Drawing.Point(165, 223)
        Me.TouchToPlay.Name = "TouchToPlay"
        Me.TouchToPlay.Size = New System.Drawing.Size(609, 27)
        Me.TouchToPlay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TouchToPlay.TabIndex = 3
        Me.TouchToPlay.TabStop = False
        '
        'ProgressiveLabel
        '
        Me.ProgressiveLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ProgressiveLabel.AutoSize = True
        Me.ProgressiveLabel.BackColor = System.Drawing.Color.Transparent
        Me.ProgressiveLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgressiveLabel.ForeColor = System.Drawing.Color.Maroon
        Me.ProgressiveLabel.Location = New System.Drawing.Point(624, 15)
        Me.ProgressiveLabel.Name = "ProgressiveLabel"
        Me.ProgressiveLabel.Size = New System.Drawing.Size(25, 24)
        Me.ProgressiveLabel.TabIndex = 4
        Me.ProgressiveLabel.Text = "66"
        Me.ProgressiveLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ProgressiveLabel.UseCompatibleTextRendering = True
        '
        'CreditsLabel
        '
        Me.CreditsLabel.AutoSize = True
        Me.CreditsLabel.BackColor = System.Drawing.Color.Transparent
        Me.CreditsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditsLabel.ForeColor = System.Drawing.Color.Maroon
        Me.CreditsLabel.Location = New System.Drawing.Point(675, 272)
        Me.CreditsLabel.Name = "CreditsLabel"
        Me.CreditsLabel.Size = New System.Drawing.Size(25, 24)
        Me.CreditsLabel.TabIndex = 5
        Me.CreditsLabel.Text = "66"
        Me.CreditsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CreditsLabel.UseCompatibleTextRendering = True
        '
        'AmountBetLabel
        '
        Me.AmountBetLabel.AutoSize = True
        Me.AmountBetLabel.BackColor = System.Drawing.Color.Black
        Me.AmountBetLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountBetLabel.ForeColor = System.Drawing.Color.White
        Me.AmountBetLabel.Location = New System.Drawing.Point(233, 263)
        Me.AmountBetLabel.Name = "AmountBetLabel"
        Me.AmountBetLabel.Size = New System.Drawing.Size(32, 24)
        Me.AmountBetLabel.TabIndex = 6
        Me.AmountBetLabel.Text = "10"
        Me.AmountBetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AmountWonLabel
        '
        Me.AmountWonLabel.AutoSize = True
        Me.AmountWonLabel.BackColor = System.Drawing.Color.Black
        Me.AmountWonLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountWonLabel.ForeColor = System.Drawing.Color.White
        Me.AmountWonLabel.Location = New System.Drawing.Point(671, 480)
        Me.AmountWonLabel.Name = "AmountWonLabel"
        Me.AmountWonLabel.Size = New System.Drawing.Size(29, 20)
        Me.AmountWonLabel.TabIndex = 7
        Me.AmountWonLabel.Text = "10"
        Me.AmountWonLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BallBox_1
        '
        Me.BallBox_1.BackColor = System.Drawing.Color.Transparent
        Me.BallBox_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BallBox_1.Location = New System.Drawing.Point(32, 319)
        Me.BallBox_1.Margin = New System.Windows.Forms.Padding(0)
        Me.BallBox_1.Name = "BallBox_1"
        Me.BallBox_1.Size = New System.Drawing.Size(47, 34)
        Me.BallBox_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BallBox_1.TabIndex = 9
        Me.BallBox_1.TabStop = False
        '
        'BallBox_2
        '
        Me.BallBox_2.BackColor = System.Drawing.Color.Transparent
        Me.BallBox_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BallBox_2.Location = New System.Drawing.Point(79, 319)
        Me.BallBox_2.Margin = New System.Windows.Forms.Padding(0)
        Me.BallBox_2.Name = "BallBox_2"
        Me.BallBox_2.Size = New System.Drawing.Size(47, 34)
        Me.BallBox_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BallBox_2.TabIndex = 10
        Me.BallBox_2.TabStop = False
        '
        'BallBox_4
        '
        Me.BallBox_4.BackColor = System.Drawing.Color.Transparent
        Me.BallBox_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BallBox_4.Location = New System.Drawing.Point(79, 285)
        Me.BallBox_4.Margin = New System.Windows.Forms.Padding(0)
        Me.BallBox_4.Name = "BallBox_4"
        Me.BallBox_4.Size = New System.Drawing.Size(47, 34)
        Me.BallBox_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BallBox_4.TabIndex = 12
        Me.BallBox_4.TabStop = False
        '
        'BallBox_3
        '
        Me.BallBox_3.BackColor = System.Drawing.Color.Transparent
        Me.BallBox_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BallBox_3.Location = New System.Drawing.Point(32, 285)
        Me.BallBox_3.Margin = New System.Windows.Forms.Padding(0)
        Me.BallBox_3.Name = "BallBox_3"
        Me.BallBox_3.Size = New System.Drawing.Size(47, 34)
        Me.BallBox_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BallBox_3.TabIndex = 11
        Me.BallBox_3.TabStop = False
        '
        'BallBox_8
        '
        Me.BallBox_8.BackColor = System.Drawing.Color.Transparent
        Me.BallBox_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BallBox_8.Location = New System.Drawing.Point(79, 217)
        Me.BallBox_8.Margin = New System.Windows.Forms.Padding(0)
        Me.BallBox_8.Name = "BallBox_8"
        Me.BallBox_8.Size = New System.Drawing.Size(47, 34)
        Me.BallBox_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BallBox_8.TabIndex = 16
        Me.BallBox_8.TabStop = False
        '
        'BallBox_7
        '
        Me.BallBox_7.BackColor = System.Drawing.Color.Transparent
        Me.BallBox_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BallBox_7.Location = New System.Drawing.Point(32, 217)
        Me.BallBox_7.Margin = New System.Windows.Forms.Padding(0)
        Me.BallBox_7.Name = "BallBox_7"
        Me.BallBox_7.Size = New System.Drawing.Size(47, 34)
        Me.BallBox_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BallBox_7.TabIndex = 15
        Me.BallBox_7.TabStop = False
        '
        'BallBox_6
        '
        Me.BallBox_6.BackColor = System.Drawing.Color.Transparent
        Me.BallBox_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BallBox_6.Location = New System.Drawing.Point(79, 251)
        Me.BallBox_6.Margin = New System.Windows.Forms.Padding(0)
        Me.BallBox_6.Name = "BallBox_6"
        Me.BallBox_6.Size = New System.Drawing.Size(47, 34)
        Me.BallBox_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BallBox_6.TabIndex = 14
        Me.BallBox_6.TabStop = False
        '
        'BallBox_5
        '
        Me.BallBox_5.BackColor = System.Drawing.Color.Transparent
        Me.BallBox_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BallBox_5.Location = New System.Drawing.Point(32, 251)
        Me.BallBox_5.Margin = New System.Windows.Forms.Padding(0)
        Me.BallBox_5.Name = "BallBox_5"
        Me.BallBox_5.Size = New System.Drawing.Size(47, 34)
        Me.BallBox_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BallBox_5.TabIndex = 13
        Me.BallBox_5.TabStop = False
        '
        'BallBox_12
        '
        Me.BallBox_12.BackColor = System.Drawing.Color.Transparent
        Me.BallBox_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BallBox_12.Location = New System.Drawing.Point(79, 149)
        Me.BallBox_12.Margin = New System.Windows.Forms.Padding(0)
        Me.BallBox_12.Name = "BallBox_12"
        Me.BallBox_12.Size = New System.Drawing.Size(47, 34)
        Me.BallBox_12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BallBox_12.TabIndex = 20
        Me.BallBox_12.TabStop = False
        '
        'BallBox_11
        '
        Me.BallBox_11.BackColor = System.Drawing.Color.Transparent
        Me.BallBox_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BallBox_11.Location = New System.Drawing.Point(32, 149)
        Me.BallBox_11.Margin = New System.Windows.Forms.Padding(0)
        Me.BallBox_11.Name = "BallBox_11"
        Me.BallBox_11.Size = New System.Drawing.Size(47, 34)
        Me.BallBox_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BallBox_11.TabIndex = 19
        Me.BallBox_11.TabStop = False
        '
        'BallBox_10
        '
        Me.BallBox_10.BackColor = System.Drawing.Color.Transparent
        Me.BallBox_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BallBox_10.Location = New System.Drawing.Point(79, 183)
        Me.BallBox_10.Margin = New System.Windows.Forms.Padding(0)
        Me.BallBox_10.Name = "BallBox_10"
        Me.BallBox_10.Size = New System.Drawing.Size(47, 34)
        Me.BallBox_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BallBox_10.TabIndex = 18
        Me.BallBox_10.TabStop = False
        '
        'BallBox_9
        '
        Me.BallBox_9.BackColor = System.Drawing.Color.Transparent
        Me.BallBox_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BallBox_9.Location = New System.Drawing.Point(32, 183)
        Me.BallBox_9.Margin = New System.Windows.Forms.Padding(0)
        Me.BallBox_9.Name = "BallBox_9"
        Me.BallBox_9.Size = New System.Drawing.Size(47, 34)
        Me.BallBox_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BallBox_9.TabIndex = 17
        Me.BallBox_9.TabStop = False
        '
        'BallBox_16
        '
        Me.BallBox_16.BackColor = System.Drawing.Color.Transparent
        Me.BallBox_16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BallBox_16.Location = New System.Drawing.Point(79, 81)
        Me.BallBox_16.Margin = New System.Windows.Forms.Padding(0)
        Me.BallBox_16.Name = "BallBox_16"
        Me.BallBox_16.Size = New System.Drawing.Size(47, 34)
        Me.BallBox_16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BallBox_16.TabIndex = 24
        Me.BallBox_16.TabStop = False
        '
        'BallBox_15
        '
        Me.BallBox_15.BackColor = System.Drawing.Color.Transparent
        Me.BallBox_15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BallBox_15.Location = New System.Drawing.Point(32, 81)
        Me.BallBox_15.Margin = New System.Windows.Forms.Padding(0)
        Me.BallBox_15.Name = "BallBox_15"
        Me.BallBox_15.Size = New System.Drawing.Size(47, 34)
        Me.BallBox_15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BallBox_15.TabIndex = 23
        Me.BallBox_15.TabStop = False
        '
        'BallBox_14
        '
        Me.BallBox_14.BackColor = System.Drawing.Color.Transparent
        Me.BallBox_14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BallBox_14.Location = New System.Drawing.Point(79, 115)
        Me.BallBox_14.Margin = New System.Windows.Forms.Padding(0)
        Me.BallBox_14.Name = "BallBox_14"
        Me.BallBox_14.Size = New System.Drawing.Size(47, 34)
        Me.BallBox_14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BallBox_14.TabIndex = 22
        Me.BallBox_14.TabStop = False
        '
        'BallBox_13
        '
        Me.BallBox_13.BackColor = System.Drawing.Color.Transparent
        Me.BallBox_13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BallBox_13.Location = New System.Drawing.Point(32, 115)
        Me.BallBox_13.Margin = New System.Windows.Forms.Padding(0)
        Me.BallBox_13.Name = "BallBox_13"
        Me.BallBox_13.Size = New System.Drawing.Size(47, 34)
        Me.BallBox_13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BallBox_13.TabIndex = 21
        Me.BallBox_13.TabStop = False
        '
        'BallBox_20
        '
        Me.BallBox_20.BackColor = System.Drawing.Color.Transparent
        Me.BallBox_20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BallBox_20.Location = New System.Drawing.Point(79, 15)
        Me.BallBox_20.Margin = New System.Windows.Forms.Padding(0)
        Me.BallBox_20.Name = "BallBox_20"
        Me.BallBox_20.Size = New System.Drawing.Size(47, 34)
        Me.BallBox_20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BallBox_20.TabIndex = 28
        Me.BallBox_20.TabStop = False
        '
        'BallBox_19
        '
        Me.BallBox_19.BackColor = System.Drawing.Color.Transparent
        Me.BallBox_19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BallBox_19.Location = New System.Drawing.Point(32, 15)
        Me.BallBox_19.Margin = New System.Windows.Forms.Padding(0)
        Me.BallBox_19.Name = "BallBox_19"
        Me.BallBox_19.Size = New System.Drawing.Size(47, 34)
        Me.BallBox_19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BallBox_19.TabIndex = 27
        Me.BallBox_19.TabStop = False
        '
        'BallBox_18
        '
        Me.BallBox_18.BackColor = System.Drawing.Color.Transparent
        Me.BallBox_18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BallBox_18.Location = New System.Drawing.Point(79, 49)
        Me.BallBox_18.Margin = New System.Windows.Forms.Padding(0)
        Me.BallBox_18.Name = "BallBox_18"
        Me.BallBox_18.Size = New System.Drawing.Size(47, 34)
        Me.BallBox_18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BallBox_18.TabIndex = 26
        Me.BallBox_18.TabStop = False
        '
        'BallBox_17
        '
        Me.BallBox_17.BackColor = System.Drawing.Color.Transparent
        Me.BallBox_17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BallBox_17.Location = New System.Drawing.Point(32, 49)
        Me.BallBox_17.Margin = New System.Windows.Forms.Padding(0)
        Me.BallBox_17.Name = "BallBox_17"
        Me.BallBox_17.Size = New System.Drawing.Size(47, 34)
        Me.BallBox_17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BallBox_17.TabIndex = 25
        Me.BallBox_17.TabStop = False
        '
        'BetOneButton
        '
        Me.BetOneButton.BackColor = System.Drawing.Color.Transparent
        Me.BetOneButton.Location = New System.Drawing.Point(474, 511)
        Me.BetOneButton.Name = "BetOneButton"
        Me.BetOneButton.Size = New System.Drawing.Size(93, 61)
        Me.BetOneButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BetOneButton.TabIndex = 29
        Me.BetOneButton.TabStop = False
        '
        'CashOutButton
        '
        Me.CashOutButton.BackColor = System.Drawing.Color.Transparent
        Me.CashOutButton.Location = New System.Drawing.Point(167, 508)
        Me.CashOutButton.Name = "CashOutButton"
        Me.CashOutButton.Size = New System.Drawing.Size(98, 63)
        Me.CashOutButton.TabIndex = 30
        Me.CashOutButton.TabStop = False
        '
        'SpeedButton
        '
        Me.SpeedButton.BackColor = System.Drawing.Color.Transparent
        Me.SpeedButton.Location = New System.Drawing.Point(265, 508)
        Me.SpeedButton.Name = "SpeedButton"
        Me.SpeedButton.Size = New System.Drawing.Size(98, 63)
        Me.SpeedButton.TabIndex = 31
        Me.SpeedButton.TabStop = False
        '
        'QuickPickButton
        '
        Me.QuickPickButton.BackColor = System.Drawing.Color.Transparent
        Me.QuickPickButton.Enabled = False
        Me.QuickPickButton.Location = New System.Drawing.Point(369, 508)
        Me.QuickPickButton.Name = "QuickPickButton"
        Me.QuickPickButton.Size = New System.Drawing.Size(98, 63)
        Me.QuickPickButton.TabIndex = 32
        Me.QuickPickButton.TabStop = False
        '
        'BetMaxButton
        '
        Me.BetMaxButton.BackColor = System.Drawing.Color.Transparent
        Me.BetMaxButton.Location = New System.Drawing.Point(572, 508)
        Me.BetMaxButton.Name = "BetMaxButton"
        Me.BetMaxButton.Size = New System.Drawing.Size(98, 63)
        Me.BetMaxButton.TabIndex = 33
        Me.BetMaxButton.TabStop = False
        '
        'StartButton
        '
        Me.StartButton.BackColor = System.Drawing.Color.Transparent
        Me.StartButton.Location = New System.Drawing.Point(673, 508)
        Me.StartButton.Name = "StartButton"
        Me.StartButton.Size = New System.Drawing.Size(98, 63)
        Me.StartButton.TabIndex = 34
        Me.StartButton.TabStop = False
        '
        'nhitspayLabel0
        '
        Me.nhitspayLabel0.AutoSize = True
        Me.nhitspayLabel0.BackColor = System.Drawing.Color.Transparent
        Me.nhitspayLabel0.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nhitspayLabel0.ForeColor = System.Drawing.Color.Maroon
        Me.nhitspayLabel0.Location = New System.Drawing.Point(14, 379)
        Me.nhitspayLabel0.Name = "nhitspayLabel0"
        Me.nhitspayLabel0.Size = New System.Drawing.Size(20, 23)
        Me.nhitspayLabel0.TabIndex = 35
        Me.nhitspayLabel0.Text = "6"
        Me.nhitspayLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nhitslabel1
        '
        Me.nhitslabel1.AutoSize = True
        Me.nhitslabel1.BackColor = System.Drawing.Color.Transparent
        Me.nhitslabel1.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nhitslabel1.ForeColor = System.Drawing.Color.Maroon
        Me.nhitslabel1.Location = New System.Drawing.Point(14, 406)
        Me.nhitslabel1.Name = "nhitslabel1"
        Me.nhitslabel1.Size = New System.Drawing.Size(20, 23)
        Me.nhitslabel1.TabIndex = 36
        Me.nhitslabel1.Text = "6"
        Me.nhitslabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nhitslabel2
        '
        Me.nhitslabel2.AutoSize = True
        Me.nhitslabel2.BackColor = System.Drawing.Color.Transparent
        Me.nhitslabel2.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nhitslabel2.ForeColor = System.Drawing.Color.Maroon
        Me.nhitslabel2.Location = New System.Drawing.Point(14, 433)
        Me.nhitslabel2.Name = "nhitslabel2"
        Me.nhitslabel2.Size = New System.Drawing.Size(20, 23)
        Me.nhitslabel2.TabIndex = 37
        Me.nhitslabel2.Text = "6"
        Me.nhitslabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nhitslabel3
        '
        Me.nhitslabel3.AutoSize = True
        Me.nhitslabel3.BackColor = System.Drawing.Color.Transparent
        Me.nhitslabel3.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nhitslabel3.ForeColor = System.Drawing.Color.Maroon
        Me.nhitslabel3.Location = New System.Drawing.Point(14, 460)
        Me.nhitslabel3.Name = "nhitslabel3"
        Me.nhitslabel3.Size = New System.Drawing.Size(20, 23)
        Me.nhitslabel3.TabIndex = 38
        Me.nhitslabel3.Text = "6"
        Me.nhitslabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nhitslabel4
        '
        Me.nhitslabel4.AutoSize = True
        Me.nhitslabel4.BackColor = System.Drawing.Color.Transparent
        Me.nhitslabel4.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nhitslabel4.ForeColor = System.Drawing.Color.Maroon
        Me.nhitslabel4.Location = New System.Drawing.Point(14, 487)
        Me.nhitslabel4.Name = "nhitslabel4"
        Me.nhitslabel4.Size = New System.Drawing.Size(20, 23)
        Me.nhitslabel4.TabIndex = 39
        Me.nhitslabel4.Text = "6"
        Me.nhitslabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nhitslabel5
        '
        Me.nhitslabel5.AutoSize = True
        Me.nhitslabel5.BackColor = System.Drawing.Color.Transparent
        Me.nhitslabel5.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nhitslabel5.ForeColor = System.Drawing.Color.Maroon
        Me.nhitslabel5.Location = New System.Drawing.Point(14, 511)
        Me.nhitslabel5.Name = "nhitslabel5"
        Me.nhitslabel5.Size = New System.Drawing.Size(20, 23)
        Me.nhitslabel5.TabIndex = 40
        Me.nhitslabel5.Text = "6"
        Me.nhitslabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nhitslabel6
        '
        Me.nhitslabel6.AutoSize = True
        Me.nhitslabel6.BackColor = System.Drawing.Color.Transparent
        Me.nhitslabel6.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nhitslabel6.ForeColor = System.Drawing.Color.Maroon
        Me.nhitslabel6.Location = New System.Drawing.Point(14, 538)
        Me.nhitslabel6.Name = "nhitslabel6"
        Me.nhitslabel6.Size = New System.Drawing.Size(20, 23)
        Me.nhitslabel6.TabIndex = 41
        Me.nhitslabel6.Text = "6"
        Me.nhitslabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gonnapaylabel0
        '
        Me.gonnapaylabel0.AutoSize = True
        Me.gonnapaylabel0.BackColor = System.Drawing.Color.Transparent
        Me.gonnapaylabel0.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gonnapaylabel0.ForeColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.gonnapaylabel0.Location = New System.Drawing.Point(55, 379)
        Me.gonnapaylabel0.Name = "gonnapaylabel0"
        Me.gonnapaylabel0.Size = New System.Drawing.Size(20, 23)
        Me.gonnapaylabel0.TabIndex = 42
        Me.gonnapaylabel0.Text = "6"
        Me.gonnapaylabel0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gonnapaylabel1
        '
        Me.gonnapaylabel1.AutoSize = True
        Me.gonnapaylabel1.BackColor = System.Drawing.Color.Transparent
        Me.gonnapaylabel1.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gonnapaylabel1.ForeColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.gonnapaylabel1.Location = New System.Drawing.Point(55, 406)
        Me.gonnapaylabel1.Name = "gonnapaylabel1"
        Me.gonnapaylabel1.Size = New System.Drawing.Size(20, 23)
        Me.gonnapaylabel1.TabIndex = 43
        Me.gonnapaylabel1.Text = "6"
        Me.gonnapaylabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gonnapaylabel2
        '
        Me.gonnapaylabel2.AutoSize = True
        Me.gonnapaylabel2.BackColor = System.Drawing.Color.Transparent
        Me.gonnapaylabel2.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gonnapaylabel2.ForeColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.gonnapaylabel2.Location = New System.Drawing.Point(55, 433)
        Me.gonnapaylabel2.Name = "gonnapaylabel2"
        Me.gonnapaylabel2.Size = New System.Drawing.Size(20, 23)
        Me.gonnapaylabel2.TabIndex = 44
        Me.gonnapaylabel2.Text = "6"
        Me.gonnapaylabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gonnapaylabel3
        '
        Me.gonnapaylabel3.AutoSize = True
        Me.gonnapaylabel3.BackColor = System.Drawing.Color.Transparent
        Me.gonnapaylabel3.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gonnapaylabel3.ForeColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.gonnapaylabel3.Location = New System.Drawing.Point(55, 460)
        Me.gonnapaylabel3.Name = "gonnapaylabel3"
        Me.gonnapaylabel3.Size = New System.Drawing.Size(20, 23)
        Me.gonnapaylabel3.TabIndex = 45
        Me.gonnapaylabel3.Text = "6"
        Me.gonnapaylabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gonnapaylabel4
        '
        Me.gonnapaylabel4.AutoSize = True
        Me.gonnapaylabel4.BackColor = System.Drawing.Color.Transparent
        Me.gonnapaylabel4.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gonnapaylabel4.ForeColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.gonnapaylabel4.Location = New System.Drawing.Point(55, 487)
        Me.gonnapaylabel4.Name = "gonnapaylabel4"
        Me.gonnapaylabel4.Size = New System.Drawing.Size(20, 23)
        Me.gonnapaylabel4.TabIndex = 46
        Me.gonnapaylabel4.Text = "6"
        Me.gonnapaylabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gonnapaylabel5
        '
        Me.gonnapaylabel5.AutoSize = True
        Me.gonnapaylabel5.BackColor = System.Drawing.Color.Transparent
        Me.gonnapaylabel5.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gonnapaylabel5.ForeColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.gonnapaylabel5.Location = New System.Drawing.Point(55, 511)
        Me.gonnapaylabel5.Name = "gonnapaylabel5"
        Me.gonnapaylabel5.Size = New System.Drawing.Size(20, 23)
        Me.gonnapaylabel5.TabIndex = 47
        Me.gonnapaylabel5.Text = "6"
        Me.gonnapaylabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gonnapaylabel6
        '
        Me.gonnapaylabel6.AutoSize = True
        Me.gonnapaylabel6.BackColor = System.Drawing.Color.Transparent
        Me.gonnapaylabel6.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gonnapaylabel6.ForeColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.gonnapaylabel6.Location = New System.Drawing.Point(55, 538)
        Me.gonnapaylabel6.Name = "gonnapaylabel6"
        Me.gonnapaylabel6.Size = New System.Drawing.Size(20, 23)
        Me.gonnapaylabel6.TabIndex = 48
        Me.gonnapaylabel6.Text = "6"
        Me.gonnapaylabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WinnerPic
        '
        Me.WinnerPic.Image = My.Resources.WINNERPAIDCENTER_copy
        Me.WinnerPic.Location = New System.Drawing.Point(165, 223)
        Me.WinnerPic.Name = "WinnerPic"
        Me.WinnerPic.Size = New System.Drawing.Size(609, 27)
        Me.WinnerPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.WinnerPic.TabIndex = 49
        Me.WinnerPic.TabStop = False
        Me.WinnerPic.Visible = False
        '
        'WinnerLabel
        '
        Me.WinnerLabel.AutoSize = True
        Me.WinnerLabel.BackColor = System.Drawing.Color.Black
        Me.WinnerLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinnerLabel.ForeColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.WinnerLabel.Location = New System.Drawing.Point(517, 227)
        Me.WinnerLabel.Name = "WinnerLabel"
        Me.WinnerLabel.Size = New System.Drawing.Size(44, 20)
        Me.WinnerLabel.TabIndex = 51
        Me.WinnerLabel.Text = "2.00"
        Me.WinnerLabel.Visible = False
        '
        'GameOverPic
        '
        Me.GameOverPic.Image = My.Resources.GAMEOVERCENTER_copy
        Me.GameOverPic.Location = New System.Drawing.Point(161, 233)
        Me.GameOverPic.Name = "GameOverPic"
        Me.GameOverPic.Size = New System.Drawing.Size(609, 27)
        Me.GameOverPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.GameOverPic.TabIndex = 52
        Me.GameOverPic.TabStop = False
        Me.GameOverPic.Visible = False
        '
        'SpotsHitLabel
        '
        Me.SpotsHitLabel.AutoSize = True
        Me.SpotsHitLabel.BackColor = System.Drawing.Color.Black
        Me.SpotsHitLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpotsHitLabel.ForeColor = System.Drawing.Color.White
        Me.SpotsHitLabel.Location = New System.Drawing.Point(568, 263)
        Me.SpotsHitLabel.Name = "SpotsHitLabel"
        Me.SpotsHitLabel.Size = New System.Drawing.Size(32, 24)
        Me.SpotsHitLabel.TabIndex = 53
        Me.SpotsHitLabel.Text = "10"
        Me.SpotsHitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SuperBallPayout
        '
        Me.SuperBallPayout.Image = My.Resources.POWERPLAYCENTER_copy
        Me.SuperBallPayout.Location = New System.Drawing.Point(179, 256)
        Me.SuperBallPayout.Name = "SuperBallPayout"
        Me.SuperBallPayout.Size = New System.Drawing.Size(609, 27)
        Me.SuperBallPayout.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SuperBallPayout.TabIndex = 54
        Me.SuperBallPayout.TabStop = False
        Me.SuperBallPayout.Visible = False
        '
        'Keno_Help_Button
        '
        Me.Keno_Help_Button.Image = My.Resources.Help_Button
        Me.Keno_Help_Button.Location = New System.Drawing.Point(15, 568)
        Me.Keno_Help_Button.Name = "Keno_Help_Button"
        Me.Keno_Help_Button.Size = New System.Drawing.Size(68, 27)
        Me.Keno_Help_Button.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Keno_Help_Button.TabIndex = 57
        Me.Keno_Help_Button.TabStop = False
        '
        'MessageLabel
        '
        Me.MessageLabel.AutoSize = True
        Me.MessageLabel.BackColor = System.Drawing.Color.Transparent
        Me.MessageLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel.ForeColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.MessageLabel.Location = New System.Drawing.Point(172, 483)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(0, 13)
        Me.MessageLabel.TabIndex = 58
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LowerJackpotPic
        '
        Me.LowerJackpotPic.Image = CType(resources.GetObject("LowerJackpotPic.Image"), System.Drawing.Image)
        Me.LowerJackpotPic.Location = New System.Drawing.Point(92, 579)
        Me.LowerJackpotPic.Name = "LowerJackpotPic"
        Me.LowerJackpotPic.Size = New System.Drawing.Size(605, 18)
        Me.LowerJackpotPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.LowerJackpotPic.TabIndex = 59
        Me.LowerJackpotPic.TabStop = False
        Me.LowerJackpotPic.Visible = False
        '
        'PotTimer
        '
        Me.PotTimer.Interval = 850
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.MinimizeButton
        Me.PictureBox1.Location = New System.Drawing.Point(702, 580)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(96, 18)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 299
        Me.PictureBox1.TabStop = False
        '
        'NumberBox0
        '
        Me.NumberBox0.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox0.Location = New System.Drawing.Point(165, 49)
        Me.NumberBox0.Name = "NumberBox0"
        Me.NumberBox0.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox0.TabIndex = 300
        Me.NumberBox0.TabStop = False
        '
        'NumberBox1
        '
        Me.NumberBox1.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox1.Location = New System.Drawing.Point(226, 49)
        Me.NumberBox1.Name = "NumberBox1"
        Me.NumberBox1.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox1.TabIndex = 301
        Me.NumberBox1.TabStop = False
        '
        'NumberBox2
        '
        Me.NumberBox2.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox2.Location = New System.Drawing.Point(288, 52)
        Me.NumberBox2.Name = "NumberBox2"
        Me.NumberBox2.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox2.TabIndex = 302
        Me.NumberBox2.TabStop = False
        '
        'NumberBox3
        '
        Me.NumberBox3.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox3.Location = New System.Drawing.Point(353, 49)
        Me.NumberBox3.Name = "NumberBox3"
        Me.NumberBox3.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox3.TabIndex = 303
        Me.NumberBox3.TabStop = False
        '
        'NumberBox4
        '
        Me.NumberBox4.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox4.Location = New System.Drawing.Point(417, 49)
        Me.NumberBox4.Name = "NumberBox4"
        Me.NumberBox4.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox4.TabIndex = 304
        Me.NumberBox4.TabStop = False
        '
        'NumberBox5
        '
        Me.NumberBox5.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox5.Location = New System.Drawing.Point(474, 49)
        Me.NumberBox5.Name = "NumberBox5"
        Me.NumberBox5.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox5.TabIndex = 305
        Me.NumberBox5.TabStop = False
        '
        'NumberBox6
        '
        Me.NumberBox6.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox6.Location = New System.Drawing.Point(530, 49)
        Me.NumberBox6.Name = "NumberBox6"
        Me.NumberBox6.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox6.TabIndex = 306
        Me.NumberBox6.TabStop = False
        '
        'NumberBox7
        '
        Me.NumberBox7.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox7.Location = New System.Drawing.Point(599, 49)
        Me.NumberBox7.Name = "NumberBox7"
        Me.NumberBox7.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox7.TabIndex = 307
        Me.NumberBox7.TabStop = False
        '
        'NumberBox8
        '
        Me.NumberBox8.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox8.Location = New System.Drawing.Point(655, 49)
        Me.NumberBox8.Name = "NumberBox8"
        Me.NumberBox8.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox8.TabIndex = 308
        Me.NumberBox8.TabStop = False
        '
        'NumberBox9
        '
        Me.NumberBox9.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox9.Location = New System.Drawing.Point(721, 52)
        Me.NumberBox9.Name = "NumberBox9"
        Me.NumberBox9.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox9.TabIndex = 309
        Me.NumberBox9.TabStop = False
        '
        'NumberBox19
        '
        Me.NumberBox19.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox19.Location = New System.Drawing.Point(721, 95)
        Me.NumberBox19.Name = "NumberBox19"
        Me.NumberBox19.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox19.TabIndex = 319
        Me.NumberBox19.TabStop = False
        '
        'NumberBox18
        '
        Me.NumberBox18.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox18.Location = New System.Drawing.Point(655, 92)
        Me.NumberBox18.Name = "NumberBox18"
        Me.NumberBox18.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox18.TabIndex = 318
        Me.NumberBox18.TabStop = False
        '
        'NumberBox17
        '
        Me.NumberBox17.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox17.Location = New System.Drawing.Point(599, 92)
        Me.NumberBox17.Name = "NumberBox17"
        Me.NumberBox17.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox17.TabIndex = 317
        Me.NumberBox17.TabStop = False
        '
        'NumberBox16
        '
        Me.NumberBox16.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox16.Location = New System.Drawing.Point(530, 92)
        Me.NumberBox16.Name = "NumberBox16"
        Me.NumberBox16.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox16.TabIndex = 316
        Me.NumberBox16.TabStop = False
        '
        'NumberBox15
        '
        Me.NumberBox15.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox15.Location = New System.Drawing.Point(474, 92)
        Me.NumberBox15.Name = "NumberBox15"
        Me.NumberBox15.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox15.TabIndex = 315
        Me.NumberBox15.TabStop = False
        '
        'NumberBox14
        '
        Me.NumberBox14.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox14.Location = New System.Drawing.Point(417, 92)
        Me.NumberBox14.Name = "NumberBox14"
        Me.NumberBox14.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox14.TabIndex = 314
        Me.NumberBox14.TabStop = False
        '
        'NumberBox13
        '
        Me.NumberBox13.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox13.Location = New System.Drawing.Point(353, 92)
        Me.NumberBox13.Name = "NumberBox13"
        Me.NumberBox13.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox13.TabIndex = 313
        Me.NumberBox13.TabStop = False
        '
        'NumberBox12
        '
        Me.NumberBox12.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox12.Location = New System.Drawing.Point(288, 95)
        Me.NumberBox12.Name = "NumberBox12"
        Me.NumberBox12.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox12.TabIndex = 312
        Me.NumberBox12.TabStop = False
        '
        'NumberBox11
        '
        Me.NumberBox11.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox11.Location = New System.Drawing.Point(221, 92)
        Me.NumberBox11.Name = "NumberBox11"
        Me.NumberBox11.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox11.TabIndex = 311
        Me.NumberBox11.TabStop = False
        '
        'NumberBox10
        '
        Me.NumberBox10.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox10.Location = New System.Drawing.Point(165, 92)
        Me.NumberBox10.Name = "NumberBox10"
        Me.NumberBox10.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox10.TabIndex = 310
        Me.NumberBox10.TabStop = False
        '
        'NumberBox39
        '
        Me.NumberBox39.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox39.Location = New System.Drawing.Point(724, 181)
        Me.NumberBox39.Name = "NumberBox39"
        Me.NumberBox39.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox39.TabIndex = 339
        Me.NumberBox39.TabStop = False
        '
        'NumberBox38
        '
        Me.NumberBox38.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox38.Location = New System.Drawing.Point(658, 178)
        Me.NumberBox38.Name = "NumberBox38"
        Me.NumberBox38.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox38.TabIndex = 338
        Me.NumberBox38.TabStop = False
        '
        'NumberBox37
        '
        Me.NumberBox37.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox37.Location = New System.Drawing.Point(602, 178)
        Me.NumberBox37.Name = "NumberBox37"
        Me.NumberBox37.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox37.TabIndex = 337
        Me.NumberBox37.TabStop = False
        '
        'NumberBox36
        '
        Me.NumberBox36.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox36.Location = New System.Drawing.Point(533, 178)
        Me.NumberBox36.Name = "NumberBox36"
        Me.NumberBox36.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox36.TabIndex = 336
        Me.NumberBox36.TabStop = False
        '
        'NumberBox35
        '
        Me.NumberBox35.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox35.Location = New System.Drawing.Point(477, 178)
        Me.NumberBox35.Name = "NumberBox35"
        Me.NumberBox35.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox35.TabIndex = 335
        Me.NumberBox35.TabStop = False
        '
        'NumberBox34
        '
        Me.NumberBox34.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox34.Location = New System.Drawing.Point(420, 178)
        Me.NumberBox34.Name = "NumberBox34"
        Me.NumberBox34.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox34.TabIndex = 334
        Me.NumberBox34.TabStop = False
        '
        'NumberBox33
        '
        Me.NumberBox33.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox33.Location = New System.Drawing.Point(356, 178)
        Me.NumberBox33.Name = "NumberBox33"
        Me.NumberBox33.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox33.TabIndex = 333
        Me.NumberBox33.TabStop = False
        '
        'NumberBox32
        '
        Me.NumberBox32.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox32.Location = New System.Drawing.Point(291, 181)
        Me.NumberBox32.Name = "NumberBox32"
        Me.NumberBox32.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox32.TabIndex = 332
        Me.NumberBox32.TabStop = False
        '
        'NumberBox31
        '
        Me.NumberBox31.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox31.Location = New System.Drawing.Point(224, 178)
        Me.NumberBox31.Name = "NumberBox31"
        Me.NumberBox31.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox31.TabIndex = 331
        Me.NumberBox31.TabStop = False
        '
        'NumberBox30
        '
        Me.NumberBox30.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox30.Location = New System.Drawing.Point(168, 178)
        Me.NumberBox30.Name = "NumberBox30"
        Me.NumberBox30.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox30.TabIndex = 330
        Me.NumberBox30.TabStop = False
        '
        'NumberBox29
        '
        Me.NumberBox29.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox29.Location = New System.Drawing.Point(724, 138)
        Me.NumberBox29.Name = "NumberBox29"
        Me.NumberBox29.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox29.TabIndex = 329
        Me.NumberBox29.TabStop = False
        '
        'NumberBox28
        '
        Me.NumberBox28.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox28.Location = New System.Drawing.Point(658, 135)
        Me.NumberBox28.Name = "NumberBox28"
        Me.NumberBox28.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox28.TabIndex = 328
        Me.NumberBox28.TabStop = False
        '
        'NumberBox27
        '
        Me.NumberBox27.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox27.Location = New System.Drawing.Point(602, 135)
        Me.NumberBox27.Name = "NumberBox27"
        Me.NumberBox27.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox27.TabIndex = 327
        Me.NumberBox27.TabStop = False
        '
        'NumberBox26
        '
        Me.NumberBox26.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox26.Location = New System.Drawing.Point(533, 135)
        Me.NumberBox26.Name = "NumberBox26"
        Me.NumberBox26.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox26.TabIndex = 326
        Me.NumberBox26.TabStop = False
        '
        'NumberBox25
        '
        Me.NumberBox25.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox25.Location = New System.Drawing.Point(477, 135)
        Me.NumberBox25.Name = "NumberBox25"
        Me.NumberBox25.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox25.TabIndex = 325
        Me.NumberBox25.TabStop = False
        '
        'NumberBox24
        '
        Me.NumberBox24.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox24.Location = New System.Drawing.Point(420, 135)
        Me.NumberBox24.Name = "NumberBox24"
        Me.NumberBox24.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox24.TabIndex = 324
        Me.NumberBox24.TabStop = False
        '
        'NumberBox23
        '
        Me.NumberBox23.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox23.Location = New System.Drawing.Point(356, 135)
        Me.NumberBox23.Name = "NumberBox23"
        Me.NumberBox23.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox23.TabIndex = 323
        Me.NumberBox23.TabStop = False
        '
        'NumberBox22
        '
        Me.NumberBox22.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox22.Location = New System.Drawing.Point(291, 138)
        Me.NumberBox22.Name = "NumberBox22"
        Me.NumberBox22.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox22.TabIndex = 322
        Me.NumberBox22.TabStop = False
        '
        'NumberBox21
        '
        Me.NumberBox21.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox21.Location = New System.Drawing.Point(224, 135)
        Me.NumberBox21.Name = "NumberBox21"
        Me.NumberBox21.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox21.TabIndex = 321
        Me.NumberBox21.TabStop = False
        '
        'NumberBox20
        '
        Me.NumberBox20.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox20.Location = New System.Drawing.Point(168, 135)
        Me.NumberBox20.Name = "NumberBox20"
        Me.NumberBox20.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox20.TabIndex = 320
        Me.NumberBox20.TabStop = False
        '
        'NumberBox79
        '
        Me.NumberBox79.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox79.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox79.Location = New System.Drawing.Point(724, 436)
        Me.NumberBox79.Name = "NumberBox79"
        Me.NumberBox79.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox79.TabIndex = 379
        Me.NumberBox79.TabStop = False
        '
        'NumberBox78
        '
        Me.NumberBox78.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox78.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox78.Location = New System.Drawing.Point(658, 433)
        Me.NumberBox78.Name = "NumberBox78"
        Me.NumberBox78.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox78.TabIndex = 378
        Me.NumberBox78.TabStop = False
        '
        'NumberBox77
        '
        Me.NumberBox77.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox77.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox77.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox77.Location = New System.Drawing.Point(602, 433)
        Me.NumberBox77.Name = "NumberBox77"
        Me.NumberBox77.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox77.TabIndex = 377
        Me.NumberBox77.TabStop = False
        '
        'NumberBox76
        '
        Me.NumberBox76.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox76.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox76.Location = New System.Drawing.Point(533, 433)
        Me.NumberBox76.Name = "NumberBox76"
        Me.NumberBox76.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox76.TabIndex = 376
        Me.NumberBox76.TabStop = False
        '
        'NumberBox75
        '
        Me.NumberBox75.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox75.Location = New System.Drawing.Point(477, 433)
        Me.NumberBox75.Name = "NumberBox75"
        Me.NumberBox75.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox75.TabIndex = 375
        Me.NumberBox75.TabStop = False
        '
        'NumberBox74
        '
        Me.NumberBox74.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox74.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox74.Location = New System.Drawing.Point(420, 433)
        Me.NumberBox74.Name = "NumberBox74"
        Me.NumberBox74.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox74.TabIndex = 374
        Me.NumberBox74.TabStop = False
        '
        'NumberBox73
        '
        Me.NumberBox73.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox73.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox73.Location = New System.Drawing.Point(356, 433)
        Me.NumberBox73.Name = "NumberBox73"
        Me.NumberBox73.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox73.TabIndex = 373
        Me.NumberBox73.TabStop = False
        '
        'NumberBox72
        '
        Me.NumberBox72.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox72.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox72.Location = New System.Drawing.Point(291, 436)
        Me.NumberBox72.Name = "NumberBox72"
        Me.NumberBox72.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox72.TabIndex = 372
        Me.NumberBox72.TabStop = False
        '
        'NumberBox71
        '
        Me.NumberBox71.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox71.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox71.Location = New System.Drawing.Point(224, 433)
        Me.NumberBox71.Name = "NumberBox71"
        Me.NumberBox71.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox71.TabIndex = 371
        Me.NumberBox71.TabStop = False
        '
        'NumberBox70
        '
        Me.NumberBox70.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox70.Location = New System.Drawing.Point(168, 433)
        Me.NumberBox70.Name = "NumberBox70"
        Me.NumberBox70.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox70.TabIndex = 370
        Me.NumberBox70.TabStop = False
        '
        'NumberBox69
        '
        Me.NumberBox69.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox69.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox69.Location = New System.Drawing.Point(724, 393)
        Me.NumberBox69.Name = "NumberBox69"
        Me.NumberBox69.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox69.TabIndex = 369
        Me.NumberBox69.TabStop = False
        '
        'NumberBox68
        '
        Me.NumberBox68.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox68.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox68.Location = New System.Drawing.Point(658, 390)
        Me.NumberBox68.Name = "NumberBox68"
        Me.NumberBox68.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox68.TabIndex = 368
        Me.NumberBox68.TabStop = False
        '
        'NumberBox67
        '
        Me.NumberBox67.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox67.Location = New System.Drawing.Point(602, 390)
        Me.NumberBox67.Name = "NumberBox67"
        Me.NumberBox67.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox67.TabIndex = 367
        Me.NumberBox67.TabStop = False
        '
        'NumberBox66
        '
        Me.NumberBox66.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox66.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox66.Location = New System.Drawing.Point(533, 390)
        Me.NumberBox66.Name = "NumberBox66"
        Me.NumberBox66.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox66.TabIndex = 366
        Me.NumberBox66.TabStop = False
        '
        'NumberBox65
        '
        Me.NumberBox65.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox65.Location = New System.Drawing.Point(477, 390)
        Me.NumberBox65.Name = "NumberBox65"
        Me.NumberBox65.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox65.TabIndex = 365
        Me.NumberBox65.TabStop = False
        '
        'NumberBox64
        '
        Me.NumberBox64.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox64.Location = New System.Drawing.Point(420, 390)
        Me.NumberBox64.Name = "NumberBox64"
        Me.NumberBox64.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox64.TabIndex = 364
        Me.NumberBox64.TabStop = False
        '
        'NumberBox63
        '
        Me.NumberBox63.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox63.Location = New System.Drawing.Point(356, 390)
        Me.NumberBox63.Name = "NumberBox63"
        Me.NumberBox63.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox63.TabIndex = 363
        Me.NumberBox63.TabStop = False
        '
        'NumberBox62
        '
        Me.NumberBox62.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox62.Location = New System.Drawing.Point(291, 393)
        Me.NumberBox62.Name = "NumberBox62"
        Me.NumberBox62.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox62.TabIndex = 362
        Me.NumberBox62.TabStop = False
        '
        'NumberBox61
        '
        Me.NumberBox61.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox61.Location = New System.Drawing.Point(224, 390)
        Me.NumberBox61.Name = "NumberBox61"
        Me.NumberBox61.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox61.TabIndex = 361
        Me.NumberBox61.TabStop = False
        '
        'NumberBox60
        '
        Me.NumberBox60.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox60.Location = New System.Drawing.Point(168, 390)
        Me.NumberBox60.Name = "NumberBox60"
        Me.NumberBox60.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox60.TabIndex = 360
        Me.NumberBox60.TabStop = False
        '
        'NumberBox59
        '
        Me.NumberBox59.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox59.Location = New System.Drawing.Point(721, 350)
        Me.NumberBox59.Name = "NumberBox59"
        Me.NumberBox59.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox59.TabIndex = 359
        Me.NumberBox59.TabStop = False
        '
        'NumberBox58
        '
        Me.NumberBox58.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox58.Location = New System.Drawing.Point(658, 347)
        Me.NumberBox58.Name = "NumberBox58"
        Me.NumberBox58.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox58.TabIndex = 358
        Me.NumberBox58.TabStop = False
        '
        'NumberBox57
        '
        Me.NumberBox57.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox57.Location = New System.Drawing.Point(599, 347)
        Me.NumberBox57.Name = "NumberBox57"
        Me.NumberBox57.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox57.TabIndex = 357
        Me.NumberBox57.TabStop = False
        '
        'NumberBox56
        '
        Me.NumberBox56.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox56.Location = New System.Drawing.Point(530, 347)
        Me.NumberBox56.Name = "NumberBox56"
        Me.NumberBox56.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox56.TabIndex = 356
        Me.NumberBox56.TabStop = False
        '
        'NumberBox55
        '
        Me.NumberBox55.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox55.Location = New System.Drawing.Point(474, 347)
        Me.NumberBox55.Name = "NumberBox55"
        Me.NumberBox55.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox55.TabIndex = 355
        Me.NumberBox55.TabStop = False
        '
        'NumberBox54
        '
        Me.NumberBox54.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox54.Location = New System.Drawing.Point(417, 347)
        Me.NumberBox54.Name = "NumberBox54"
        Me.NumberBox54.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox54.TabIndex = 354
        Me.NumberBox54.TabStop = False
        '
        'NumberBox53
        '
        Me.NumberBox53.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox53.Location = New System.Drawing.Point(353, 347)
        Me.NumberBox53.Name = "NumberBox53"
        Me.NumberBox53.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox53.TabIndex = 353
        Me.NumberBox53.TabStop = False
        '
        'NumberBox52
        '
        Me.NumberBox52.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox52.Location = New System.Drawing.Point(288, 350)
        Me.NumberBox52.Name = "NumberBox52"
        Me.NumberBox52.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox52.TabIndex = 352
        Me.NumberBox52.TabStop = False
        '
        'NumberBox51
        '
        Me.NumberBox51.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox51.Location = New System.Drawing.Point(232, 350)
        Me.NumberBox51.Name = "NumberBox51"
        Me.NumberBox51.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox51.TabIndex = 351
        Me.NumberBox51.TabStop = False
        '
        'NumberBox50
        '
        Me.NumberBox50.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox50.Location = New System.Drawing.Point(165, 350)
        Me.NumberBox50.Name = "NumberBox50"
        Me.NumberBox50.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox50.TabIndex = 350
        Me.NumberBox50.TabStop = False
        '
        'NumberBox49
        '
        Me.NumberBox49.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox49.Location = New System.Drawing.Point(721, 307)
        Me.NumberBox49.Name = "NumberBox49"
        Me.NumberBox49.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox49.TabIndex = 349
        Me.NumberBox49.TabStop = False
        '
        'NumberBox48
        '
        Me.NumberBox48.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox48.Location = New System.Drawing.Point(655, 304)
        Me.NumberBox48.Name = "NumberBox48"
        Me.NumberBox48.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox48.TabIndex = 348
        Me.NumberBox48.TabStop = False
        '
        'NumberBox47
        '
        Me.NumberBox47.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox47.Location = New System.Drawing.Point(599, 304)
        Me.NumberBox47.Name = "NumberBox47"
        Me.NumberBox47.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox47.TabIndex = 347
        Me.NumberBox47.TabStop = False
        '
        'NumberBox46
        '
        Me.NumberBox46.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox46.Location = New System.Drawing.Point(530, 304)
        Me.NumberBox46.Name = "NumberBox46"
        Me.NumberBox46.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox46.TabIndex = 346
        Me.NumberBox46.TabStop = False
        '
        'NumberBox45
        '
        Me.NumberBox45.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox45.Location = New System.Drawing.Point(474, 304)
        Me.NumberBox45.Name = "NumberBox45"
        Me.NumberBox45.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox45.TabIndex = 345
        Me.NumberBox45.TabStop = False
        '
        'NumberBox44
        '
        Me.NumberBox44.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox44.Location = New System.Drawing.Point(417, 304)
        Me.NumberBox44.Name = "NumberBox44"
        Me.NumberBox44.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox44.TabIndex = 344
        Me.NumberBox44.TabStop = False
        '
        'NumberBox43
        '
        Me.NumberBox43.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox43.Location = New System.Drawing.Point(353, 304)
        Me.NumberBox43.Name = "NumberBox43"
        Me.NumberBox43.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox43.TabIndex = 343
        Me.NumberBox43.TabStop = False
        '
        'NumberBox42
        '
        Me.NumberBox42.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox42.Location = New System.Drawing.Point(288, 307)
        Me.NumberBox42.Name = "NumberBox42"
        Me.NumberBox42.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox42.TabIndex = 342
        Me.NumberBox42.TabStop = False
        '
        'NumberBox41
        '
        Me.NumberBox41.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox41.Location = New System.Drawing.Point(221, 304)
        Me.NumberBox41.Name = "NumberBox41"
        Me.NumberBox41.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox41.TabIndex = 341
        Me.NumberBox41.TabStop = False
        '
        'NumberBox40
        '
        Me.NumberBox40.BackColor = System.Drawing.Color.Transparent
        Me.NumberBox40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumberBox40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NumberBox40.Location = New System.Drawing.Point(165, 305)
        Me.NumberBox40.Name = "NumberBox40"
        Me.NumberBox40.Size = New System.Drawing.Size(50, 37)
        Me.NumberBox40.TabIndex = 340
        Me.NumberBox40.TabStop = False
        '
        'ClassicKenoFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.ClassicRev3_copy
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.NumberBox79)
        Me.Controls.Add(Me.NumberBox78)
        Me.Controls.Add(Me.NumberBox77)
        Me.Controls.Add(Me.NumberBox76)
        Me.Controls.Add(Me.NumberBox75)
        Me.Controls.Add(Me.NumberBox74)
        Me.Controls.Add(Me.NumberBox73)
        Me.Controls.Add(Me.NumberBox72)
        Me.Controls.Add(Me.NumberBox71)
        Me.Controls.Add(Me.NumberBox70)
        Me.Controls.Add(Me.NumberBox69)
        Me.Controls.Add(Me.NumberBox68)
        Me.Controls.Add(Me.NumberBox67)
        Me.Controls.Add(Me.NumberBox66)
        Me.Controls.Add(Me.NumberBox65)
        Me.Controls.Add(Me.NumberBox64)
        Me.Controls.Add(Me.NumberBox63)
        Me.Controls.Add(Me.NumberBox62)
        Me.Controls.Add(Me.NumberBox61)
        Me.Controls.Add(Me.NumberBox60)
        Me.Controls.Add(Me.NumberBox59)
        Me.Controls.Add(Me.NumberBox58)
        Me.Controls.Add(Me.NumberBox57)
        Me.Controls.Add(Me.NumberBox56)
        Me.Controls.Add(Me.NumberBox55)
        Me.Controls.Add(Me.NumberBox54)
        Me.Controls.Add(Me.NumberBox53)
        Me.Controls.Add(Me.NumberBox52)
        Me.Controls.Add(Me.NumberBox51)
        Me.Controls.Add(Me.NumberBox50)
        Me.Controls.Add(Me.NumberBox49)
        Me.Controls.Add(Me.NumberBox48)
        Me.Controls.Add(Me.NumberBox47)
        Me.Controls.Add(Me.NumberBox46)
        Me.Controls.Add(Me.NumberBox45)
        Me.Controls.Add(Me.NumberBox44)
        Me.Controls.Add(Me.NumberBox43)
        Me.Controls.Add(Me.NumberBox42)
        Me.Controls.Add(Me.NumberBox41)
        Me.Controls.Add(Me.NumberBox40)
        Me.Controls.Add(Me.NumberBox39)
        Me.Controls.Add(Me.NumberBox38)
        Me.Controls.Add(Me.NumberBox37)
        Me.Controls.Add(Me.NumberBox36)
        Me.Controls.Add(Me.NumberBox35)
        Me.Controls.Add(Me.NumberBox34)
        Me.Controls.Add(Me.NumberBox33)
        Me.Controls.Add(Me.NumberBox32)
        Me.Controls.Add(Me.NumberBox31)
        Me.Controls.Add(Me.NumberBox30)
        Me.Controls.Add(Me.NumberBox29)
        Me.Controls.Add(Me.NumberBox28)
        Me.Controls.Add(Me.NumberBox27)
        Me.Controls.Add(Me.NumberBox26)
        Me.Controls.Add(Me.NumberBox25)
        Me.Controls.Add(Me.NumberBox24)
        Me.Controls.Add(Me.NumberBox23)
        Me.Controls.Add(Me.NumberBox22)
        Me.Controls.Add(Me.NumberBox21)
        Me.Controls.Add(Me.NumberBox20)
        Me.Controls.Add(Me.NumberBox19)
        Me.Controls.Add(Me.NumberBox18)
        Me.Controls.Add(Me.NumberBox17)
        Me.Controls.Add(Me.NumberBox16)
        Me.Controls.Add(Me.NumberBox15)
        Me.Controls.Add(Me.NumberBox14)
        Me.Controls.Add(Me.NumberBox13)
        Me.Controls.Add(Me.NumberBox12)
        Me.Controls.Add(Me.NumberBox11)
        Me.Controls.Add(Me.NumberBox10)
        Me.Controls.Add(Me.NumberBox9)
        Me.Controls.Add(Me.NumberBox8)
        Me.Controls.Add(Me.NumberBox7)
        Me.Controls.Add(Me.NumberBox6)
        Me.Controls.Add(Me.NumberBox5)
        Me.Controls.Add(Me.NumberBox4)
        Me.Controls.Add(Me.NumberBox3)
        Me.Controls.Add(Me.NumberBox2)
        Me.Controls.Add(Me.NumberBox1)
        Me.Controls.Add(Me.NumberBox0)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LowerJackpotPic)
        Me.Controls.Add(Me.MessageLabel)
        Me.Controls.Add(Me.Keno_Help_Button)
        Me.Controls.Add(Me.WinnerLabel)
        Me.Controls.Add(Me.SuperBallPayout)
        Me.Controls.Add(Me.SpotsHitLabel)
        Me.Controls.Add(Me.GameOverPic)
        Me.Controls.Add(Me.WinnerPic)
        Me.Controls.Add(Me.gonnapaylabel6)
        Me.Controls.Add(Me.gonnapaylabel5)
        Me.Controls.Add(Me.gonnapaylabel4)
        Me.Controls.Add(Me.gonnapaylabel3)
        Me.Controls.Add(Me.gonnapaylabel2)
        Me.Controls.Add(Me.gonnapaylabel1)
        Me.Controls.Add(Me.gonnapaylabel0)
        Me.Controls.Add(Me.nhitslabel6)
        Me.Controls.Add(Me.nhitslabel5)
        Me.Controls.Add(Me.nhitslabel4)
        Me.Controls.Add(Me.nhitslabel3)
        Me.Controls.Add(Me.nhitslabel2)
        Me.Controls.Add(Me.nhitslabel1)
        Me.Controls.Add(Me.nhitspayLabel0)
        Me.Controls.Add(Me.StartButton)
        Me.Controls.Add(Me.BetMaxButton)
        Me.Controls.Add(Me.QuickPickButton)
        Me.Controls.Add(Me.SpeedButton)
        Me.Controls.Add(Me.CashOutButton)
        Me.Controls.Add(Me.BetOneButton)
        Me.Controls.Add(Me.BallBox_20)
        Me.Controls.Add(Me.BallBox_19)
        Me.Controls.Add(Me.BallBox_18)
        Me.Controls.Add(Me.BallBox_17)
        Me.Controls.Add(Me.BallBox_16)
        Me.Controls.Add(Me.BallBox_15)
        Me.Controls.Add(Me.BallBox_14)
        Me.Controls.Add(Me.BallBox_13)
        Me.Controls.Add(Me.BallBox_12)
        Me.Controls.Add(Me.BallBox_11)
        Me.Controls.Add(Me.BallBox_10)
        Me.Controls.Add(Me.BallBox_9)
        Me.Controls.Add(Me.BallBox_8)
        Me.Controls.Add(Me.BallBox_7)
        Me.Controls.Add(Me.BallBox_6)
        Me.Controls.Add(Me.BallBox_5)
        Me.Controls.Add(Me.BallBox_4)
        Me.Controls.Add(Me.BallBox_3)
        Me.Controls.Add(Me.BallBox_2)
        Me.Controls.Add(Me.BallBox_1)
        Me.Controls.Add(Me.AmountWonLabel)
        Me.Controls.Add(Me.AmountBetLabel)
        Me.Controls.Add(Me.CreditsLabel)
        Me.Controls.Add(Me.ProgressiveLabel)
        Me.Controls.Add(Me.TouchToPlay)
        Me.Controls.Add(Me.TitlePicSuper)
        Me.Controls.Add(Me.TitlePicTouch)
        Me.Controls.Add(Me.SpotsMarkedLabel)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "ClassicKenoFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Classic Keno"
        CType(Me.TitlePicTouch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TitlePicSuper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TouchToPlay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BallBox_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BallBox_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BallBox_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BallBox_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BallBox_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BallBox_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BallBox_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BallBox_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BallBox_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BallBox_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BallBox_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BallBox_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BallBox_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BallBox_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BallBox_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BallBox_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BallBox_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BallBox_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BallBox_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BallBox_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetOneButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashOutButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpeedButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuickPickButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetMaxButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinnerPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GameOverPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuperBallPayout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Keno_Help_Button, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LowerJackpotPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberBox40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents SpotsMarkedLabel As System.Windows.Forms.Label
    Friend WithEvents TitlePicTouch As System.Windows.Forms.PictureBox
    Friend WithEvents TitlePicSuper As System.Windows.Forms.PictureBox
    Friend WithEvents TouchToPlay As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressiveLabel As System.Windows.Forms.Label
    Friend WithEvents CreditsLabel As System.Windows.Forms.Label
    Friend WithEvents AmountBetLabel As System.Windows.Forms.Label
    Friend WithEvents AmountWonLabel As System.Windows.Forms.Label
    Friend WithEvents BallBox_1 As System.Windows.Forms.PictureBox
    Friend WithEvents BallBox_2 As System.Windows.Forms.PictureBox
    Friend WithEvents BallBox_4 As System.Windows.Forms.PictureBox
    Friend WithEvents BallBox_3 As System.Windows.Forms.PictureBox
    Friend WithEvents BallBox_8 As System.Windows.Forms.PictureBox
    Friend WithEvents BallBox_7 As System.Windows.Forms.PictureBox
    Friend WithEvents BallBox_6 As System.Windows.Forms.PictureBox
    Friend WithEvents BallBox_5 As System.Windows.Forms.PictureBox
    Friend WithEvents BallBox_12 As System.Windows.Forms.PictureBox
    Friend WithEvents BallBox_11 As System.Windows.Forms.PictureBox
    Friend WithEvents BallBox_10 As System.Windows.Forms.PictureBox
    Friend WithEvents BallBox_9 As System.Windows.Forms.PictureBox
    Friend WithEvents BallBox_16 As System.Windows.Forms.PictureBox
    Friend WithEvents BallBox_15 As System.Windows.Forms.PictureBox
    Friend WithEvents BallBox_14 As System.Windows.Forms.PictureBox
    Friend WithEvents BallBox_13 As System.Windows.Forms.PictureBox
    Friend WithEvents BallBox_20 As System.Windows.Forms.PictureBox
    Friend WithEvents BallBox_19 As System.Windows.Forms.PictureBox
    Friend WithEvents BallBox_18 As System.Windows.Forms.PictureBox
    Friend WithEvents BallBox_17 As System.Windows.Forms.PictureBox
    Friend WithEvents BetOneButton As System.Windows.Forms.PictureBox
    Friend WithEvents CashOutButton As System.Windows.Forms.PictureBox
    Friend WithEvents SpeedButton As System.Windows.Forms.PictureBox
    Friend WithEvents QuickPickButton As System.Windows.Forms.PictureBox
    Friend WithEvents BetMaxButton As System.Windows.Forms.PictureBox
    Friend WithEvents StartButton As System.Windows.Forms.PictureBox
    Friend WithEvents nhitspayLabel0 As System.Windows.Forms.Label
    Friend WithEvents nhitslabel1 As System.Windows.Forms.Label
    Friend WithEvents nhitslabel2 As System.Windows.Forms.Label
    Friend WithEvents nhitslabel3 As System.Windows.Forms.Label
    Friend WithEvents nhitslabel4 As System.Windows.Forms.Label
    Friend WithEvents nhitslabel5 As System.Windows.Forms.Label
    Friend WithEvents nhitslabel6 As System.Windows.Forms.Label
    Friend WithEvents gonnapaylabel0 As System.Windows.Forms.Label
    Friend WithEvents gonnapaylabel1 As System.Windows.Forms.Label
    Friend WithEvents gonnapaylabel2 As System.Windows.Forms.Label
    Friend WithEvents gonnapaylabel3 As System.Windows.Forms.Label
    Friend WithEvents gonnapaylabel4 As System.Windows.Forms.Label
    Friend WithEvents gonnapaylabel5 As System.Windows.Forms.Label
    Friend WithEvents gonnapaylabel6 As System.Windows.Forms.Label
    Friend WithEvents WinnerPic As System.Windows.Forms.PictureBox
    Friend WithEvents WinnerLabel As System.Windows.Forms.Label
    Friend WithEvents GameOverPic As System.Windows.Forms.PictureBox
    Friend WithEvents SpotsHitLabel As System.Windows.Forms.Label
    Friend WithEvents SuperBallPayout As System.Windows.Forms.PictureBox
    Friend WithEvents Keno_Help_Button As System.Windows.Forms.PictureBox
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents LowerJackpotPic As System.Windows.Forms.PictureBox
    Private WithEvents PotTimer As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox0 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox1 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox2 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox3 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox4 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox5 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox6 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox7 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox8 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox9 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox19 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox18 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox17 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox16 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox15 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox14 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox13 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox12 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox11 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox10 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox39 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox38 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox37 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox36 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox35 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox34 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox33 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox32 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox31 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox30 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox29 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox28 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox27 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox26 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox25 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox24 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox23 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox22 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox21 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox20 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox79 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox78 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox77 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox76 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox75 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox74 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox73 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox72 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox71 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox70 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox69 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox68 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox67 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox66 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox65 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox64 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox63 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox62 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox61 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox60 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox59 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox58 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox57 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox56 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox55 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox54 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox53 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox52 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox51 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox50 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox49 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox48 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox47 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox46 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox45 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox44 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox43 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox42 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox41 As System.Windows.Forms.PictureBox
    Private WithEvents NumberBox40 As System.Windows.Forms.PictureBox
End Class
