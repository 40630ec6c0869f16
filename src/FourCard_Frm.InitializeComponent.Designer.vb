Imports VB = Microsoft.VisualBasic
Imports System.Threading
Imports Microsoft.DirectX.AudioVideoPlayback
Partial Public Class FourCard_Frm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FourCard_Frm))
        Me.MainPicBox0 = New System.Windows.Forms.PictureBox
        Me.MainPicBox1 = New System.Windows.Forms.PictureBox
        Me.MainPicBox2 = New System.Windows.Forms.PictureBox
        Me.MainPicBox3 = New System.Windows.Forms.PictureBox
        Me.MainPicBox4 = New System.Windows.Forms.PictureBox
        Me.MainPicBox5 = New System.Windows.Forms.PictureBox
        Me.MainPicBox6 = New System.Windows.Forms.PictureBox
        Me.MainPicBox7 = New System.Windows.Forms.PictureBox
        Me.MainPicBox8 = New System.Windows.Forms.PictureBox
        Me.MainPicBox9 = New System.Windows.Forms.PictureBox
        Me.MainPicBox19 = New System.Windows.Forms.PictureBox
        Me.MainPicBox18 = New System.Windows.Forms.PictureBox
        Me.MainPicBox17 = New System.Windows.Forms.PictureBox
        Me.MainPicBox16 = New System.Windows.Forms.PictureBox
        Me.MainPicBox15 = New System.Windows.Forms.PictureBox
        Me.MainPicBox14 = New System.Windows.Forms.PictureBox
        Me.MainPicBox13 = New System.Windows.Forms.PictureBox
        Me.MainPicBox12 = New System.Windows.Forms.PictureBox
        Me.MainPicBox11 = New System.Windows.Forms.PictureBox
        Me.MainPicBox10 = New System.Windows.Forms.PictureBox
        Me.MainPicBox39 = New System.Windows.Forms.PictureBox
        Me.MainPicBox38 = New System.Windows.Forms.PictureBox
        Me.MainPicBox37 = New System.Windows.Forms.PictureBox
        Me.MainPicBox36 = New System.Windows.Forms.PictureBox
        Me.MainPicBox35 = New System.Windows.Forms.PictureBox
        Me.MainPicBox34 = New System.Windows.Forms.PictureBox
        Me.MainPicBox33 = New System.Windows.Forms.PictureBox
        Me.MainPicBox32 = New System.Windows.Forms.PictureBox
        Me.MainPicBox31 = New System.Windows.Forms.PictureBox
        Me.MainPicBox30 = New System.Windows.Forms.PictureBox
        Me.MainPicBox29 = New System.Windows.Forms.PictureBox
        Me.MainPicBox28 = New System.Windows.Forms.PictureBox
        Me.MainPicBox27 = New System.Windows.Forms.PictureBox
        Me.MainPicBox26 = New System.Windows.Forms.PictureBox
        Me.MainPicBox25 = New System.Windows.Forms.PictureBox
        Me.MainPicBox24 = New System.Windows.Forms.PictureBox
        Me.MainPicBox23 = New System.Windows.Forms.PictureBox
        Me.MainPicBox22 = New System.Windows.Forms.PictureBox
        Me.MainPicBox21 = New System.Windows.Forms.PictureBox
        Me.MainPicBox20 = New System.Windows.Forms.PictureBox
        Me.MainPicBox79 = New System.Windows.Forms.PictureBox
        Me.MainPicBox78 = New System.Windows.Forms.PictureBox
        Me.MainPicBox77 = New System.Windows.Forms.PictureBox
        Me.MainPicBox76 = New System.Windows.Forms.PictureBox
        Me.MainPicBox75 = New System.Windows.Forms.PictureBox
        Me.MainPicBox74 = New System.Windows.Forms.PictureBox
        Me.MainPicBox73 = New System.Windows.Forms.PictureBox
        Me.MainPicBox72 = New System.Windows.Forms.PictureBox
        Me.MainPicBox71 = New System.Windows.Forms.PictureBox
        Me.MainPicBox70 = New System.Windows.Forms.PictureBox
        Me.MainPicBox69 = New System.Windows.Forms.PictureBox
        Me.MainPicBox68 = New System.Windows.Forms.PictureBox
        Me.MainPicBox67 = New System.Windows.Forms.PictureBox
        Me.MainPicBox66 = New System.Windows.Forms.PictureBox
        Me.MainPicBox65 = New System.Windows.Forms.PictureBox
        Me.MainPicBox64 = New System.Windows.Forms.PictureBox
        Me.MainPicBox63 = New System.Windows.Forms.PictureBox
        Me.MainPicBox62 = New System.Windows.Forms.PictureBox
        Me.MainPicBox61 = New System.Windows.Forms.PictureBox
        Me.MainPicBox60 = New System.Windows.Forms.PictureBox
        Me.MainPicBox59 = New System.Windows.Forms.PictureBox
        Me.MainPicBox58 = New System.Windows.Forms.PictureBox
        Me.MainPicBox57 = New System.Windows.Forms.PictureBox
        Me.MainPicBox56 = New System.Windows.Forms.PictureBox
        Me.MainPicBox55 = New System.Windows.Forms.PictureBox
        Me.MainPicBox54 = New System.Windows.Forms.PictureBox
        Me.MainPicBox53 = New System.Windows.Forms.PictureBox
        Me.MainPicBox52 = New System.Windows.Forms.PictureBox
        Me.MainPicBox51 = New System.Windows.Forms.PictureBox
        Me.MainPicBox50 = New System.Windows.Forms.PictureBox
        Me.MainPicBox49 = New System.Windows.Forms.PictureBox
        Me.MainPicBox48 = New System.Windows.Forms.PictureBox
        Me.MainPicBox47 = New System.Windows.Forms.PictureBox
        Me.MainPicBox46 = New System.Windows.Forms.PictureBox
        Me.MainPicBox45 = New System.Windows.Forms.PictureBox
        Me.MainPicBox44 = New System.Windows.Forms.PictureBox
        Me.MainPicBox43 = New System.Windows.Forms.PictureBox
        Me.MainPicBox42 = New System.Windows.Forms.PictureBox
        Me.MainPicBox41 = New System.Windows.Forms.PictureBox
        Me.MainPicBox40 = New System.Windows.Forms.PictureBox
        Me.DrawnNumberImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.Start_Button = New System.Windows.Forms.PictureBox
        Me.BetMax_Button = New System.Windows.Forms.PictureBox
        Me.BetOne_Button = New System.Windows.Forms.PictureBox
        Me.MarkCards_Button = New System.Windows.Forms.PictureBox
        Me.CashOut_Button = New System.Windows.Forms.PictureBox
        Me.FCSeriesHeader = New System.Windows.Forms.PictureBox
        Me.FCHeaderThread = New System.ComponentModel.BackgroundWorker
        Me.Credits_Label = New System.Windows.Forms.Label
        Me.TotalWon_Label = New System.Windows.Forms.Label
        Me.AmountBet_Label = New System.Windows.Forms.Label
        Me.SpotsMarkedCards_Label0 = New System.Windows.Forms.Label
        Me.SpotsMarkedCards_Label1 = New System.Windows.Forms.Label
        Me.SpotsMarkedCards_Label2 = New System.Windows.Forms.Label
        Me.SpotsMarkedCards_Label3 = New System.Windows.Forms.Label
        Me.SpotsHitCards_Label0 = New System.Windows.Forms.Label
        Me.SpotsHitCards_Label1 = New System.Windows.Forms.Label
        Me.SpotsHitCards_Label2 = New System.Windows.Forms.Label
        Me.SpotsHitCards_Label3 = New System.Windows.Forms.Label
        Me.AmountBetCards_Label0 = New System.Windows.Forms.Label
        Me.AmountBetCards_Label1 = New System.Windows.Forms.Label
        Me.AmountBetCards_Label2 = New System.Windows.Forms.Label
        Me.AmountBetCards_Label3 = New System.Windows.Forms.Label
        Me.AmountWonCards_Label0 = New System.Windows.Forms.Label
        Me.AmountWonCards_Label1 = New System.Windows.Forms.Label
        Me.AmountWonCards_Label2 = New System.Windows.Forms.Label
        Me.AmountWonCards_Label3 = New System.Windows.Forms.Label
        Me.CenterStatus_Label = New System.Windows.Forms.Label
        Me.MarkingDisplayCaption = New System.Windows.Forms.Label
        Me.CardLight0 = New System.Windows.Forms.PictureBox
        Me.CardLight1 = New System.Windows.Forms.PictureBox
        Me.CardLight2 = New System.Windows.Forms.PictureBox
        Me.CardLight3 = New System.Windows.Forms.PictureBox
        Me.AutoPlay_Button = New System.Windows.Forms.PictureBox
        Me.JackPotTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CoverPanel0 = New System.Windows.Forms.PictureBox
        Me.CoverPanel2 = New System.Windows.Forms.PictureBox
        Me.CoverPanel3 = New System.Windows.Forms.PictureBox
        Me.CoverPanel1 = New System.Windows.Forms.PictureBox
        Me.MainReturnLabel = New System.Windows.Forms.Label
        Me.SpeedControl = New System.Windows.Forms.TrackBar
        Me.MarkEmOptionsImage0 = New System.Windows.Forms.PictureBox
        Me.MarkEmOptionsImage1 = New System.Windows.Forms.PictureBox
        Me.MarkEmOptionsImage2 = New System.Windows.Forms.PictureBox
        Me.MarkEmOptionsImage3 = New System.Windows.Forms.PictureBox
        Me.MarkEmOptionsImage4 = New System.Windows.Forms.PictureBox
        Me.JackPotPic = New System.Windows.Forms.PictureBox
        Me.AutoPlayFrame = New System.Windows.Forms.Panel
        Me.AutoPlayProgress = New System.Windows.Forms.ProgressBar
        Me.AutoStatsLabel = New System.Windows.Forms.Label
        Me.TopTenLabel = New System.Windows.Forms.Label
        Me.TotalCardsDealt_label = New System.Windows.Forms.Label
        Me.TotalCreditsBet_Label = New System.Windows.Forms.Label
        Me.TotalCreditsWon_Label = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.MainPicBox0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Start_Button, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetMax_Button, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetOne_Button, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarkCards_Button, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashOut_Button, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FCSeriesHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardLight0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardLight2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardLight3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoPlay_Button, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoverPanel0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoverPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoverPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoverPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpeedControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarkEmOptionsImage0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarkEmOptionsImage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarkEmOptionsImage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarkEmOptionsImage3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarkEmOptionsImage4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JackPotPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AutoPlayFrame.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainPicBox0
        '
        Me.MainPicBox0.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox0.Location = New System.Drawing.Point(313, 198)
        Me.MainPicBox0.Name = "MainPicBox0"
        Me.MainPicBox0.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox0.TabIndex = 0
        Me.MainPicBox0.TabStop = False
        '
        'MainPicBox1
        '
        Me.MainPicBox1.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox1.Location = New System.Drawing.Point(354, 198)
        Me.MainPicBox1.Name = "MainPicBox1"
        Me.MainPicBox1.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox1.TabIndex = 1
        Me.MainPicBox1.TabStop = False
        '
        'MainPicBox2
        '
        Me.MainPicBox2.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox2.Location = New System.Drawing.Point(394, 198)
        Me.MainPicBox2.Name = "MainPicBox2"
        Me.MainPicBox2.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox2.TabIndex = 2
        Me.MainPicBox2.TabStop = False
        '
        'MainPicBox3
        '
        Me.MainPicBox3.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox3.Location = New System.Drawing.Point(436, 198)
        Me.MainPicBox3.Name = "MainPicBox3"
        Me.MainPicBox3.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox3.TabIndex = 3
        Me.MainPicBox3.TabStop = False
        '
        'MainPicBox4
        '
        Me.MainPicBox4.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox4.Location = New System.Drawing.Point(475, 198)
        Me.MainPicBox4.Name = "MainPicBox4"
        Me.MainPicBox4.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox4.TabIndex = 4
        Me.MainPicBox4.TabStop = False
        '
        'MainPicBox5
        '
        Me.MainPicBox5.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox5.Location = New System.Drawing.Point(514, 198)
        Me.MainPicBox5.Name = "MainPicBox5"
        Me.MainPicBox5.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox5.TabIndex = 5
        Me.MainPicBox5.TabStop = False
        '
        'MainPicBox6
        '
        Me.MainPicBox6.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox6.Location = New System.Drawing.Point(555, 198)
        Me.MainPicBox6.Name = "MainPicBox6"
        Me.MainPicBox6.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox6.TabIndex = 6
        Me.MainPicBox6.TabStop = False
        '
        'MainPicBox7
        '
        Me.MainPicBox7.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox7.Location = New System.Drawing.Point(593, 198)
        Me.MainPicBox7.Name = "MainPicBox7"
        Me.MainPicBox7.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox7.TabIndex = 7
        Me.MainPicBox7.TabStop = False
        '
        'MainPicBox8
        '
        Me.MainPicBox8.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox8.Location = New System.Drawing.Point(634, 198)
        Me.MainPicBox8.Name = "MainPicBox8"
        Me.MainPicBox8.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox8.TabIndex = 8
        Me.MainPicBox8.TabStop = False
        '
        'MainPicBox9
        '
        Me.MainPicBox9.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox9.Location = New System.Drawing.Point(674, 198)
        Me.MainPicBox9.Name = "MainPicBox9"
        Me.MainPicBox9.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox9.TabIndex = 9
        Me.MainPicBox9.TabStop = False
        '
        'MainPicBox19
        '
        Me.MainPicBox19.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox19.Location = New System.Drawing.Point(674, 225)
        Me.MainPicBox19.Name = "MainPicBox19"
        Me.MainPicBox19.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox19.TabIndex = 19
        Me.MainPicBox19.TabStop = False
        '
        'MainPicBox18
        '
        Me.MainPicBox18.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox18.Location = New System.Drawing.Point(634, 225)
        Me.MainPicBox18.Name = "MainPicBox18"
        Me.MainPicBox18.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox18.TabIndex = 18
        Me.MainPicBox18.TabStop = False
        '
        'MainPicBox17
        '
        Me.MainPicBox17.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox17.Location = New System.Drawing.Point(593, 225)
        Me.MainPicBox17.Name = "MainPicBox17"
        Me.MainPicBox17.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox17.TabIndex = 17
        Me.MainPicBox17.TabStop = False
        '
        'MainPicBox16
        '
        Me.MainPicBox16.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox16.Location = New System.Drawing.Point(555, 225)
        Me.MainPicBox16.Name = "MainPicBox16"
        Me.MainPicBox16.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox16.TabIndex = 16
        Me.MainPicBox16.TabStop = False
        '
        'MainPicBox15
        '
        Me.MainPicBox15.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox15.Location = New System.Drawing.Point(514, 225)
        Me.MainPicBox15.Name = "MainPicBox15"
        Me.MainPicBox15.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox15.TabIndex = 15
        Me.MainPicBox15.TabStop = False
        '
        'MainPicBox14
        '
        Me.MainPicBox14.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox14.Location = New System.Drawing.Point(475, 225)
        Me.MainPicBox14.Name = "MainPicBox14"
        Me.MainPicBox14.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox14.TabIndex = 14
        Me.MainPicBox14.TabStop = False
        '
        'MainPicBox13
        '
        Me.MainPicBox13.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox13.Location = New System.Drawing.Point(436, 225)
        Me.MainPicBox13.Name = "MainPicBox13"
        Me.MainPicBox13.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox13.TabIndex = 13
        Me.MainPicBox13.TabStop = False
        '
        'MainPicBox12
        '
        Me.MainPicBox12.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox12.Location = New System.Drawing.Point(394, 225)
        Me.MainPicBox12.Name = "MainPicBox12"
        Me.MainPicBox12.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox12.TabIndex = 12
        Me.MainPicBox12.TabStop = False
        '
        'MainPicBox11
        '
        Me.MainPicBox11.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox11.Location = New System.Drawing.Point(354, 225)
        Me.MainPicBox11.Name = "MainPicBox11"
        Me.MainPicBox11.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox11.TabIndex = 11
        Me.MainPicBox11.TabStop = False
        '
        'MainPicBox10
        '
        Me.MainPicBox10.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox10.Location = New System.Drawing.Point(314, 225)
        Me.MainPicBox10.Name = "MainPicBox10"
        Me.MainPicBox10.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox10.TabIndex = 10
        Me.MainPicBox10.TabStop = False
        '
        'MainPicBox39
        '
        Me.MainPicBox39.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox39.Location = New System.Drawing.Point(674, 281)
        Me.MainPicBox39.Name = "MainPicBox39"
        Me.MainPicBox39.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox39.TabIndex = 39
        Me.MainPicBox39.TabStop = False
        '
        'MainPicBox38
        '
        Me.MainPicBox38.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox38.Location = New System.Drawing.Point(634, 281)
        Me.MainPicBox38.Name = "MainPicBox38"
        Me.MainPicBox38.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox38.TabIndex = 38
        Me.MainPicBox38.TabStop = False
        '
        'MainPicBox37
        '
        Me.MainPicBox37.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox37.Location = New System.Drawing.Point(593, 281)
        Me.MainPicBox37.Name = "MainPicBox37"
        Me.MainPicBox37.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox37.TabIndex = 37
        Me.MainPicBox37.TabStop = False
        '
        'MainPicBox36
        '
        Me.MainPicBox36.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox36.Location = New System.Drawing.Point(555, 281)
        Me.MainPicBox36.Name = "MainPicBox36"
        Me.MainPicBox36.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox36.TabIndex = 36
        Me.MainPicBox36.TabStop = False
        '
        'MainPicBox35
        '
        Me.MainPicBox35.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox35.Location = New System.Drawing.Point(514, 281)
        Me.MainPicBox35.Name = "MainPicBox35"
        Me.MainPicBox35.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox35.TabIndex = 35
        Me.MainPicBox35.TabStop = False
        '
        'MainPicBox34
        '
        Me.MainPicBox34.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox34.Location = New System.Drawing.Point(475, 281)
        Me.MainPicBox34.Name = "MainPicBox34"
        Me.MainPicBox34.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox34.TabIndex = 34
        Me.MainPicBox34.TabStop = False
        '
        'MainPicBox33
        '
        Me.MainPicBox33.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox33.Location = New System.Drawing.Point(436, 281)
        Me.MainPicBox33.Name = "MainPicBox33"
        Me.MainPicBox33.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox33.TabIndex = 33
        Me.MainPicBox33.TabStop = False
        '
        'MainPicBox32
        '
        Me.MainPicBox32.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox32.Location = New System.Drawing.Point(394, 281)
        Me.MainPicBox32.Name = "MainPicBox32"
        Me.MainPicBox32.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox32.TabIndex = 32
        Me.MainPicBox32.TabStop = False
        '
        'MainPicBox31
        '
        Me.MainPicBox31.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox31.Location = New System.Drawing.Point(354, 281)
        Me.MainPicBox31.Name = "MainPicBox31"
        Me.MainPicBox31.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox31.TabIndex = 31
        Me.MainPicBox31.TabStop = False
        '
        'MainPicBox30
        '
        Me.MainPicBox30.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox30.Location = New System.Drawing.Point(314, 281)
        Me.MainPicBox30.Name = "MainPicBox30"
        Me.MainPicBox30.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox30.TabIndex = 30
        Me.MainPicBox30.TabStop = False
        '
        'MainPicBox29
        '
        Me.MainPicBox29.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox29.Location = New System.Drawing.Point(674, 254)
        Me.MainPicBox29.Name = "MainPicBox29"
        Me.MainPicBox29.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox29.TabIndex = 29
        Me.MainPicBox29.TabStop = False
        '
        'MainPicBox28
        '
        Me.MainPicBox28.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox28.Location = New System.Drawing.Point(634, 254)
        Me.MainPicBox28.Name = "MainPicBox28"
        Me.MainPicBox28.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox28.TabIndex = 28
        Me.MainPicBox28.TabStop = False
        '
        'MainPicBox27
        '
        Me.MainPicBox27.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox27.Location = New System.Drawing.Point(593, 254)
        Me.MainPicBox27.Name = "MainPicBox27"
        Me.MainPicBox27.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox27.TabIndex = 27
        Me.MainPicBox27.TabStop = False
        '
        'MainPicBox26
        '
        Me.MainPicBox26.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox26.Location = New System.Drawing.Point(555, 254)
        Me.MainPicBox26.Name = "MainPicBox26"
        Me.MainPicBox26.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox26.TabIndex = 26
        Me.MainPicBox26.TabStop = False
        '
        'MainPicBox25
        '
        Me.MainPicBox25.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox25.Location = New System.Drawing.Point(514, 254)
        Me.MainPicBox25.Name = "MainPicBox25"
        Me.MainPicBox25.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox25.TabIndex = 25
        Me.MainPicBox25.TabStop = False
        '
        'MainPicBox24
        '
        Me.MainPicBox24.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox24.Location = New System.Drawing.Point(475, 254)
        Me.MainPicBox24.Name = "MainPicBox24"
        Me.MainPicBox24.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox24.TabIndex = 24
        Me.MainPicBox24.TabStop = False
        '
        'MainPicBox23
        '
        Me.MainPicBox23.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox23.Location = New System.Drawing.Point(436, 254)
        Me.MainPicBox23.Name = "MainPicBox23"
        Me.MainPicBox23.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox23.TabIndex = 23
        Me.MainPicBox23.TabStop = False
        '
        'MainPicBox22
        '
        Me.MainPicBox22.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox22.Location = New System.Drawing.Point(394, 254)
        Me.MainPicBox22.Name = "MainPicBox22"
        Me.MainPicBox22.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox22.TabIndex = 22
        Me.MainPicBox22.TabStop = False
        '
        'MainPicBox21
        '
        Me.MainPicBox21.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox21.Location = New System.Drawing.Point(354, 254)
        Me.MainPicBox21.Name = "MainPicBox21"
        Me.MainPicBox21.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox21.TabIndex = 21
        Me.MainPicBox21.TabStop = False
        '
        'MainPicBox20
        '
        Me.MainPicBox20.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox20.Location = New System.Drawing.Point(314, 254)
        Me.MainPicBox20.Name = "MainPicBox20"
        Me.MainPicBox20.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox20.TabIndex = 20
        Me.MainPicBox20.TabStop = False
        '
        'MainPicBox79
        '
        Me.MainPicBox79.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox79.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox79.Location = New System.Drawing.Point(674, 408)
        Me.MainPicBox79.Name = "MainPicBox79"
        Me.MainPicBox79.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox79.TabIndex = 79
        Me.MainPicBox79.TabStop = False
        '
        'MainPicBox78
        '
        Me.MainPicBox78.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox78.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox78.Location = New System.Drawing.Point(634, 408)
        Me.MainPicBox78.Name = "MainPicBox78"
        Me.MainPicBox78.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox78.TabIndex = 78
        Me.MainPicBox78.TabStop = False
        '
        'MainPicBox77
        '
        Me.MainPicBox77.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox77.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox77.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox77.Location = New System.Drawing.Point(593, 408)
        Me.MainPicBox77.Name = "MainPicBox77"
        Me.MainPicBox77.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox77.TabIndex = 77
        Me.MainPicBox77.TabStop = False
        '
        'MainPicBox76
        '
        Me.MainPicBox76.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox76.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox76.Location = New System.Drawing.Point(555, 408)
        Me.MainPicBox76.Name = "MainPicBox76"
        Me.MainPicBox76.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox76.TabIndex = 76
        Me.MainPicBox76.TabStop = False
        '
        'MainPicBox75
        '
        Me.MainPicBox75.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox75.Location = New System.Drawing.Point(514, 408)
        Me.MainPicBox75.Name = "MainPicBox75"
        Me.MainPicBox75.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox75.TabIndex = 75
        Me.MainPicBox75.TabStop = False
        '
        'MainPicBox74
        '
        Me.MainPicBox74.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox74.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox74.Location = New System.Drawing.Point(475, 408)
        Me.MainPicBox74.Name = "MainPicBox74"
        Me.MainPicBox74.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox74.TabIndex = 74
        Me.MainPicBox74.TabStop = False
        '
        'MainPicBox73
        '
        Me.MainPicBox73.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox73.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox73.Location = New System.Drawing.Point(436, 408)
        Me.MainPicBox73.Name = "MainPicBox73"
        Me.MainPicBox73.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox73.TabIndex = 73
        Me.MainPicBox73.TabStop = False
        '
        'MainPicBox72
        '
        Me.MainPicBox72.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox72.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox72.Location = New System.Drawing.Point(394, 408)
        Me.MainPicBox72.Name = "MainPicBox72"
        Me.MainPicBox72.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox72.TabIndex = 72
        Me.MainPicBox72.TabStop = False
        '
        'MainPicBox71
        '
        Me.MainPicBox71.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox71.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox71.Location = New System.Drawing.Point(354, 408)
        Me.MainPicBox71.Name = "MainPicBox71"
        Me.MainPicBox71.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox71.TabIndex = 71
        Me.MainPicBox71.TabStop = False
        '
        'MainPicBox70
        '
        Me.MainPicBox70.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox70.Location = New System.Drawing.Point(314, 408)
        Me.MainPicBox70.Name = "MainPicBox70"
        Me.MainPicBox70.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox70.TabIndex = 70
        Me.MainPicBox70.TabStop = False
        '
        'MainPicBox69
        '
        Me.MainPicBox69.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox69.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox69.Location = New System.Drawing.Point(674, 381)
        Me.MainPicBox69.Name = "MainPicBox69"
        Me.MainPicBox69.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox69.TabIndex = 69
        Me.MainPicBox69.TabStop = False
        '
        'MainPicBox68
        '
        Me.MainPicBox68.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox68.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox68.Location = New System.Drawing.Point(634, 381)
        Me.MainPicBox68.Name = "MainPicBox68"
        Me.MainPicBox68.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox68.TabIndex = 68
        Me.MainPicBox68.TabStop = False
        '
        'MainPicBox67
        '
        Me.MainPicBox67.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox67.Location = New System.Drawing.Point(593, 381)
        Me.MainPicBox67.Name = "MainPicBox67"
        Me.MainPicBox67.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox67.TabIndex = 67
        Me.MainPicBox67.TabStop = False
        '
        'MainPicBox66
        '
        Me.MainPicBox66.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox66.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox66.Location = New System.Drawing.Point(555, 381)
        Me.MainPicBox66.Name = "MainPicBox66"
        Me.MainPicBox66.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox66.TabIndex = 66
        Me.MainPicBox66.TabStop = False
        '
        'MainPicBox65
        '
        Me.MainPicBox65.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox65.Location = New System.Drawing.Point(514, 381)
        Me.MainPicBox65.Name = "MainPicBox65"
        Me.MainPicBox65.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox65.TabIndex = 65
        Me.MainPicBox65.TabStop = False
        '
        'MainPicBox64
        '
        Me.MainPicBox64.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox64.Location = New System.Drawing.Point(475, 381)
        Me.MainPicBox64.Name = "MainPicBox64"
        Me.MainPicBox64.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox64.TabIndex = 64
        Me.MainPicBox64.TabStop = False
        '
        'MainPicBox63
        '
        Me.MainPicBox63.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox63.Location = New System.Drawing.Point(436, 381)
        Me.MainPicBox63.Name = "MainPicBox63"
        Me.MainPicBox63.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox63.TabIndex = 63
        Me.MainPicBox63.TabStop = False
        '
        'MainPicBox62
        '
        Me.MainPicBox62.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox62.Location = New System.Drawing.Point(394, 381)
        Me.MainPicBox62.Name = "MainPicBox62"
        Me.MainPicBox62.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox62.TabIndex = 62
        Me.MainPicBox62.TabStop = False
        '
        'MainPicBox61
        '
        Me.MainPicBox61.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox61.Location = New System.Drawing.Point(354, 381)
        Me.MainPicBox61.Name = "MainPicBox61"
        Me.MainPicBox61.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox61.TabIndex = 61
        Me.MainPicBox61.TabStop = False
        '
        'MainPicBox60
        '
        Me.MainPicBox60.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox60.Location = New System.Drawing.Point(314, 381)
        Me.MainPicBox60.Name = "MainPicBox60"
        Me.MainPicBox60.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox60.TabIndex = 60
        Me.MainPicBox60.TabStop = False
        '
        'MainPicBox59
        '
        Me.MainPicBox59.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox59.Location = New System.Drawing.Point(674, 352)
        Me.MainPicBox59.Name = "MainPicBox59"
        Me.MainPicBox59.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox59.TabIndex = 59
        Me.MainPicBox59.TabStop = False
        '
        'MainPicBox58
        '
        Me.MainPicBox58.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox58.Location = New System.Drawing.Point(634, 352)
        Me.MainPicBox58.Name = "MainPicBox58"
        Me.MainPicBox58.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox58.TabIndex = 58
        Me.MainPicBox58.TabStop = False
        '
        'MainPicBox57
        '
        Me.MainPicBox57.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox57.Location = New System.Drawing.Point(593, 352)
        Me.MainPicBox57.Name = "MainPicBox57"
        Me.MainPicBox57.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox57.TabIndex = 57
        Me.MainPicBox57.TabStop = False
        '
        'MainPicBox56
        '
        Me.MainPicBox56.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox56.Location = New System.Drawing.Point(555, 352)
        Me.MainPicBox56.Name = "MainPicBox56"
        Me.MainPicBox56.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox56.TabIndex = 56
        Me.MainPicBox56.TabStop = False
        '
        'MainPicBox55
        '
        Me.MainPicBox55.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox55.Location = New System.Drawing.Point(514, 352)
        Me.MainPicBox55.Name = "MainPicBox55"
        Me.MainPicBox55.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox55.TabIndex = 55
        Me.MainPicBox55.TabStop = False
        '
        'MainPicBox54
        '
        Me.MainPicBox54.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox54.Location = New System.Drawing.Point(475, 352)
        Me.MainPicBox54.Name = "MainPicBox54"
        Me.MainPicBox54.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox54.TabIndex = 54
        Me.MainPicBox54.TabStop = False
        '
        'MainPicBox53
        '
        Me.MainPicBox53.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox53.Location = New System.Drawing.Point(436, 352)
        Me.MainPicBox53.Name = "MainPicBox53"
        Me.MainPicBox53.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox53.TabIndex = 53
        Me.MainPicBox53.TabStop = False
        '
        'MainPicBox52
        '
        Me.MainPicBox52.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox52.Location = New System.Drawing.Point(394, 352)
        Me.MainPicBox52.Name = "MainPicBox52"
        Me.MainPicBox52.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox52.TabIndex = 52
        Me.MainPicBox52.TabStop = False
        '
        'MainPicBox51
        '
        Me.MainPicBox51.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox51.Location = New System.Drawing.Point(354, 352)
        Me.MainPicBox51.Name = "MainPicBox51"
        Me.MainPicBox51.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox51.TabIndex = 51
        Me.MainPicBox51.TabStop = False
        '
        'MainPicBox50
        '
        Me.MainPicBox50.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox50.Location = New System.Drawing.Point(314, 352)
        Me.MainPicBox50.Name = "MainPicBox50"
        Me.MainPicBox50.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox50.TabIndex = 50
        Me.MainPicBox50.TabStop = False
        '
        'MainPicBox49
        '
        Me.MainPicBox49.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox49.Location = New System.Drawing.Point(674, 325)
        Me.MainPicBox49.Name = "MainPicBox49"
        Me.MainPicBox49.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox49.TabIndex = 49
        Me.MainPicBox49.TabStop = False
        '
        'MainPicBox48
        '
        Me.MainPicBox48.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox48.Location = New System.Drawing.Point(634, 325)
        Me.MainPicBox48.Name = "MainPicBox48"
        Me.MainPicBox48.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox48.TabIndex = 48
        Me.MainPicBox48.TabStop = False
        '
        'MainPicBox47
        '
        Me.MainPicBox47.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox47.Location = New System.Drawing.Point(593, 325)
        Me.MainPicBox47.Name = "MainPicBox47"
        Me.MainPicBox47.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox47.TabIndex = 47
        Me.MainPicBox47.TabStop = False
        '
        'MainPicBox46
        '
        Me.MainPicBox46.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox46.Location = New System.Drawing.Point(555, 325)
        Me.MainPicBox46.Name = "MainPicBox46"
        Me.MainPicBox46.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox46.TabIndex = 46
        Me.MainPicBox46.TabStop = False
        '
        'MainPicBox45
        '
        Me.MainPicBox45.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox45.Location = New System.Drawing.Point(514, 325)
        Me.MainPicBox45.Name = "MainPicBox45"
        Me.MainPicBox45.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox45.TabIndex = 45
        Me.MainPicBox45.TabStop = False
        '
        'MainPicBox44
        '
        Me.MainPicBox44.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox44.Location = New System.Drawing.Point(475, 325)
        Me.MainPicBox44.Name = "MainPicBox44"
        Me.MainPicBox44.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox44.TabIndex = 44
        Me.MainPicBox44.TabStop = False
        '
        'MainPicBox43
        '
        Me.MainPicBox43.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox43.Location = New System.Drawing.Point(436, 325)
        Me.MainPicBox43.Name = "MainPicBox43"
        Me.MainPicBox43.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox43.TabIndex = 43
        Me.MainPicBox43.TabStop = False
        '
        'MainPicBox42
        '
        Me.MainPicBox42.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox42.Location = New System.Drawing.Point(394, 325)
        Me.MainPicBox42.Name = "MainPicBox42"
        Me.MainPicBox42.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox42.TabIndex = 42
        Me.MainPicBox42.TabStop = False
        '
        'MainPicBox41
        '
        Me.MainPicBox41.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox41.Location = New System.Drawing.Point(354, 325)
        Me.MainPicBox41.Name = "MainPicBox41"
        Me.MainPicBox41.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox41.TabIndex = 41
        Me.MainPicBox41.TabStop = False
        '
        'MainPicBox40
        '
        Me.MainPicBox40.BackColor = System.Drawing.Color.Transparent
        Me.MainPicBox40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainPicBox40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicBox40.Location = New System.Drawing.Point(314, 325)
        Me.MainPicBox40.Name = "MainPicBox40"
        Me.MainPicBox40.Size = New System.Drawing.Size(40, 27)
        Me.MainPicBox40.TabIndex = 40
        Me.MainPicBox40.TabStop = False
        '
        'DrawnNumberImageList
        '
        Me.DrawnNumberImageList.ImageStream = CType(resources.GetObject("DrawnNumberImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.DrawnNumberImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.DrawnNumberImageList.Images.SetKeyName(0, "f1.png")
        Me.DrawnNumberImageList.Images.SetKeyName(1, "f2.png")
        Me.DrawnNumberImageList.Images.SetKeyName(2, "f3.png")
        Me.DrawnNumberImageList.Images.SetKeyName(3, "f4.png")
        Me.DrawnNumberImageList.Images.SetKeyName(4, "f5.png")
        Me.DrawnNumberImageList.Images.SetKeyName(5, "f6.png")
        Me.DrawnNumberImageList.Images.SetKeyName(6, "f7.png")
        Me.DrawnNumberImageList.Images.SetKeyName(7, "f8.png")
        Me.DrawnNumberImageList.Images.SetKeyName(8, "f9.png")
        Me.DrawnNumberImageList.Images.SetKeyName(9, "f10.png")
        Me.DrawnNumberImageList.Images.SetKeyName(10, "f11.png")
        Me.DrawnNumberImageList.Images.SetKeyName(11, "f12.png")
        Me.DrawnNumberImageList.Images.SetKeyName(12, "f13.png")
        Me.DrawnNumberImageList.Images.SetKeyName(13, "f14.png")
        Me.DrawnNumberImageList.Images.SetKeyName(14, "f15.png")
        Me.DrawnNumberImageList.Images.SetKeyName(15, "f16.png")
        Me.DrawnNumberImageList.Images.SetKeyName(16, "f17.png")
        Me.DrawnNumberImageList.Images.SetKeyName(17, "f18.png")
        Me.DrawnNumberImageList.Images.SetKeyName(18, "f19.png")
        Me.DrawnNumberImageList.Images.SetKeyName(19, "f20.png")
        Me.DrawnNumberImageList.Images.SetKeyName(20, "f21.png")
        Me.DrawnNumberImageList.Images.SetKeyName(21, "f22.png")
        Me.DrawnNumberImageList.Images.SetKeyName(22, "f23.png")
        Me.DrawnNumberImageList.Images.SetKeyName(23, "f24.png")
        Me.DrawnNumberImageList.Images.SetKeyName(24, "f25.png")
        Me.DrawnNumberImageList.Images.SetKeyName(25, "f26.png")
        Me.DrawnNumberImageList.Images.SetKeyName(26, "f27.png")
        Me.DrawnNumberImageList.Images.SetKeyName(27, "f28.png")
        Me.DrawnNumberImageList.Images.SetKeyName(28, "f29.png")
        Me.DrawnNumberImageList.Images.SetKeyName(29, "f30.png")
        Me.DrawnNumberImageList.Images.SetKeyName(30, "f31.png")
        Me.DrawnNumberImageList.Images.SetKeyName(31, "f32.png")
        Me.DrawnNumberImageList.Images.SetKeyName(32, "f33.png")
        Me.DrawnNumberImageList.Images.SetKeyName(33, "f34.png")
        Me.DrawnNumberImageList.Images.SetKeyName(34, "f35.png")
        Me.DrawnNumberImageList.Images.SetKeyName(35, "f36.png")
        Me.DrawnNumberImageList.Images.SetKeyName(36, "f37.png")
        Me.DrawnNumberImageList.Images.SetKeyName(37, "f38.png")
        Me.DrawnNumberImageList.Images.SetKeyName(38, "f39.png")
        Me.DrawnNumberImageList.Images.SetKeyName(39, "f40.png")
        Me.DrawnNumberImageList.Images.SetKeyName(40, "f41.png")
        Me.DrawnNumberImageList.Images.SetKeyName(41, "f42.png")
        Me.DrawnNumberImageList.Images.SetKeyName(42, "f43.png")
        Me.DrawnNumberImageList.Images.SetKeyName(43, "f44.png")
        Me.DrawnNumberImageList.Images.SetKeyName(44, "f45.png")
        Me.DrawnNumberImageList.Images.SetKeyName(45, "f46.png")
        Me.DrawnNumberImageList.Images.SetKeyName(46, "f47.png")
        Me.DrawnNumberImageList.Images.SetKeyName(47, "f48.png")
        Me.DrawnNumberImageList.Images.SetKeyName(48, "f49.png")
        Me.DrawnNumberImageList.Images.SetKeyName(49, "f50.png")
        Me.DrawnNumberImageList.Images.SetKeyName(50, "f51.png")
        Me.DrawnNumberImageList.Images.SetKeyName(51, "f52.png")
        Me.DrawnNumberImageList.Images.SetKeyName(52, "f53.png")
        Me.DrawnNumberImageList.Images.SetKeyName(53, "f54.png")
        Me.DrawnNumberImageList.Images.SetKeyName(54, "f55.png")
        Me.DrawnNumberImageList.Images.SetKeyName(55, "f56.png")
        Me.DrawnNumberImageList.Images.SetKeyName(56, "f57.png")
        Me.DrawnNumberImageList.Images.SetKeyName(57, "f58.png")
        Me.DrawnNumberImageList.Images.SetKeyName(58, "f59.png")
        Me.DrawnNumberImageList.Images.SetKeyName(59, "f60.png")
        Me.DrawnNumberImageList.Images.SetKeyName(60, "f61.png")
        Me.DrawnNumberImageList.Images.SetKeyName(61, "f62.png")
        Me.DrawnNumberImageList.Images.SetKeyName(62, "f63.png")
        Me.DrawnNumberImageList.Images.SetKeyName(63, "f64.png")
        Me.DrawnNumberImageList.Images.SetKeyName(64, "f65.png")
        Me.DrawnNumberImageList.Images.SetKeyName(65, "f66.png")
        Me.DrawnNumberImageList.Images.SetKeyName(66, "f67.png")
        Me.DrawnNumberImageList.Images.SetKeyName(67, "f68.png")
        Me.DrawnNumberImageList.Images.SetKeyName(68, "f69.png")
        Me.DrawnNumberImageList.Images.SetKeyName(69, "f70.png")
        Me.DrawnNumberImageList.Images.SetKeyName(70, "f71.png")
        Me.DrawnNumberImageList.Images.SetKeyName(71, "f72.png")
        Me.DrawnNumberImageList.Images.SetKeyName(72, "f73.png")
        Me.DrawnNumberImageList.Images.SetKeyName(73, "f74.png")
        Me.DrawnNumberImageList.Images.SetKeyName(74, "f75.png")
        Me.DrawnNumberImageList.Images.SetKeyName(75, "f76.png")
        Me.DrawnNumberImageList.Images.SetKeyName(76, "f77.png")
        Me.DrawnNumberImageList.Images.SetKeyName(77, "f78.png")
        Me.DrawnNumberImageList.Images.SetKeyName(78, "f79.png")
        Me.DrawnNumberImageList.Images.SetKeyName(79, "f80.png")
        '
        'Start_Button
        '
        Me.Start_Button.BackColor = System.Drawing.Color.Transparent
        Me.Start_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Start_Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Start_Button.Image = Global.MegaKenoPlus.My.Resources.Resources.FC_startlit
        Me.Start_Button.Location = New System.Drawing.Point(653, 522)
        Me.Start_Button.Name = "Start_Button"
        Me.Start_Button.Size = New System.Drawing.Size(84, 28)
        Me.Start_Button.TabIndex = 82
        Me.Start_Button.TabStop = False
        '
        'BetMax_Button
        '
        Me.BetMax_Button.BackColor = System.Drawing.Color.Transparent
        Me.BetMax_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BetMax_Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BetMax_Button.Image = Global.MegaKenoPlus.My.Resources.Resources.FC_betmaxlit
        Me.BetMax_Button.Location = New System.Drawing.Point(555, 522)
        Me.BetMax_Button.Name = "BetMax_Button"
        Me.BetMax_Button.Size = New System.Drawing.Size(84, 28)
        Me.BetMax_Button.TabIndex = 83
        Me.BetMax_Button.TabStop = False
        '
        'BetOne_Button
        '
        Me.BetOne_Button.BackColor = System.Drawing.Color.Transparent
        Me.BetOne_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BetOne_Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BetOne_Button.Image = Global.MegaKenoPlus.My.Resources.Resources.FC_betonelit
        Me.BetOne_Button.Location = New System.Drawing.Point(475, 524)
        Me.BetOne_Button.Name = "BetOne_Button"
        Me.BetOne_Button.Size = New System.Drawing.Size(64, 26)
        Me.BetOne_Button.TabIndex = 84
        Me.BetOne_Button.TabStop = False
        '
        'MarkCards_Button
        '
        Me.MarkCards_Button.BackColor = System.Drawing.Color.Transparent
        Me.MarkCards_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MarkCards_Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MarkCards_Button.Image = Global.MegaKenoPlus.My.Resources.Resources.FC_markcardslit
        Me.MarkCards_Button.Location = New System.Drawing.Point(363, 531)
        Me.MarkCards_Button.Name = "MarkCards_Button"
        Me.MarkCards_Button.Size = New System.Drawing.Size(56, 31)
        Me.MarkCards_Button.TabIndex = 86
        Me.MarkCards_Button.TabStop = False
        '
        'CashOut_Button
        '
        Me.CashOut_Button.BackColor = System.Drawing.Color.Transparent
        Me.CashOut_Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CashOut_Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CashOut_Button.Image = Global.MegaKenoPlus.My.Resources.Resources.FC_cashoutlit_copy
        Me.CashOut_Button.Location = New System.Drawing.Point(290, 531)
        Me.CashOut_Button.Name = "CashOut_Button"
        Me.CashOut_Button.Size = New System.Drawing.Size(38, 34)
        Me.CashOut_Button.TabIndex = 87
        Me.CashOut_Button.TabStop = False
        '
        'FCSeriesHeader
        '
        Me.FCSeriesHeader.BackColor = System.Drawing.Color.Transparent
        Me.FCSeriesHeader.Location = New System.Drawing.Point(354, 162)
        Me.FCSeriesHeader.Name = "FCSeriesHeader"
        Me.FCSeriesHeader.Size = New System.Drawing.Size(321, 34)
        Me.FCSeriesHeader.TabIndex = 88
        Me.FCSeriesHeader.TabStop = False
        Me.FCSeriesHeader.Visible = False
        '
        'FCHeaderThread
        '
        Me.FCHeaderThread.WorkerSupportsCancellation = True
        '
        'Credits_Label
        '
        Me.Credits_Label.BackColor = System.Drawing.Color.Transparent
        Me.Credits_Label.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Credits_Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Credits_Label.Location = New System.Drawing.Point(623, 450)
        Me.Credits_Label.Name = "Credits_Label"
        Me.Credits_Label.Size = New System.Drawing.Size(91, 17)
        Me.Credits_Label.TabIndex = 91
        Me.Credits_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalWon_Label
        '
        Me.TotalWon_Label.BackColor = System.Drawing.Color.Black
        Me.TotalWon_Label.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalWon_Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TotalWon_Label.Location = New System.Drawing.Point(436, 451)
        Me.TotalWon_Label.Name = "TotalWon_Label"
        Me.TotalWon_Label.Size = New System.Drawing.Size(159, 17)
        Me.TotalWon_Label.TabIndex = 92
        Me.TotalWon_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AmountBet_Label
        '
        Me.AmountBet_Label.BackColor = System.Drawing.Color.Black
        Me.AmountBet_Label.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountBet_Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AmountBet_Label.Location = New System.Drawing.Point(341, 452)
        Me.AmountBet_Label.Name = "AmountBet_Label"
        Me.AmountBet_Label.Size = New System.Drawing.Size(37, 19)
        Me.AmountBet_Label.TabIndex = 93
        Me.AmountBet_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SpotsMarkedCards_Label0
        '
        Me.SpotsMarkedCards_Label0.BackColor = System.Drawing.Color.Black
        Me.SpotsMarkedCards_Label0.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpotsMarkedCards_Label0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SpotsMarkedCards_Label0.Location = New System.Drawing.Point(222, 88)
        Me.SpotsMarkedCards_Label0.Name = "SpotsMarkedCards_Label0"
        Me.SpotsMarkedCards_Label0.Size = New System.Drawing.Size(37, 19)
        Me.SpotsMarkedCards_Label0.TabIndex = 94
        Me.SpotsMarkedCards_Label0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SpotsMarkedCards_Label1
        '
        Me.SpotsMarkedCards_Label1.BackColor = System.Drawing.Color.Black
        Me.SpotsMarkedCards_Label1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpotsMarkedCards_Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SpotsMarkedCards_Label1.Location = New System.Drawing.Point(222, 218)
        Me.SpotsMarkedCards_Label1.Name = "SpotsMarkedCards_Label1"
        Me.SpotsMarkedCards_Label1.Size = New System.Drawing.Size(37, 19)
        Me.SpotsMarkedCards_Label1.TabIndex = 95
        Me.SpotsMarkedCards_Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SpotsMarkedCards_Label2
        '
        Me.SpotsMarkedCards_Label2.BackColor = System.Drawing.Color.Black
        Me.SpotsMarkedCards_Label2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpotsMarkedCards_Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SpotsMarkedCards_Label2.Location = New System.Drawing.Point(222, 345)
        Me.SpotsMarkedCards_Label2.Name = "SpotsMarkedCards_Label2"
        Me.SpotsMarkedCards_Label2.Size = New System.Drawing.Size(37, 19)
        Me.SpotsMarkedCards_Label2.TabIndex = 96
        Me.SpotsMarkedCards_Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SpotsMarkedCards_Label3
        '
        Me.SpotsMarkedCards_Label3.BackColor = System.Drawing.Color.Black
        Me.SpotsMarkedCards_Label3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpotsMarkedCards_Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SpotsMarkedCards_Label3.Location = New System.Drawing.Point(222, 475)
        Me.SpotsMarkedCards_Label3.Name = "SpotsMarkedCards_Label3"
        Me.SpotsMarkedCards_Label3.Size = New System.Drawing.Size(37, 19)
        Me.SpotsMarkedCards_Label3.TabIndex = 97
        Me.SpotsMarkedCards_Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SpotsHitCards_Label0
        '
        Me.SpotsHitCards_Label0.BackColor = System.Drawing.Color.Black
        Me.SpotsHitCards_Label0.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpotsHitCards_Label0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SpotsHitCards_Label0.Location = New System.Drawing.Point(208, 118)
        Me.SpotsHitCards_Label0.Name = "SpotsHitCards_Label0"
        Me.SpotsHitCards_Label0.Size = New System.Drawing.Size(37, 19)
        Me.SpotsHitCards_Label0.TabIndex = 98
        Me.SpotsHitCards_Label0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SpotsHitCards_Label1
        '
        Me.SpotsHitCards_Label1.BackColor = System.Drawing.Color.Black
        Me.SpotsHitCards_Label1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpotsHitCards_Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SpotsHitCards_Label1.Location = New System.Drawing.Point(208, 248)
        Me.SpotsHitCards_Label1.Name = "SpotsHitCards_Label1"
        Me.SpotsHitCards_Label1.Size = New System.Drawing.Size(37, 19)
        Me.SpotsHitCards_Label1.TabIndex = 99
        Me.SpotsHitCards_Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SpotsHitCards_Label2
        '
        Me.SpotsHitCards_Label2.BackColor = System.Drawing.Color.Black
        Me.SpotsHitCards_Label2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpotsHitCards_Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SpotsHitCards_Label2.Location = New System.Drawing.Point(208, 374)
        Me.SpotsHitCards_Label2.Name = "SpotsHitCards_Label2"
        Me.SpotsHitCards_Label2.Size = New System.Drawing.Size(37, 19)
        Me.SpotsHitCards_Label2.TabIndex = 100
        Me.SpotsHitCards_Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SpotsHitCards_Label3
        '
        Me.SpotsHitCards_Label3.BackColor = System.Drawing.Color.Black
        Me.SpotsHitCards_Label3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpotsHitCards_Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SpotsHitCards_Label3.Location = New System.Drawing.Point(208, 505)
        Me.SpotsHitCards_Label3.Name = "SpotsHitCards_Label3"
        Me.SpotsHitCards_Label3.Size = New System.Drawing.Size(37, 19)
        Me.SpotsHitCards_Label3.TabIndex = 101
        Me.SpotsHitCards_Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmountBetCards_Label0
        '
        Me.AmountBetCards_Label0.BackColor = System.Drawing.Color.Transparent
        Me.AmountBetCards_Label0.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountBetCards_Label0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AmountBetCards_Label0.Location = New System.Drawing.Point(219, 149)
        Me.AmountBetCards_Label0.Name = "AmountBetCards_Label0"
        Me.AmountBetCards_Label0.Size = New System.Drawing.Size(22, 18)
        Me.AmountBetCards_Label0.TabIndex = 102
        Me.AmountBetCards_Label0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmountBetCards_Label1
        '
        Me.AmountBetCards_Label1.BackColor = System.Drawing.Color.Transparent
        Me.AmountBetCards_Label1.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountBetCards_Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AmountBetCards_Label1.Location = New System.Drawing.Point(219, 276)
        Me.AmountBetCards_Label1.Name = "AmountBetCards_Label1"
        Me.AmountBetCards_Label1.Size = New System.Drawing.Size(22, 18)
        Me.AmountBetCards_Label1.TabIndex = 103
        Me.AmountBetCards_Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmountBetCards_Label2
        '
        Me.AmountBetCards_Label2.BackColor = System.Drawing.Color.Transparent
        Me.AmountBetCards_Label2.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountBetCards_Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AmountBetCards_Label2.Location = New System.Drawing.Point(219, 403)
        Me.AmountBetCards_Label2.Name = "AmountBetCards_Label2"
        Me.AmountBetCards_Label2.Size = New System.Drawing.Size(22, 18)
        Me.AmountBetCards_Label2.TabIndex = 104
        Me.AmountBetCards_Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmountBetCards_Label3
        '
        Me.AmountBetCards_Label3.BackColor = System.Drawing.Color.Transparent
        Me.AmountBetCards_Label3.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountBetCards_Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AmountBetCards_Label3.Location = New System.Drawing.Point(219, 532)
        Me.AmountBetCards_Label3.Name = "AmountBetCards_Label3"
        Me.AmountBetCards_Label3.Size = New System.Drawing.Size(22, 18)
        Me.AmountBetCards_Label3.TabIndex = 105
        Me.AmountBetCards_Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmountWonCards_Label0
        '
        Me.AmountWonCards_Label0.AutoSize = True
        Me.AmountWonCards_Label0.BackColor = System.Drawing.Color.Transparent
        Me.AmountWonCards_Label0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountWonCards_Label0.ForeColor = System.Drawing.Color.Red
        Me.AmountWonCards_Label0.Location = New System.Drawing.Point(154, 171)
        Me.AmountWonCards_Label0.Name = "AmountWonCards_Label0"
        Me.AmountWonCards_Label0.Size = New System.Drawing.Size(0, 14)
        Me.AmountWonCards_Label0.TabIndex = 106
        Me.AmountWonCards_Label0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmountWonCards_Label1
        '
        Me.AmountWonCards_Label1.AutoSize = True
        Me.AmountWonCards_Label1.BackColor = System.Drawing.Color.Transparent
        Me.AmountWonCards_Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountWonCards_Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AmountWonCards_Label1.Location = New System.Drawing.Point(153, 299)
        Me.AmountWonCards_Label1.Name = "AmountWonCards_Label1"
        Me.AmountWonCards_Label1.Size = New System.Drawing.Size(0, 14)
        Me.AmountWonCards_Label1.TabIndex = 107
        Me.AmountWonCards_Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmountWonCards_Label2
        '
        Me.AmountWonCards_Label2.AutoSize = True
        Me.AmountWonCards_Label2.BackColor = System.Drawing.Color.Transparent
        Me.AmountWonCards_Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountWonCards_Label2.ForeColor = System.Drawing.Color.Yellow
        Me.AmountWonCards_Label2.Location = New System.Drawing.Point(154, 426)
        Me.AmountWonCards_Label2.Name = "AmountWonCards_Label2"
        Me.AmountWonCards_Label2.Size = New System.Drawing.Size(0, 14)
        Me.AmountWonCards_Label2.TabIndex = 108
        Me.AmountWonCards_Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmountWonCards_Label3
        '
        Me.AmountWonCards_Label3.AutoSize = True
        Me.AmountWonCards_Label3.BackColor = System.Drawing.Color.Transparent
        Me.AmountWonCards_Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountWonCards_Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AmountWonCards_Label3.Location = New System.Drawing.Point(154, 555)
        Me.AmountWonCards_Label3.Name = "AmountWonCards_Label3"
        Me.AmountWonCards_Label3.Size = New System.Drawing.Size(0, 14)
        Me.AmountWonCards_Label3.TabIndex = 109
        Me.AmountWonCards_Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CenterStatus_Label
        '
        Me.CenterStatus_Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CenterStatus_Label.BackColor = System.Drawing.Color.Transparent
        Me.CenterStatus_Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CenterStatus_Label.Location = New System.Drawing.Point(311, 305)
        Me.CenterStatus_Label.Name = "CenterStatus_Label"
        Me.CenterStatus_Label.Size = New System.Drawing.Size(403, 20)
        Me.CenterStatus_Label.TabIndex = 110
        Me.CenterStatus_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MarkingDisplayCaption
        '
        Me.MarkingDisplayCaption.BackColor = System.Drawing.Color.Transparent
        Me.MarkingDisplayCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MarkingDisplayCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MarkingDisplayCaption.Location = New System.Drawing.Point(335, 166)
        Me.MarkingDisplayCaption.Name = "MarkingDisplayCaption"
        Me.MarkingDisplayCaption.Size = New System.Drawing.Size(364, 27)
        Me.MarkingDisplayCaption.TabIndex = 118
        Me.MarkingDisplayCaption.Text = "Label1"
        Me.MarkingDisplayCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CardLight0
        '
        Me.CardLight0.BackColor = System.Drawing.Color.Transparent
        Me.CardLight0.BackgroundImage = Global.MegaKenoPlus.My.Resources.Resources.FC_cardRed
        Me.CardLight0.Location = New System.Drawing.Point(36, 71)
        Me.CardLight0.Name = "CardLight0"
        Me.CardLight0.Size = New System.Drawing.Size(69, 18)
        Me.CardLight0.TabIndex = 124
        Me.CardLight0.TabStop = False
        Me.CardLight0.Visible = False
        '
        'CardLight1
        '
        Me.CardLight1.BackColor = System.Drawing.Color.Transparent
        Me.CardLight1.BackgroundImage = Global.MegaKenoPlus.My.Resources.Resources.FC_cardBlue
        Me.CardLight1.Location = New System.Drawing.Point(35, 201)
        Me.CardLight1.Name = "CardLight1"
        Me.CardLight1.Size = New System.Drawing.Size(69, 18)
        Me.CardLight1.TabIndex = 125
        Me.CardLight1.TabStop = False
        Me.CardLight1.Visible = False
        '
        'CardLight2
        '
        Me.CardLight2.BackColor = System.Drawing.Color.Transparent
        Me.CardLight2.BackgroundImage = Global.MegaKenoPlus.My.Resources.Resources.FC_cardYellow
        Me.CardLight2.Location = New System.Drawing.Point(34, 327)
        Me.CardLight2.Name = "CardLight2"
        Me.CardLight2.Size = New System.Drawing.Size(69, 18)
        Me.CardLight2.TabIndex = 123
        Me.CardLight2.TabStop = False
        Me.CardLight2.Visible = False
        '
        'CardLight3
        '
        Me.CardLight3.BackColor = System.Drawing.Color.Transparent
        Me.CardLight3.BackgroundImage = Global.MegaKenoPlus.My.Resources.Resources.FC_cardGreen
        Me.CardLight3.Location = New System.Drawing.Point(34, 459)
        Me.CardLight3.Name = "CardLight3"
        Me.CardLight3.Size = New System.Drawing.Size(69, 18)
        Me.CardLight3.TabIndex = 124
        Me.CardLight3.TabStop = False
        Me.CardLight3.Visible = False
        '
        'AutoPlay_Button
        '
        Me.AutoPlay_Button.BackColor = System.Drawing.Color.Transparent
        Me.AutoPlay_Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AutoPlay_Button.Location = New System.Drawing.Point(269, 21)
        Me.AutoPlay_Button.Name = "AutoPlay_Button"
        Me.AutoPlay_Button.Size = New System.Drawing.Size(101, 23)
        Me.AutoPlay_Button.TabIndex = 122
        Me.AutoPlay_Button.TabStop = False
        '
        'JackPotTimer
        '
        Me.JackPotTimer.Interval = 300
        '
        'CoverPanel0
        '
        Me.CoverPanel0.BackColor = System.Drawing.Color.Black
        Me.CoverPanel0.Location = New System.Drawing.Point(747, 340)
        Me.CoverPanel0.Name = "CoverPanel0"
        Me.CoverPanel0.Size = New System.Drawing.Size(250, 130)
        Me.CoverPanel0.TabIndex = 124
        Me.CoverPanel0.TabStop = False
        Me.CoverPanel0.Visible = False
        '
        'CoverPanel2
        '
        Me.CoverPanel2.BackColor = System.Drawing.Color.Black
        Me.CoverPanel2.Location = New System.Drawing.Point(747, 216)
        Me.CoverPanel2.Name = "CoverPanel2"
        Me.CoverPanel2.Size = New System.Drawing.Size(250, 130)
        Me.CoverPanel2.TabIndex = 125
        Me.CoverPanel2.TabStop = False
        Me.CoverPanel2.Visible = False
        '
        'CoverPanel3
        '
        Me.CoverPanel3.BackColor = System.Drawing.Color.Black
        Me.CoverPanel3.Location = New System.Drawing.Point(735, 281)
        Me.CoverPanel3.Name = "CoverPanel3"
        Me.CoverPanel3.Size = New System.Drawing.Size(250, 130)
        Me.CoverPanel3.TabIndex = 126
        Me.CoverPanel3.TabStop = False
        Me.CoverPanel3.Visible = False
        '
        'CoverPanel1
        '
        Me.CoverPanel1.BackColor = System.Drawing.Color.Black
        Me.CoverPanel1.Location = New System.Drawing.Point(735, 145)
        Me.CoverPanel1.Name = "CoverPanel1"
        Me.CoverPanel1.Size = New System.Drawing.Size(250, 130)
        Me.CoverPanel1.TabIndex = 127
        Me.CoverPanel1.TabStop = False
        Me.CoverPanel1.Visible = False
        '
        'MainReturnLabel
        '
        Me.MainReturnLabel.BackColor = System.Drawing.Color.Transparent
        Me.MainReturnLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainReturnLabel.ForeColor = System.Drawing.Color.LightGray
        Me.MainReturnLabel.Location = New System.Drawing.Point(410, 28)
        Me.MainReturnLabel.Name = "MainReturnLabel"
        Me.MainReturnLabel.Size = New System.Drawing.Size(125, 23)
        Me.MainReturnLabel.TabIndex = 128
        Me.MainReturnLabel.Text = "Label1"
        Me.MainReturnLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SpeedControl
        '
        Me.SpeedControl.AutoSize = False
        Me.SpeedControl.BackColor = System.Drawing.Color.Black
        Me.SpeedControl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpeedControl.Location = New System.Drawing.Point(68, 27)
        Me.SpeedControl.Maximum = 550
        Me.SpeedControl.Minimum = 30
        Me.SpeedControl.Name = "SpeedControl"
        Me.SpeedControl.Size = New System.Drawing.Size(152, 21)
        Me.SpeedControl.TabIndex = 129
        Me.SpeedControl.TickStyle = System.Windows.Forms.TickStyle.None
        Me.SpeedControl.Value = 50
        '
        'MarkEmOptionsImage0
        '
        Me.MarkEmOptionsImage0.BackColor = System.Drawing.Color.Transparent
        Me.MarkEmOptionsImage0.Location = New System.Drawing.Point(747, 254)
        Me.MarkEmOptionsImage0.Name = "MarkEmOptionsImage0"
        Me.MarkEmOptionsImage0.Size = New System.Drawing.Size(113, 21)
        Me.MarkEmOptionsImage0.TabIndex = 113
        Me.MarkEmOptionsImage0.TabStop = False
        Me.MarkEmOptionsImage0.Visible = False
        '
        'MarkEmOptionsImage1
        '
        Me.MarkEmOptionsImage1.BackColor = System.Drawing.Color.Transparent
        Me.MarkEmOptionsImage1.Location = New System.Drawing.Point(720, 189)
        Me.MarkEmOptionsImage1.Name = "MarkEmOptionsImage1"
        Me.MarkEmOptionsImage1.Size = New System.Drawing.Size(113, 21)
        Me.MarkEmOptionsImage1.TabIndex = 114
        Me.MarkEmOptionsImage1.TabStop = False
        Me.MarkEmOptionsImage1.Visible = False
        '
        'MarkEmOptionsImage2
        '
        Me.MarkEmOptionsImage2.BackColor = System.Drawing.Color.Transparent
        Me.MarkEmOptionsImage2.Location = New System.Drawing.Point(720, 216)
        Me.MarkEmOptionsImage2.Name = "MarkEmOptionsImage2"
        Me.MarkEmOptionsImage2.Size = New System.Drawing.Size(113, 21)
        Me.MarkEmOptionsImage2.TabIndex = 115
        Me.MarkEmOptionsImage2.TabStop = False
        Me.MarkEmOptionsImage2.Visible = False
        '
        'MarkEmOptionsImage3
        '
        Me.MarkEmOptionsImage3.BackColor = System.Drawing.Color.Transparent
        Me.MarkEmOptionsImage3.Location = New System.Drawing.Point(720, 225)
        Me.MarkEmOptionsImage3.Name = "MarkEmOptionsImage3"
        Me.MarkEmOptionsImage3.Size = New System.Drawing.Size(113, 21)
        Me.MarkEmOptionsImage3.TabIndex = 116
        Me.MarkEmOptionsImage3.TabStop = False
        Me.MarkEmOptionsImage3.Visible = False
        '
        'MarkEmOptionsImage4
        '
        Me.MarkEmOptionsImage4.BackColor = System.Drawing.Color.Transparent
        Me.MarkEmOptionsImage4.Location = New System.Drawing.Point(735, 260)
        Me.MarkEmOptionsImage4.Name = "MarkEmOptionsImage4"
        Me.MarkEmOptionsImage4.Size = New System.Drawing.Size(113, 21)
        Me.MarkEmOptionsImage4.TabIndex = 117
        Me.MarkEmOptionsImage4.TabStop = False
        Me.MarkEmOptionsImage4.Visible = False
        '
        'JackPotPic
        '
        Me.JackPotPic.BackColor = System.Drawing.Color.Transparent
        Me.JackPotPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.JackPotPic.Location = New System.Drawing.Point(747, 254)
        Me.JackPotPic.Name = "JackPotPic"
        Me.JackPotPic.Size = New System.Drawing.Size(430, 79)
        Me.JackPotPic.TabIndex = 123
        Me.JackPotPic.TabStop = False
        Me.JackPotPic.Visible = False
        '
        'AutoPlayFrame
        '
        Me.AutoPlayFrame.BackColor = System.Drawing.Color.Transparent
        Me.AutoPlayFrame.BackgroundImage = Global.MegaKenoPlus.My.Resources.Resources.FC_autoplaySTATSback
        Me.AutoPlayFrame.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AutoPlayFrame.Controls.Add(Me.AutoPlayProgress)
        Me.AutoPlayFrame.Controls.Add(Me.AutoStatsLabel)
        Me.AutoPlayFrame.Controls.Add(Me.TopTenLabel)
        Me.AutoPlayFrame.Location = New System.Drawing.Point(259, 59)
        Me.AutoPlayFrame.Name = "AutoPlayFrame"
        Me.AutoPlayFrame.Size = New System.Drawing.Size(515, 78)
        Me.AutoPlayFrame.TabIndex = 130
        Me.AutoPlayFrame.Visible = False
        '
        'AutoPlayProgress
        '
        Me.AutoPlayProgress.BackColor = System.Drawing.Color.Blue
        Me.AutoPlayProgress.ForeColor = System.Drawing.Color.Blue
        Me.AutoPlayProgress.Location = New System.Drawing.Point(215, 10)
        Me.AutoPlayProgress.Name = "AutoPlayProgress"
        Me.AutoPlayProgress.Size = New System.Drawing.Size(284, 10)
        Me.AutoPlayProgress.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AutoPlayProgress.TabIndex = 2
        Me.AutoPlayProgress.Value = 50
        '
        'AutoStatsLabel
        '
        Me.AutoStatsLabel.Location = New System.Drawing.Point(271, 48)
        Me.AutoStatsLabel.Name = "AutoStatsLabel"
        Me.AutoStatsLabel.Size = New System.Drawing.Size(220, 14)
        Me.AutoStatsLabel.TabIndex = 1
        Me.AutoStatsLabel.Text = "Label1"
        Me.AutoStatsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TopTenLabel
        '
        Me.TopTenLabel.Location = New System.Drawing.Point(24, 48)
        Me.TopTenLabel.Name = "TopTenLabel"
        Me.TopTenLabel.Size = New System.Drawing.Size(220, 14)
        Me.TopTenLabel.TabIndex = 0
        Me.TopTenLabel.Text = "Top Ten Numbers"
        Me.TopTenLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalCardsDealt_label
        '
        Me.TotalCardsDealt_label.BackColor = System.Drawing.Color.Transparent
        Me.TotalCardsDealt_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCardsDealt_label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TotalCardsDealt_label.Location = New System.Drawing.Point(655, 11)
        Me.TotalCardsDealt_label.Name = "TotalCardsDealt_label"
        Me.TotalCardsDealt_label.Size = New System.Drawing.Size(119, 12)
        Me.TotalCardsDealt_label.TabIndex = 131
        Me.TotalCardsDealt_label.Text = "100,000,000"
        Me.TotalCardsDealt_label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalCreditsBet_Label
        '
        Me.TotalCreditsBet_Label.BackColor = System.Drawing.Color.Transparent
        Me.TotalCreditsBet_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCreditsBet_Label.ForeColor = System.Drawing.Color.Red
        Me.TotalCreditsBet_Label.Location = New System.Drawing.Point(655, 24)
        Me.TotalCreditsBet_Label.Name = "TotalCreditsBet_Label"
        Me.TotalCreditsBet_Label.Size = New System.Drawing.Size(119, 12)
        Me.TotalCreditsBet_Label.TabIndex = 132
        Me.TotalCreditsBet_Label.Text = "100,000,000"
        Me.TotalCreditsBet_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalCreditsWon_Label
        '
        Me.TotalCreditsWon_Label.BackColor = System.Drawing.Color.Transparent
        Me.TotalCreditsWon_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCreditsWon_Label.ForeColor = System.Drawing.Color.White
        Me.TotalCreditsWon_Label.Location = New System.Drawing.Point(655, 38)
        Me.TotalCreditsWon_Label.Name = "TotalCreditsWon_Label"
        Me.TotalCreditsWon_Label.Size = New System.Drawing.Size(119, 12)
        Me.TotalCreditsWon_Label.TabIndex = 133
        Me.TotalCreditsWon_Label.Text = "100,000,000"
        Me.TotalCreditsWon_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(467, 558)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(66, 22)
        Me.Button1.TabIndex = 134
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = Global.MegaKenoPlus.My.Resources.Resources.MinimizeButton
        Me.PictureBox1.Location = New System.Drawing.Point(689, 569)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(96, 18)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 299
        Me.PictureBox1.TabStop = False
        '
        'FourCard_Frm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.BackgroundImage = Global.MegaKenoPlus.My.Resources.Resources.FC_Back
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(797, 599)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CardLight3)
        Me.Controls.Add(Me.CardLight2)
        Me.Controls.Add(Me.CardLight1)
        Me.Controls.Add(Me.CardLight0)
        Me.Controls.Add(Me.TotalCreditsWon_Label)
        Me.Controls.Add(Me.TotalCreditsBet_Label)
        Me.Controls.Add(Me.TotalCardsDealt_label)
        Me.Controls.Add(Me.AutoPlayFrame)
        Me.Controls.Add(Me.MarkEmOptionsImage4)
        Me.Controls.Add(Me.JackPotPic)
        Me.Controls.Add(Me.MarkEmOptionsImage2)
        Me.Controls.Add(Me.MarkEmOptionsImage3)
        Me.Controls.Add(Me.MarkEmOptionsImage0)
        Me.Controls.Add(Me.SpeedControl)
        Me.Controls.Add(Me.MarkEmOptionsImage1)
        Me.Controls.Add(Me.MainReturnLabel)
        Me.Controls.Add(Me.CoverPanel1)
        Me.Controls.Add(Me.CoverPanel3)
        Me.Controls.Add(Me.CoverPanel2)
        Me.Controls.Add(Me.CoverPanel0)
        Me.Controls.Add(Me.AutoPlay_Button)
        Me.Controls.Add(Me.CenterStatus_Label)
        Me.Controls.Add(Me.AmountWonCards_Label3)
        Me.Controls.Add(Me.AmountWonCards_Label2)
        Me.Controls.Add(Me.AmountWonCards_Label1)
        Me.Controls.Add(Me.AmountWonCards_Label0)
        Me.Controls.Add(Me.AmountBetCards_Label3)
        Me.Controls.Add(Me.AmountBetCards_Label2)
        Me.Controls.Add(Me.AmountBetCards_Label1)
        Me.Controls.Add(Me.AmountBetCards_Label0)
        Me.Controls.Add(Me.SpotsHitCards_Label3)
        Me.Controls.Add(Me.SpotsHitCards_Label2)
        Me.Controls.Add(Me.SpotsHitCards_Label1)
        Me.Controls.Add(Me.SpotsHitCards_Label0)
        Me.Controls.Add(Me.SpotsMarkedCards_Label3)
        Me.Controls.Add(Me.SpotsMarkedCards_Label2)
        Me.Controls.Add(Me.SpotsMarkedCards_Label1)
        Me.Controls.Add(Me.SpotsMarkedCards_Label0)
        Me.Controls.Add(Me.AmountBet_Label)
        Me.Controls.Add(Me.TotalWon_Label)
        Me.Controls.Add(Me.Credits_Label)
        Me.Controls.Add(Me.FCSeriesHeader)
        Me.Controls.Add(Me.CashOut_Button)
        Me.Controls.Add(Me.MarkCards_Button)
        Me.Controls.Add(Me.BetOne_Button)
        Me.Controls.Add(Me.BetMax_Button)
        Me.Controls.Add(Me.Start_Button)
        Me.Controls.Add(Me.MainPicBox79)
        Me.Controls.Add(Me.MainPicBox78)
        Me.Controls.Add(Me.MainPicBox77)
        Me.Controls.Add(Me.MainPicBox76)
        Me.Controls.Add(Me.MainPicBox75)
        Me.Controls.Add(Me.MainPicBox74)
        Me.Controls.Add(Me.MainPicBox73)
        Me.Controls.Add(Me.MainPicBox72)
        Me.Controls.Add(Me.MainPicBox71)
        Me.Controls.Add(Me.MainPicBox70)
        Me.Controls.Add(Me.MainPicBox69)
        Me.Controls.Add(Me.MainPicBox68)
        Me.Controls.Add(Me.MainPicBox67)
        Me.Controls.Add(Me.MainPicBox66)
        Me.Controls.Add(Me.MainPicBox65)
        Me.Controls.Add(Me.MainPicBox64)
        Me.Controls.Add(Me.MainPicBox63)
        Me.Controls.Add(Me.MainPicBox62)
        Me.Controls.Add(Me.MainPicBox61)
        Me.Controls.Add(Me.MainPicBox60)
        Me.Controls.Add(Me.MainPicBox59)
        Me.Controls.Add(Me.MainPicBox58)
        Me.Controls.Add(Me.MainPicBox57)
        Me.Controls.Add(Me.MainPicBox56)
        Me.Controls.Add(Me.MainPicBox55)
        Me.Controls.Add(Me.MainPicBox54)
        Me.Controls.Add(Me.MainPicBox53)
        Me.Controls.Add(Me.MainPicBox52)
        Me.Controls.Add(Me.MainPicBox51)
        Me.Controls.Add(Me.MainPicBox50)
        Me.Controls.Add(Me.MainPicBox49)
        Me.Controls.Add(Me.MainPicBox48)
        Me.Controls.Add(Me.MainPicBox47)
        Me.Controls.Add(Me.MainPicBox46)
        Me.Controls.Add(Me.MainPicBox45)
        Me.Controls.Add(Me.MainPicBox44)
        Me.Controls.Add(Me.MainPicBox43)
        Me.Controls.Add(Me.MainPicBox42)
        Me.Controls.Add(Me.MainPicBox41)
        Me.Controls.Add(Me.MainPicBox40)
        Me.Controls.Add(Me.MainPicBox39)
        Me.Controls.Add(Me.MainPicBox38)
        Me.Controls.Add(Me.MainPicBox37)
        Me.Controls.Add(Me.MainPicBox36)
        Me.Controls.Add(Me.MainPicBox35)
        Me.Controls.Add(Me.MainPicBox34)
        Me.Controls.Add(Me.MainPicBox33)
        Me.Controls.Add(Me.MainPicBox32)
        Me.Controls.Add(Me.MainPicBox31)
        Me.Controls.Add(Me.MainPicBox30)
        Me.Controls.Add(Me.MainPicBox29)
        Me.Controls.Add(Me.MainPicBox28)
        Me.Controls.Add(Me.MainPicBox27)
        Me.Controls.Add(Me.MainPicBox26)
        Me.Controls.Add(Me.MainPicBox25)
        Me.Controls.Add(Me.MainPicBox24)
        Me.Controls.Add(Me.MainPicBox23)
        Me.Controls.Add(Me.MainPicBox22)
        Me.Controls.Add(Me.MainPicBox21)
        Me.Controls.Add(Me.MainPicBox20)
        Me.Controls.Add(Me.MainPicBox19)
        Me.Controls.Add(Me.MainPicBox18)
        Me.Controls.Add(Me.MainPicBox17)
        Me.Controls.Add(Me.MainPicBox16)
        Me.Controls.Add(Me.MainPicBox15)
        Me.Controls.Add(Me.MainPicBox14)
        Me.Controls.Add(Me.MainPicBox13)
        Me.Controls.Add(Me.MainPicBox12)
        Me.Controls.Add(Me.MainPicBox11)
        Me.Controls.Add(Me.MainPicBox10)
        Me.Controls.Add(Me.MainPicBox9)
        Me.Controls.Add(Me.MainPicBox8)
        Me.Controls.Add(Me.MainPicBox7)
        Me.Controls.Add(Me.MainPicBox6)
        Me.Controls.Add(Me.MainPicBox5)
        Me.Controls.Add(Me.MainPicBox4)
        Me.Controls.Add(Me.MainPicBox3)
        Me.Controls.Add(Me.MainPicBox2)
        Me.Controls.Add(Me.MainPicBox1)
        Me.Controls.Add(Me.MainPicBox0)
        Me.Controls.Add(Me.MarkingDisplayCaption)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "FourCard_Frm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Four Card Keno"
        CType(Me.MainPicBox0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Start_Button, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetMax_Button, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetOne_Button, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarkCards_Button, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashOut_Button, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FCSeriesHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardLight0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardLight1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardLight2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardLight3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoPlay_Button, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoverPanel0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoverPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoverPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoverPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpeedControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarkEmOptionsImage0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarkEmOptionsImage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarkEmOptionsImage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarkEmOptionsImage3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarkEmOptionsImage4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JackPotPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AutoPlayFrame.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
