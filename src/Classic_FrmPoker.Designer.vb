<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Classic_FrmPoker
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Classic_FrmPoker))
        Me.ClassicPix0 = New System.Windows.Forms.PictureBox
        Me.ClassicPix1 = New System.Windows.Forms.PictureBox
        Me.ClassicPix2 = New System.Windows.Forms.PictureBox
        Me.ClassicPix3 = New System.Windows.Forms.PictureBox
        Me.ClassicPix4 = New System.Windows.Forms.PictureBox
        Me.ExitGameButton = New System.Windows.Forms.PictureBox
        Me.BetUpButton = New System.Windows.Forms.PictureBox
        Me.BetDownButton = New System.Windows.Forms.PictureBox
        Me.StandButton = New System.Windows.Forms.PictureBox
        Me.DealButton = New System.Windows.Forms.PictureBox
        Me.HelpButtonNew = New System.Windows.Forms.PictureBox
        Me.PlayersCashLabel = New System.Windows.Forms.Label
        Me.AmountBetLabel = New System.Windows.Forms.Label
        Me.AmountWonLabel = New System.Windows.Forms.Label
        Me.LastAmountWonLabel = New System.Windows.Forms.Label
        Me.ProgressiveLabel = New System.Windows.Forms.Label
        Me.SpeedButton = New System.Windows.Forms.PictureBox
        Me.GameTitlePic = New System.Windows.Forms.PictureBox
        Me.DisplayPic = New System.Windows.Forms.PictureBox
        Me.GameOverPic = New System.Windows.Forms.PictureBox
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.SevensBack = New System.Windows.Forms.PictureBox
        Me.PayRowSevens8 = New System.Windows.Forms.Label
        Me.PayRowSevens7 = New System.Windows.Forms.Label
        Me.PayRowSevens6 = New System.Windows.Forms.Label
        Me.PayRowSevens5 = New System.Windows.Forms.Label
        Me.PayRowSevens4 = New System.Windows.Forms.Label
        Me.PayRowSevens3 = New System.Windows.Forms.Label
        Me.PayRowSevens2 = New System.Windows.Forms.Label
        Me.PayRowSevens1 = New System.Windows.Forms.Label
        Me.PayRowSevens0 = New System.Windows.Forms.Label
        Me.DeuceBack = New System.Windows.Forms.PictureBox
        Me.PayRowDeuces0 = New System.Windows.Forms.Label
        Me.PayRowDeuces1 = New System.Windows.Forms.Label
        Me.PayRowDeuces2 = New System.Windows.Forms.Label
        Me.PayRowDeuces3 = New System.Windows.Forms.Label
        Me.PayRowDeuces4 = New System.Windows.Forms.Label
        Me.PayRowDeuces5 = New System.Windows.Forms.Label
        Me.PayRowDeuces6 = New System.Windows.Forms.Label
        Me.PayRowDeuces7 = New System.Windows.Forms.Label
        Me.PayRowDeuces8 = New System.Windows.Forms.Label
        Me.PayRowDeuces9 = New System.Windows.Forms.Label
        Me.HoldPic0 = New System.Windows.Forms.PictureBox
        Me.HoldPic1 = New System.Windows.Forms.PictureBox
        Me.HoldPic2 = New System.Windows.Forms.PictureBox
        Me.HoldPic3 = New System.Windows.Forms.PictureBox
        Me.HoldPic4 = New System.Windows.Forms.PictureBox
        Me.CardList = New System.Windows.Forms.ImageList(Me.components)
        Me.lowerone = New System.Windows.Forms.PictureBox
        Me.LowerJackpotPic = New System.Windows.Forms.PictureBox
        Me.PokerTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.ClassicPix0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassicPix1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassicPix2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassicPix3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassicPix4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExitGameButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetUpButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetDownButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StandButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DealButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HelpButtonNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpeedButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GameTitlePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DisplayPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GameOverPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SevensBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeuceBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoldPic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoldPic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoldPic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoldPic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoldPic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lowerone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LowerJackpotPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClassicPix0
        '
        Me.ClassicPix0.BackColor = System.Drawing.Color.Transparent
        Me.ClassicPix0.Location = New System.Drawing.Point(45, 300)
        Me.ClassicPix0.Name = "ClassicPix0"
        Me.ClassicPix0.Size = New System.Drawing.Size(130, 182)
        Me.ClassicPix0.TabIndex = 0
        Me.ClassicPix0.TabStop = False
        '
        'ClassicPix1
        '
        Me.ClassicPix1.BackColor = System.Drawing.Color.Transparent
        Me.ClassicPix1.Location = New System.Drawing.Point(191, 300)
        Me.ClassicPix1.Name = "ClassicPix1"
        Me.ClassicPix1.Size = New System.Drawing.Size(130, 182)
        Me.ClassicPix1.TabIndex = 1
        Me.ClassicPix1.TabStop = False
        '
        'ClassicPix2
        '
        Me.ClassicPix2.BackColor = System.Drawing.Color.Transparent
        Me.ClassicPix2.Location = New System.Drawing.Point(337, 300)
        Me.ClassicPix2.Name = "ClassicPix2"
        Me.ClassicPix2.Size = New System.Drawing.Size(130, 182)
        Me.ClassicPix2.TabIndex = 2
        Me.ClassicPix2.TabStop = False
        '
        'ClassicPix3
        '
        Me.ClassicPix3.BackColor = System.Drawing.Color.Transparent
        Me.ClassicPix3.Location = New System.Drawing.Point(483, 300)
        Me.ClassicPix3.Name = "ClassicPix3"
        Me.ClassicPix3.Size = New System.Drawing.Size(130, 182)
        Me.ClassicPix3.TabIndex = 3
        Me.ClassicPix3.TabStop = False
        '
        'ClassicPix4
        '
        Me.ClassicPix4.BackColor = System.Drawing.Color.Transparent
        Me.ClassicPix4.Location = New System.Drawing.Point(629, 300)
        Me.ClassicPix4.Name = "ClassicPix4"
        Me.ClassicPix4.Size = New System.Drawing.Size(130, 182)
        Me.ClassicPix4.TabIndex = 4
        Me.ClassicPix4.TabStop = False
        '
        'ExitGameButton
        '
        Me.ExitGameButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitGameButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ExitGameButton.Location = New System.Drawing.Point(590, 163)
        Me.ExitGameButton.Name = "ExitGameButton"
        Me.ExitGameButton.Size = New System.Drawing.Size(95, 66)
        Me.ExitGameButton.TabIndex = 5
        Me.ExitGameButton.TabStop = False
        '
        'BetUpButton
        '
        Me.BetUpButton.BackColor = System.Drawing.Color.Transparent
        Me.BetUpButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BetUpButton.Location = New System.Drawing.Point(683, 95)
        Me.BetUpButton.Name = "BetUpButton"
        Me.BetUpButton.Size = New System.Drawing.Size(95, 66)
        Me.BetUpButton.TabIndex = 6
        Me.BetUpButton.TabStop = False
        '
        'BetDownButton
        '
        Me.BetDownButton.BackColor = System.Drawing.Color.Transparent
        Me.BetDownButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BetDownButton.Location = New System.Drawing.Point(686, 163)
        Me.BetDownButton.Name = "BetDownButton"
        Me.BetDownButton.Size = New System.Drawing.Size(95, 66)
        Me.BetDownButton.TabIndex = 7
        Me.BetDownButton.TabStop = False
        '
        'StandButton
        '
        Me.StandButton.BackColor = System.Drawing.Color.Transparent
        Me.StandButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StandButton.Location = New System.Drawing.Point(26, 504)
        Me.StandButton.Name = "StandButton"
        Me.StandButton.Size = New System.Drawing.Size(95, 66)
        Me.StandButton.TabIndex = 8
        Me.StandButton.TabStop = False
        '
        'DealButton
        '
        Me.DealButton.BackColor = System.Drawing.Color.Transparent
        Me.DealButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.DealButton.Location = New System.Drawing.Point(565, 503)
        Me.DealButton.Name = "DealButton"
        Me.DealButton.Size = New System.Drawing.Size(216, 66)
        Me.DealButton.TabIndex = 9
        Me.DealButton.TabStop = False
        '
        'HelpButtonNew
        '
        Me.HelpButtonNew.BackColor = System.Drawing.Color.Transparent
        Me.HelpButtonNew.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.HelpButtonNew.Location = New System.Drawing.Point(587, 95)
        Me.HelpButtonNew.Name = "HelpButtonNew"
        Me.HelpButtonNew.Size = New System.Drawing.Size(95, 66)
        Me.HelpButtonNew.TabIndex = 10
        Me.HelpButtonNew.TabStop = False
        '
        'PlayersCashLabel
        '
        Me.PlayersCashLabel.BackColor = System.Drawing.Color.Transparent
        Me.PlayersCashLabel.Font = New System.Drawing.Font("Comic Sans MS", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayersCashLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PlayersCashLabel.Location = New System.Drawing.Point(395, 110)
        Me.PlayersCashLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.PlayersCashLabel.Name = "PlayersCashLabel"
        Me.PlayersCashLabel.Size = New System.Drawing.Size(167, 29)
        Me.PlayersCashLabel.TabIndex = 11
        Me.PlayersCashLabel.Text = "0.00"
        '
        'AmountBetLabel
        '
        Me.AmountBetLabel.BackColor = System.Drawing.Color.Transparent
        Me.AmountBetLabel.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountBetLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AmountBetLabel.Location = New System.Drawing.Point(469, 147)
        Me.AmountBetLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.AmountBetLabel.Name = "AmountBetLabel"
        Me.AmountBetLabel.Size = New System.Drawing.Size(93, 29)
        Me.AmountBetLabel.TabIndex = 12
        Me.AmountBetLabel.Text = "0.00"
        Me.AmountBetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmountWonLabel
        '
        Me.AmountWonLabel.BackColor = System.Drawing.Color.Transparent
        Me.AmountWonLabel.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountWonLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AmountWonLabel.Location = New System.Drawing.Point(469, 191)
        Me.AmountWonLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.AmountWonLabel.Name = "AmountWonLabel"
        Me.AmountWonLabel.Size = New System.Drawing.Size(93, 21)
        Me.AmountWonLabel.TabIndex = 13
        Me.AmountWonLabel.Text = "0.00"
        Me.AmountWonLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LastAmountWonLabel
        '
        Me.LastAmountWonLabel.BackColor = System.Drawing.Color.Transparent
        Me.LastAmountWonLabel.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastAmountWonLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LastAmountWonLabel.Location = New System.Drawing.Point(469, 210)
        Me.LastAmountWonLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.LastAmountWonLabel.Name = "LastAmountWonLabel"
        Me.LastAmountWonLabel.Size = New System.Drawing.Size(93, 21)
        Me.LastAmountWonLabel.TabIndex = 14
        Me.LastAmountWonLabel.Text = "0.00"
        Me.LastAmountWonLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressiveLabel
        '
        Me.ProgressiveLabel.BackColor = System.Drawing.Color.Transparent
        Me.ProgressiveLabel.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgressiveLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ProgressiveLabel.Location = New System.Drawing.Point(160, 2)
        Me.ProgressiveLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.ProgressiveLabel.Name = "ProgressiveLabel"
        Me.ProgressiveLabel.Size = New System.Drawing.Size(185, 21)
        Me.ProgressiveLabel.TabIndex = 15
        Me.ProgressiveLabel.Text = "0.00"
        Me.ProgressiveLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SpeedButton
        '
        Me.SpeedButton.BackColor = System.Drawing.Color.Transparent
        Me.SpeedButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SpeedButton.Location = New System.Drawing.Point(586, 66)
        Me.SpeedButton.Name = "SpeedButton"
        Me.SpeedButton.Size = New System.Drawing.Size(202, 23)
        Me.SpeedButton.TabIndex = 16
        Me.SpeedButton.TabStop = False
        '
        'GameTitlePic
        '
        Me.GameTitlePic.BackColor = System.Drawing.Color.Transparent
        Me.GameTitlePic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GameTitlePic.Location = New System.Drawing.Point(351, 5)
        Me.GameTitlePic.Name = "GameTitlePic"
        Me.GameTitlePic.Size = New System.Drawing.Size(430, 48)
        Me.GameTitlePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.GameTitlePic.TabIndex = 17
        Me.GameTitlePic.TabStop = False
        '
        'DisplayPic
        '
        Me.DisplayPic.BackColor = System.Drawing.Color.Transparent
        Me.DisplayPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.DisplayPic.Location = New System.Drawing.Point(122, 506)
        Me.DisplayPic.Name = "DisplayPic"
        Me.DisplayPic.Size = New System.Drawing.Size(437, 63)
        Me.DisplayPic.TabIndex = 18
        Me.DisplayPic.TabStop = False
        '
        'GameOverPic
        '
        Me.GameOverPic.BackColor = System.Drawing.Color.Transparent
        Me.GameOverPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GameOverPic.Location = New System.Drawing.Point(342, 235)
        Me.GameOverPic.Name = "GameOverPic"
        Me.GameOverPic.Size = New System.Drawing.Size(446, 32)
        Me.GameOverPic.TabIndex = 19
        Me.GameOverPic.TabStop = False
        '
        'MessageLabel
        '
        Me.MessageLabel.BackColor = System.Drawing.Color.Transparent
        Me.MessageLabel.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MessageLabel.Location = New System.Drawing.Point(31, 235)
        Me.MessageLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(290, 29)
        Me.MessageLabel.TabIndex = 20
        Me.MessageLabel.Text = "0.00"
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SevensBack
        '
        Me.SevensBack.Image = My.Resources.TripleyPayBack
        Me.SevensBack.Location = New System.Drawing.Point(20, 24)
        Me.SevensBack.Name = "SevensBack"
        Me.SevensBack.Size = New System.Drawing.Size(308, 214)
        Me.SevensBack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SevensBack.TabIndex = 23
        Me.SevensBack.TabStop = False
        Me.SevensBack.Visible = False
        '
        'PayRowSevens8
        '
        Me.PayRowSevens8.BackColor = System.Drawing.Color.Transparent
        Me.PayRowSevens8.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayRowSevens8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PayRowSevens8.Location = New System.Drawing.Point(231, 32)
        Me.PayRowSevens8.Margin = New System.Windows.Forms.Padding(0)
        Me.PayRowSevens8.Name = "PayRowSevens8"
        Me.PayRowSevens8.Size = New System.Drawing.Size(85, 21)
        Me.PayRowSevens8.TabIndex = 25
        Me.PayRowSevens8.Text = "5,000.00"
        Me.PayRowSevens8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PayRowSevens8.Visible = False
        '
        'PayRowSevens7
        '
        Me.PayRowSevens7.BackColor = System.Drawing.Color.Transparent
        Me.PayRowSevens7.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayRowSevens7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PayRowSevens7.Location = New System.Drawing.Point(231, 55)
        Me.PayRowSevens7.Margin = New System.Windows.Forms.Padding(0)
        Me.PayRowSevens7.Name = "PayRowSevens7"
        Me.PayRowSevens7.Size = New System.Drawing.Size(85, 21)
        Me.PayRowSevens7.TabIndex = 26
        Me.PayRowSevens7.Text = "5,000.00"
        Me.PayRowSevens7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PayRowSevens7.Visible = False
        '
        'PayRowSevens6
        '
        Me.PayRowSevens6.BackColor = System.Drawing.Color.Transparent
        Me.PayRowSevens6.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayRowSevens6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PayRowSevens6.Location = New System.Drawing.Point(231, 76)
        Me.PayRowSevens6.Margin = New System.Windows.Forms.Padding(0)
        Me.PayRowSevens6.Name = "PayRowSevens6"
        Me.PayRowSevens6.Size = New System.Drawing.Size(85, 21)
        Me.PayRowSevens6.TabIndex = 27
        Me.PayRowSevens6.Text = "5,000.00"
        Me.PayRowSevens6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PayRowSevens6.Visible = False
        '
        'PayRowSevens5
        '
        Me.PayRowSevens5.BackColor = System.Drawing.Color.Transparent
        Me.PayRowSevens5.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayRowSevens5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PayRowSevens5.Location = New System.Drawing.Point(231, 97)
        Me.PayRowSevens5.Margin = New System.Windows.Forms.Padding(0)
        Me.PayRowSevens5.Name = "PayRowSevens5"
        Me.PayRowSevens5.Size = New System.Drawing.Size(85, 21)
        Me.PayRowSevens5.TabIndex = 28
        Me.PayRowSevens5.Text = "5,000.00"
        Me.PayRowSevens5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PayRowSevens5.Visible = False
        '
        'PayRowSevens4
        '
        Me.PayRowSevens4.BackColor = System.Drawing.Color.Transparent
        Me.PayRowSevens4.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayRowSevens4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PayRowSevens4.Location = New System.Drawing.Point(231, 119)
        Me.PayRowSevens4.Margin = New System.Windows.Forms.Padding(0)
        Me.PayRowSevens4.Name = "PayRowSevens4"
        Me.PayRowSevens4.Size = New System.Drawing.Size(85, 21)
        Me.PayRowSevens4.TabIndex = 29
        Me.PayRowSevens4.Text = "5,000.00"
        Me.PayRowSevens4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PayRowSevens4.Visible = False
        '
        'PayRowSevens3
        '
        Me.PayRowSevens3.BackColor = System.Drawing.Color.Transparent
        Me.PayRowSevens3.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayRowSevens3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PayRowSevens3.Location = New System.Drawing.Point(231, 141)
        Me.PayRowSevens3.Margin = New System.Windows.Forms.Padding(0)
        Me.PayRowSevens3.Name = "PayRowSevens3"
        Me.PayRowSevens3.Size = New System.Drawing.Size(85, 21)
        Me.PayRowSevens3.TabIndex = 30
        Me.PayRowSevens3.Text = "5,000.00"
        Me.PayRowSevens3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PayRowSevens3.Visible = False
        '
        'PayRowSevens2
        '
        Me.PayRowSevens2.BackColor = System.Drawing.Color.Transparent
        Me.PayRowSevens2.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayRowSevens2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PayRowSevens2.Location = New System.Drawing.Point(231, 163)
        Me.PayRowSevens2.Margin = New System.Windows.Forms.Padding(0)
        Me.PayRowSevens2.Name = "PayRowSevens2"
        Me.PayRowSevens2.Size = New System.Drawing.Size(85, 21)
        Me.PayRowSevens2.TabIndex = 31
        Me.PayRowSevens2.Text = "5,000.00"
        Me.PayRowSevens2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PayRowSevens2.Visible = False
        '
        'PayRowSevens1
        '
        Me.PayRowSevens1.BackColor = System.Drawing.Color.Transparent
        Me.PayRowSevens1.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayRowSevens1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PayRowSevens1.Location = New System.Drawing.Point(231, 184)
        Me.PayRowSevens1.Margin = New System.Windows.Forms.Padding(0)
        Me.PayRowSevens1.Name = "PayRowSevens1"
        Me.PayRowSevens1.Size = New System.Drawing.Size(85, 21)
        Me.PayRowSevens1.TabIndex = 32
        Me.PayRowSevens1.Text = "5,000.00"
        Me.PayRowSevens1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PayRowSevens1.Visible = False
        '
        'PayRowSevens0
        '
        Me.PayRowSevens0.BackColor = System.Drawing.Color.Transparent
        Me.PayRowSevens0.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayRowSevens0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PayRowSevens0.Location = New System.Drawing.Point(231, 207)
        Me.PayRowSevens0.Margin = New System.Windows.Forms.Padding(0)
        Me.PayRowSevens0.Name = "PayRowSevens0"
        Me.PayRowSevens0.Size = New System.Drawing.Size(85, 21)
        Me.PayRowSevens0.TabIndex = 33
        Me.PayRowSevens0.Text = "5,000.00"
        Me.PayRowSevens0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PayRowSevens0.Visible = False
        '
        'DeuceBack
        '
        Me.DeuceBack.Image = My.Resources.DeucesWildPayBack
        Me.DeuceBack.Location = New System.Drawing.Point(20, 24)
        Me.DeuceBack.Name = "DeuceBack"
        Me.DeuceBack.Size = New System.Drawing.Size(308, 214)
        Me.DeuceBack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.DeuceBack.TabIndex = 34
        Me.DeuceBack.TabStop = False
        Me.DeuceBack.Visible = False
        '
        'PayRowDeuces0
        '
        Me.PayRowDeuces0.BackColor = System.Drawing.Color.Transparent
        Me.PayRowDeuces0.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayRowDeuces0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PayRowDeuces0.Location = New System.Drawing.Point(231, 210)
        Me.PayRowDeuces0.Margin = New System.Windows.Forms.Padding(0)
        Me.PayRowDeuces0.Name = "PayRowDeuces0"
        Me.PayRowDeuces0.Size = New System.Drawing.Size(85, 21)
        Me.PayRowDeuces0.TabIndex = 35
        Me.PayRowDeuces0.Text = "5,000.00"
        Me.PayRowDeuces0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PayRowDeuces0.Visible = False
        '
        'PayRowDeuces1
        '
        Me.PayRowDeuces1.BackColor = System.Drawing.Color.Transparent
        Me.PayRowDeuces1.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayRowDeuces1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PayRowDeuces1.Location = New System.Drawing.Point(231, 191)
        Me.PayRowDeuces1.Margin = New System.Windows.Forms.Padding(0)
        Me.PayRowDeuces1.Name = "PayRowDeuces1"
        Me.PayRowDeuces1.Size = New System.Drawing.Size(85, 21)
        Me.PayRowDeuces1.TabIndex = 36
        Me.PayRowDeuces1.Text = "5,000.00"
        Me.PayRowDeuces1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PayRowDeuces1.Visible = False
        '
        'PayRowDeuces2
        '
        Me.PayRowDeuces2.BackColor = System.Drawing.Color.Transparent
        Me.PayRowDeuces2.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayRowDeuces2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PayRowDeuces2.Location = New System.Drawing.Point(231, 171)
        Me.PayRowDeuces2.Margin = New System.Windows.Forms.Padding(0)
        Me.PayRowDeuces2.Name = "PayRowDeuces2"
        Me.PayRowDeuces2.Size = New System.Drawing.Size(85, 21)
        Me.PayRowDeuces2.TabIndex = 37
        Me.PayRowDeuces2.Text = "5,000.00"
        Me.PayRowDeuces2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PayRowDeuces2.Visible = False
        '
        'PayRowDeuces3
        '
        Me.PayRowDeuces3.BackColor = System.Drawing.Color.Transparent
        Me.PayRowDeuces3.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayRowDeuces3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PayRowDeuces3.Location = New System.Drawing.Point(231, 151)
        Me.PayRowDeuces3.Margin = New System.Windows.Forms.Padding(0)
        Me.PayRowDeuces3.Name = "PayRowDeuces3"
        Me.PayRowDeuces3.Size = New System.Drawing.Size(85, 21)
        Me.PayRowDeuces3.TabIndex = 38
        Me.PayRowDeuces3.Text = "5,000.00"
        Me.PayRowDeuces3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PayRowDeuces3.Visible = False
        '
        'PayRowDeuces4
        '
        Me.PayRowDeuces4.BackColor = System.Drawing.Color.Transparent
        Me.PayRowDeuces4.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayRowDeuces4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PayRowDeuces4.Location = New System.Drawing.Point(231, 131)
        Me.PayRowDeuces4.Margin = New System.Windows.Forms.Padding(0)
        Me.PayRowDeuces4.Name = "PayRowDeuces4"
        Me.PayRowDeuces4.Size = New System.Drawing.Size(85, 21)
        Me.PayRowDeuces4.TabIndex = 39
        Me.PayRowDeuces4.Text = "5,000.00"
        Me.PayRowDeuces4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PayRowDeuces4.Visible = False
        '
        'PayRowDeuces5
        '
        Me.PayRowDeuces5.BackColor = System.Drawing.Color.Transparent
        Me.PayRowDeuces5.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayRowDeuces5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PayRowDeuces5.Location = New System.Drawing.Point(231, 110)
        Me.PayRowDeuces5.Margin = New System.Windows.Forms.Padding(0)
        Me.PayRowDeuces5.Name = "PayRowDeuces5"
        Me.PayRowDeuces5.Size = New System.Drawing.Size(85, 21)
        Me.PayRowDeuces5.TabIndex = 40
        Me.PayRowDeuces5.Text = "5,000.00"
        Me.PayRowDeuces5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PayRowDeuces5.Visible = False
        '
        'PayRowDeuces6
        '
        Me.PayRowDeuces6.BackColor = System.Drawing.Color.Transparent
        Me.PayRowDeuces6.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayRowDeuces6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PayRowDeuces6.Location = New System.Drawing.Point(231, 91)
        Me.PayRowDeuces6.Margin = New System.Windows.Forms.Padding(0)
        Me.PayRowDeuces6.Name = "PayRowDeuces6"
        Me.PayRowDeuces6.Size = New System.Drawing.Size(85, 21)
        Me.PayRowDeuces6.TabIndex = 41
        Me.PayRowDeuces6.Text = "5,000.00"
        Me.PayRowDeuces6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PayRowDeuces6.Visible = False
        '
        'PayRowDeuces7
        '
        Me.PayRowDeuces7.BackColor = System.Drawing.Color.Transparent
        Me.PayRowDeuces7.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayRowDeuces7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PayRowDeuces7.Location = New System.Drawing.Point(231, 71)
        Me.PayRowDeuces7.Margin = New System.Windows.Forms.Padding(0)
        Me.PayRowDeuces7.Name = "PayRowDeuces7"
        Me.PayRowDeuces7.Size = New System.Drawing.Size(85, 21)
        Me.PayRowDeuces7.TabIndex = 42
        Me.PayRowDeuces7.Text = "5,000.00"
        Me.PayRowDeuces7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PayRowDeuces7.Visible = False
        '
        'PayRowDeuces8
        '
        Me.PayRowDeuces8.BackColor = System.Drawing.Color.Transparent
        Me.PayRowDeuces8.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayRowDeuces8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PayRowDeuces8.Location = New System.Drawing.Point(231, 50)
        Me.PayRowDeuces8.Margin = New System.Windows.Forms.Padding(0)
        Me.PayRowDeuces8.Name = "PayRowDeuces8"
        Me.PayRowDeuces8.Size = New System.Drawing.Size(85, 21)
        Me.PayRowDeuces8.TabIndex = 43
        Me.PayRowDeuces8.Text = "5,000.00"
        Me.PayRowDeuces8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PayRowDeuces8.Visible = False
        '
        'PayRowDeuces9
        '
        Me.PayRowDeuces9.BackColor = System.Drawing.Color.Transparent
        Me.PayRowDeuces9.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayRowDeuces9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PayRowDeuces9.Location = New System.Drawing.Point(231, 30)
        Me.PayRowDeuces9.Margin = New System.Windows.Forms.Padding(0)
        Me.PayRowDeuces9.Name = "PayRowDeuces9"
        Me.PayRowDeuces9.Size = New System.Drawing.Size(85, 21)
        Me.PayRowDeuces9.TabIndex = 44
        Me.PayRowDeuces9.Text = "5,000.00"
        Me.PayRowDeuces9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PayRowDeuces9.Visible = False
        '
        'HoldPic0
        '
        Me.HoldPic0.BackColor = System.Drawing.Color.Transparent
        Me.HoldPic0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.HoldPic0.Location = New System.Drawing.Point(56, 267)
        Me.HoldPic0.Name = "HoldPic0"
        Me.HoldPic0.Size = New System.Drawing.Size(110, 29)
        Me.HoldPic0.TabIndex = 45
        Me.HoldPic0.TabStop = False
        '
        'HoldPic1
        '
        Me.HoldPic1.BackColor = System.Drawing.Color.Transparent
        Me.HoldPic1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.HoldPic1.Location = New System.Drawing.Point(201, 267)
        Me.HoldPic1.Name = "HoldPic1"
        Me.HoldPic1.Size = New System.Drawing.Size(110, 29)
        Me.HoldPic1.TabIndex = 46
        Me.HoldPic1.TabStop = False
        '
        'HoldPic2
        '
        Me.HoldPic2.BackColor = System.Drawing.Color.Transparent
        Me.HoldPic2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.HoldPic2.Location = New System.Drawing.Point(347, 267)
        Me.HoldPic2.Name = "HoldPic2"
        Me.HoldPic2.Size = New System.Drawing.Size(110, 29)
        Me.HoldPic2.TabIndex = 47
        Me.HoldPic2.TabStop = False
        '
        'HoldPic3
        '
        Me.HoldPic3.BackColor = System.Drawing.Color.Transparent
        Me.HoldPic3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.HoldPic3.Location = New System.Drawing.Point(493, 267)
        Me.HoldPic3.Name = "HoldPic3"
        Me.HoldPic3.Size = New System.Drawing.Size(110, 29)
        Me.HoldPic3.TabIndex = 48
        Me.HoldPic3.TabStop = False
        '
        'HoldPic4
        '
        Me.HoldPic4.BackColor = System.Drawing.Color.Transparent
        Me.HoldPic4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.HoldPic4.Location = New System.Drawing.Point(639, 267)
        Me.HoldPic4.Name = "HoldPic4"
        Me.HoldPic4.Size = New System.Drawing.Size(110, 29)
        Me.HoldPic4.TabIndex = 49
        Me.HoldPic4.TabStop = False
        '
        'CardList
        '
        Me.CardList.ImageStream = CType(resources.GetObject("CardList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.CardList.TransparentColor = System.Drawing.Color.Transparent
        Me.CardList.Images.SetKeyName(0, "2h.bmp")
        Me.CardList.Images.SetKeyName(1, "3h.bmp")
        Me.CardList.Images.SetKeyName(2, "4h.bmp")
        Me.CardList.Images.SetKeyName(3, "5h.bmp")
        Me.CardList.Images.SetKeyName(4, "6h.bmp")
        Me.CardList.Images.SetKeyName(5, "Triple7Heart copy.bmp")
        Me.CardList.Images.SetKeyName(6, "8h.bmp")
        Me.CardList.Images.SetKeyName(7, "9h.bmp")
        Me.CardList.Images.SetKeyName(8, "10h.bmp")
        Me.CardList.Images.SetKeyName(9, "jh.bmp")
        Me.CardList.Images.SetKeyName(10, "qh.bmp")
        Me.CardList.Images.SetKeyName(11, "kh.bmp")
        Me.CardList.Images.SetKeyName(12, "ah.bmp")
        Me.CardList.Images.SetKeyName(13, "2d.bmp")
        Me.CardList.Images.SetKeyName(14, "3d.bmp")
        Me.CardList.Images.SetKeyName(15, "4d.bmp")
        Me.CardList.Images.SetKeyName(16, "5d.bmp")
        Me.CardList.Images.SetKeyName(17, "6d.bmp")
        Me.CardList.Images.SetKeyName(18, "Triple7Diamond copy.bmp")
        Me.CardList.Images.SetKeyName(19, "8d.bmp")
        Me.CardList.Images.SetKeyName(20, "9d.bmp")
        Me.CardList.Images.SetKeyName(21, "10d.bmp")
        Me.CardList.Images.SetKeyName(22, "jd.bmp")
        Me.CardList.Images.SetKeyName(23, "qd.bmp")
        Me.CardList.Images.SetKeyName(24, "kd.bmp")
        Me.CardList.Images.SetKeyName(25, "ad.bmp")
        Me.CardList.Images.SetKeyName(26, "2s.bmp")
        Me.CardList.Images.SetKeyName(27, "3s.bmp")
        Me.CardList.Images.SetKeyName(28, "4s.bmp")
        Me.CardList.Images.SetKeyName(29, "5s.bmp")
        Me.CardList.Images.SetKeyName(30, "6s.bmp")
        Me.CardList.Images.SetKeyName(31, "Triple7Spade copy.bmp")
        Me.CardList.Images.SetKeyName(32, "8s.bmp")
        Me.CardList.Images.SetKeyName(33, "9s.bmp")
        Me.CardList.Images.SetKeyName(34, "10s.bmp")
        Me.CardList.Images.SetKeyName(35, "js.bmp")
        Me.CardList.Images.SetKeyName(36, "qs.bmp")
        Me.CardList.Images.SetKeyName(37, "ks.bmp")
        Me.CardList.Images.SetKeyName(38, "as.bmp")
        Me.CardList.Images.SetKeyName(39, "2c.bmp")
        Me.CardList.Images.SetKeyName(40, "3c.bmp")
        Me.CardList.Images.SetKeyName(41, "4c.bmp")
        Me.CardList.Images.SetKeyName(42, "5c.bmp")
        Me.CardList.Images.SetKeyName(43, "6c.bmp")
        Me.CardList.Images.SetKeyName(44, "Triple7Club copy.bmp")
        Me.CardList.Images.SetKeyName(45, "8c.bmp")
        Me.CardList.Images.SetKeyName(46, "9c.bmp")
        Me.CardList.Images.SetKeyName(47, "10c.bmp")
        Me.CardList.Images.SetKeyName(48, "jc.bmp")
        Me.CardList.Images.SetKeyName(49, "qc.bmp")
        Me.CardList.Images.SetKeyName(50, "kc.bmp")
        Me.CardList.Images.SetKeyName(51, "ac.bmp")
        Me.CardList.Images.SetKeyName(52, "7h.bmp")
        Me.CardList.Images.SetKeyName(53, "7d.bmp")
        Me.CardList.Images.SetKeyName(54, "7s.bmp")
        Me.CardList.Images.SetKeyName(55, "7c.bmp")
        Me.CardList.Images.SetKeyName(56, "2hWILD.bmp")
        Me.CardList.Images.SetKeyName(57, "2dWILD.bmp")
        Me.CardList.Images.SetKeyName(58, "2sWILD.bmp")
        Me.CardList.Images.SetKeyName(59, "2cWILD.bmp")
        Me.CardList.Images.SetKeyName(60, "joker.bmp")
        Me.CardList.Images.SetKeyName(61, "joker.bmp")
        '
        'lowerone
        '
        Me.lowerone.Location = New System.Drawing.Point(3, 267)
        Me.lowerone.Name = "lowerone"
        Me.lowerone.Size = New System.Drawing.Size(25, 52)
        Me.lowerone.TabIndex = 52
        Me.lowerone.TabStop = False
        Me.lowerone.Visible = False
        '
        'LowerJackpotPic
        '
        Me.LowerJackpotPic.Image = CType(resources.GetObject("LowerJackpotPic.Image"), System.Drawing.Image)
        Me.LowerJackpotPic.Location = New System.Drawing.Point(100, 571)
        Me.LowerJackpotPic.Name = "LowerJackpotPic"
        Me.LowerJackpotPic.Size = New System.Drawing.Size(605, 18)
        Me.LowerJackpotPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.LowerJackpotPic.TabIndex = 60
        Me.LowerJackpotPic.TabStop = False
        Me.LowerJackpotPic.Visible = False
        '
        'PokerTimer
        '
        Me.PokerTimer.Interval = 850
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.MinimizeButton
        Me.PictureBox1.Location = New System.Drawing.Point(703, 579)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(96, 18)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 298
        Me.PictureBox1.TabStop = False
        '
        'Classic_FrmPoker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.PokerBack
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LowerJackpotPic)
        Me.Controls.Add(Me.lowerone)
        Me.Controls.Add(Me.PayRowDeuces9)
        Me.Controls.Add(Me.PayRowDeuces8)
        Me.Controls.Add(Me.PayRowDeuces7)
        Me.Controls.Add(Me.PayRowDeuces6)
        Me.Controls.Add(Me.PayRowDeuces5)
        Me.Controls.Add(Me.PayRowDeuces4)
        Me.Controls.Add(Me.PayRowDeuces3)
        Me.Controls.Add(Me.PayRowDeuces2)
        Me.Controls.Add(Me.PayRowDeuces1)
        Me.Controls.Add(Me.PayRowDeuces0)
        Me.Controls.Add(Me.HoldPic4)
        Me.Controls.Add(Me.HoldPic3)
        Me.Controls.Add(Me.HoldPic2)
        Me.Controls.Add(Me.HoldPic1)
        Me.Controls.Add(Me.HoldPic0)
        Me.Controls.Add(Me.PayRowSevens0)
        Me.Controls.Add(Me.PayRowSevens1)
        Me.Controls.Add(Me.PayRowSevens2)
        Me.Controls.Add(Me.PayRowSevens3)
        Me.Controls.Add(Me.PayRowSevens4)
        Me.Controls.Add(Me.PayRowSevens5)
        Me.Controls.Add(Me.PayRowSevens6)
        Me.Controls.Add(Me.PayRowSevens7)
        Me.Controls.Add(Me.PayRowSevens8)
        Me.Controls.Add(Me.SevensBack)
        Me.Controls.Add(Me.MessageLabel)
        Me.Controls.Add(Me.GameOverPic)
        Me.Controls.Add(Me.DisplayPic)
        Me.Controls.Add(Me.GameTitlePic)
        Me.Controls.Add(Me.SpeedButton)
        Me.Controls.Add(Me.ProgressiveLabel)
        Me.Controls.Add(Me.LastAmountWonLabel)
        Me.Controls.Add(Me.AmountWonLabel)
        Me.Controls.Add(Me.AmountBetLabel)
        Me.Controls.Add(Me.PlayersCashLabel)
        Me.Controls.Add(Me.HelpButtonNew)
        Me.Controls.Add(Me.DealButton)
        Me.Controls.Add(Me.StandButton)
        Me.Controls.Add(Me.BetDownButton)
        Me.Controls.Add(Me.BetUpButton)
        Me.Controls.Add(Me.ExitGameButton)
        Me.Controls.Add(Me.ClassicPix4)
        Me.Controls.Add(Me.ClassicPix3)
        Me.Controls.Add(Me.ClassicPix2)
        Me.Controls.Add(Me.ClassicPix1)
        Me.Controls.Add(Me.ClassicPix0)
        Me.Controls.Add(Me.DeuceBack)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Classic_FrmPoker"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Classic_FrmPoker"
        CType(Me.ClassicPix0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassicPix1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassicPix2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassicPix3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassicPix4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExitGameButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetUpButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BetDownButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StandButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DealButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HelpButtonNew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpeedButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GameTitlePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DisplayPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GameOverPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SevensBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeuceBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoldPic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoldPic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoldPic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoldPic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoldPic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lowerone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LowerJackpotPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ClassicPix0 As System.Windows.Forms.PictureBox
    Friend WithEvents ClassicPix1 As System.Windows.Forms.PictureBox
    Friend WithEvents ClassicPix2 As System.Windows.Forms.PictureBox
    Friend WithEvents ClassicPix3 As System.Windows.Forms.PictureBox
    Friend WithEvents ClassicPix4 As System.Windows.Forms.PictureBox
    Friend WithEvents ExitGameButton As System.Windows.Forms.PictureBox
    Friend WithEvents BetUpButton As System.Windows.Forms.PictureBox
    Friend WithEvents BetDownButton As System.Windows.Forms.PictureBox
    Friend WithEvents StandButton As System.Windows.Forms.PictureBox
    Friend WithEvents DealButton As System.Windows.Forms.PictureBox
    Friend WithEvents HelpButtonNew As System.Windows.Forms.PictureBox
    Friend WithEvents PlayersCashLabel As System.Windows.Forms.Label
    Friend WithEvents AmountBetLabel As System.Windows.Forms.Label
    Friend WithEvents AmountWonLabel As System.Windows.Forms.Label
    Friend WithEvents LastAmountWonLabel As System.Windows.Forms.Label
    Friend WithEvents ProgressiveLabel As System.Windows.Forms.Label
    Friend WithEvents SpeedButton As System.Windows.Forms.PictureBox
    Friend WithEvents GameTitlePic As System.Windows.Forms.PictureBox
    Friend WithEvents DisplayPic As System.Windows.Forms.PictureBox
    Friend WithEvents GameOverPic As PictureBox
    Friend WithEvents MessageLabel As Label
    Friend WithEvents SevensBack As PictureBox
    Friend WithEvents PayRowSevens8 As Label
    Friend WithEvents PayRowSevens7 As Label
    Friend WithEvents PayRowSevens6 As Label
    Friend WithEvents PayRowSevens5 As Label
    Friend WithEvents PayRowSevens4 As Label
    Friend WithEvents PayRowSevens3 As Label
    Friend WithEvents PayRowSevens2 As Label
    Friend WithEvents PayRowSevens1 As Label
    Friend WithEvents PayRowSevens0 As Label
    Friend WithEvents DeuceBack As PictureBox
    Friend WithEvents PayRowDeuces0 As Label
    Friend WithEvents PayRowDeuces1 As Label
    Friend WithEvents PayRowDeuces2 As Label
    Friend WithEvents PayRowDeuces3 As Label
    Friend WithEvents PayRowDeuces4 As Label
    Friend WithEvents PayRowDeuces5 As Label
    Friend WithEvents PayRowDeuces6 As Label
    Friend WithEvents PayRowDeuces7 As Label
    Friend WithEvents PayRowDeuces8 As Label
    Friend WithEvents PayRowDeuces9 As Label
    Friend WithEvents HoldPic0 As PictureBox
    Friend WithEvents HoldPic1 As PictureBox
    Friend WithEvents HoldPic2 As PictureBox
    Friend WithEvents HoldPic3 As PictureBox
    Friend WithEvents HoldPic4 As PictureBox
    Friend WithEvents CardList As System.Windows.Forms.ImageList
    Friend WithEvents lowerone As System.Windows.Forms.PictureBox
    Friend WithEvents LowerJackpotPic As System.Windows.Forms.PictureBox
    Friend WithEvents PokerTimer As Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
