Partial Class Classic_FrmMultiPoker
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Classic_FrmMultiPoker))
        '
        'SmallCardPicBox179
        '
        Me.SmallCardPicBox179.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox179.TabIndex = 179
        Me.SmallCardPicBox179.TabStop = False
        '
        'SmallCardPicBox178
        '
        Me.SmallCardPicBox178.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox178.Location = New System.Drawing.Point(80, 244)
        Me.SmallCardPicBox178.Name = "SmallCardPicBox178"
        Me.SmallCardPicBox178.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox178.TabIndex = 178
        Me.SmallCardPicBox178.TabStop = False
        '
        'SmallCardPicBox177
        '
        Me.SmallCardPicBox177.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox177.Location = New System.Drawing.Point(61, 244)
        Me.SmallCardPicBox177.Name = "SmallCardPicBox177"
        Me.SmallCardPicBox177.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox177.TabIndex = 177
        Me.SmallCardPicBox177.TabStop = False
        '
        'SmallCardPicBox176
        '
        Me.SmallCardPicBox176.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox176.Location = New System.Drawing.Point(42, 244)
        Me.SmallCardPicBox176.Name = "SmallCardPicBox176"
        Me.SmallCardPicBox176.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox176.TabIndex = 176
        Me.SmallCardPicBox176.TabStop = False
        '
        'SmallCardPicBox175
        '
        Me.SmallCardPicBox175.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox175.Location = New System.Drawing.Point(23, 244)
        Me.SmallCardPicBox175.Name = "SmallCardPicBox175"
        Me.SmallCardPicBox175.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox175.TabIndex = 175
        Me.SmallCardPicBox175.TabStop = False
        '
        'SmallCardPicBox244
        '
        Me.SmallCardPicBox244.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox244.Location = New System.Drawing.Point(758, 289)
        Me.SmallCardPicBox244.Name = "SmallCardPicBox244"
        Me.SmallCardPicBox244.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox244.TabIndex = 244
        Me.SmallCardPicBox244.TabStop = False
        '
        'SmallCardPicBox243
        '
        Me.SmallCardPicBox243.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox243.Location = New System.Drawing.Point(739, 289)
        Me.SmallCardPicBox243.Name = "SmallCardPicBox243"
        Me.SmallCardPicBox243.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox243.TabIndex = 243
        Me.SmallCardPicBox243.TabStop = False
        '
        'SmallCardPicBox242
        '
        Me.SmallCardPicBox242.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox242.Location = New System.Drawing.Point(720, 289)
        Me.SmallCardPicBox242.Name = "SmallCardPicBox242"
        Me.SmallCardPicBox242.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox242.TabIndex = 242
        Me.SmallCardPicBox242.TabStop = False
        '
        'SmallCardPicBox241
        '
        Me.SmallCardPicBox241.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox241.Location = New System.Drawing.Point(701, 289)
        Me.SmallCardPicBox241.Name = "SmallCardPicBox241"
        Me.SmallCardPicBox241.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox241.TabIndex = 241
        Me.SmallCardPicBox241.TabStop = False
        '
        'SmallCardPicBox240
        '
        Me.SmallCardPicBox240.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox240.Location = New System.Drawing.Point(682, 289)
        Me.SmallCardPicBox240.Name = "SmallCardPicBox240"
        Me.SmallCardPicBox240.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox240.TabIndex = 240
        Me.SmallCardPicBox240.TabStop = False
        '
        'SmallCardPicBox239
        '
        Me.SmallCardPicBox239.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox239.Location = New System.Drawing.Point(648, 289)
        Me.SmallCardPicBox239.Name = "SmallCardPicBox239"
        Me.SmallCardPicBox239.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox239.TabIndex = 239
        Me.SmallCardPicBox239.TabStop = False
        '
        'SmallCardPicBox238
        '
        Me.SmallCardPicBox238.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox238.Location = New System.Drawing.Point(629, 289)
        Me.SmallCardPicBox238.Name = "SmallCardPicBox238"
        Me.SmallCardPicBox238.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox238.TabIndex = 238
        Me.SmallCardPicBox238.TabStop = False
        '
        'SmallCardPicBox237
        '
        Me.SmallCardPicBox237.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox237.Location = New System.Drawing.Point(610, 289)
        Me.SmallCardPicBox237.Name = "SmallCardPicBox237"
        Me.SmallCardPicBox237.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox237.TabIndex = 237
        Me.SmallCardPicBox237.TabStop = False
        '
        'SmallCardPicBox236
        '
        Me.SmallCardPicBox236.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox236.Location = New System.Drawing.Point(591, 289)
        Me.SmallCardPicBox236.Name = "SmallCardPicBox236"
        Me.SmallCardPicBox236.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox236.TabIndex = 236
        Me.SmallCardPicBox236.TabStop = False
        '
        'SmallCardPicBox235
        '
        Me.SmallCardPicBox235.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox235.Location = New System.Drawing.Point(572, 289)
        Me.SmallCardPicBox235.Name = "SmallCardPicBox235"
        Me.SmallCardPicBox235.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox235.TabIndex = 235
        Me.SmallCardPicBox235.TabStop = False
        '
        'SmallCardPicBox234
        '
        Me.SmallCardPicBox234.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox234.Location = New System.Drawing.Point(537, 289)
        Me.SmallCardPicBox234.Name = "SmallCardPicBox234"
        Me.SmallCardPicBox234.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox234.TabIndex = 234
        Me.SmallCardPicBox234.TabStop = False
        '
        'SmallCardPicBox233
        '
        Me.SmallCardPicBox233.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox233.Location = New System.Drawing.Point(518, 289)
        Me.SmallCardPicBox233.Name = "SmallCardPicBox233"
        Me.SmallCardPicBox233.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox233.TabIndex = 233
        Me.SmallCardPicBox233.TabStop = False
        '
        'SmallCardPicBox232
        '
        Me.SmallCardPicBox232.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox232.Location = New System.Drawing.Point(499, 289)
        Me.SmallCardPicBox232.Name = "SmallCardPicBox232"
        Me.SmallCardPicBox232.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox232.TabIndex = 232
        Me.SmallCardPicBox232.TabStop = False
        '
        'SmallCardPicBox231
        '
        Me.SmallCardPicBox231.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox231.Location = New System.Drawing.Point(480, 289)
        Me.SmallCardPicBox231.Name = "SmallCardPicBox231"
        Me.SmallCardPicBox231.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox231.TabIndex = 231
        Me.SmallCardPicBox231.TabStop = False
        '
        'SmallCardPicBox230
        '
        Me.SmallCardPicBox230.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox230.Location = New System.Drawing.Point(461, 289)
        Me.SmallCardPicBox230.Name = "SmallCardPicBox230"
        Me.SmallCardPicBox230.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox230.TabIndex = 230
        Me.SmallCardPicBox230.TabStop = False
        '
        'SmallCardPicBox229
        '
        Me.SmallCardPicBox229.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox229.Location = New System.Drawing.Point(428, 289)
        Me.SmallCardPicBox229.Name = "SmallCardPicBox229"
        Me.SmallCardPicBox229.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox229.TabIndex = 229
        Me.SmallCardPicBox229.TabStop = False
        '
        'SmallCardPicBox228
        '
        Me.SmallCardPicBox228.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox228.Location = New System.Drawing.Point(409, 289)
        Me.SmallCardPicBox228.Name = "SmallCardPicBox228"
        Me.SmallCardPicBox228.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox228.TabIndex = 228
        Me.SmallCardPicBox228.TabStop = False
        '
        'SmallCardPicBox227
        '
        Me.SmallCardPicBox227.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox227.Location = New System.Drawing.Point(390, 289)
        Me.SmallCardPicBox227.Name = "SmallCardPicBox227"
        Me.SmallCardPicBox227.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox227.TabIndex = 227
        Me.SmallCardPicBox227.TabStop = False
        '
        'SmallCardPicBox226
        '
        Me.SmallCardPicBox226.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox226.Location = New System.Drawing.Point(371, 289)
        Me.SmallCardPicBox226.Name = "SmallCardPicBox226"
        Me.SmallCardPicBox226.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox226.TabIndex = 226
        Me.SmallCardPicBox226.TabStop = False
        '
        'SmallCardPicBox225
        '
        Me.SmallCardPicBox225.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox225.Location = New System.Drawing.Point(352, 289)
        Me.SmallCardPicBox225.Name = "SmallCardPicBox225"
        Me.SmallCardPicBox225.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox225.TabIndex = 225
        Me.SmallCardPicBox225.TabStop = False
        '
        'SmallCardPicBox224
        '
        Me.SmallCardPicBox224.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox224.Location = New System.Drawing.Point(317, 289)
        Me.SmallCardPicBox224.Name = "SmallCardPicBox224"
        Me.SmallCardPicBox224.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox224.TabIndex = 224
        Me.SmallCardPicBox224.TabStop = False
        '
        'SmallCardPicBox223
        '
        Me.SmallCardPicBox223.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox223.Location = New System.Drawing.Point(298, 289)
        Me.SmallCardPicBox223.Name = "SmallCardPicBox223"
        Me.SmallCardPicBox223.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox223.TabIndex = 223
        Me.SmallCardPicBox223.TabStop = False
        '
        'SmallCardPicBox222
        '
        Me.SmallCardPicBox222.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox222.Location = New System.Drawing.Point(279, 289)
        Me.SmallCardPicBox222.Name = "SmallCardPicBox222"
        Me.SmallCardPicBox222.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox222.TabIndex = 222
        Me.SmallCardPicBox222.TabStop = False
        '
        'SmallCardPicBox221
        '
        Me.SmallCardPicBox221.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox221.Location = New System.Drawing.Point(260, 289)
        Me.SmallCardPicBox221.Name = "SmallCardPicBox221"
        Me.SmallCardPicBox221.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox221.TabIndex = 221
        Me.SmallCardPicBox221.TabStop = False
        '
        'SmallCardPicBox220
        '
        Me.SmallCardPicBox220.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox220.Location = New System.Drawing.Point(241, 289)
        Me.SmallCardPicBox220.Name = "SmallCardPicBox220"
        Me.SmallCardPicBox220.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox220.TabIndex = 220
        Me.SmallCardPicBox220.TabStop = False
        '
        'SmallCardPicBox219
        '
        Me.SmallCardPicBox219.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox219.Location = New System.Drawing.Point(209, 289)
        Me.SmallCardPicBox219.Name = "SmallCardPicBox219"
        Me.SmallCardPicBox219.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox219.TabIndex = 219
        Me.SmallCardPicBox219.TabStop = False
        '
        'SmallCardPicBox218
        '
        Me.SmallCardPicBox218.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox218.Location = New System.Drawing.Point(190, 289)
        Me.SmallCardPicBox218.Name = "SmallCardPicBox218"
        Me.SmallCardPicBox218.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox218.TabIndex = 218
        Me.SmallCardPicBox218.TabStop = False
        '
        'SmallCardPicBox217
        '
        Me.SmallCardPicBox217.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox217.Location = New System.Drawing.Point(171, 289)
        Me.SmallCardPicBox217.Name = "SmallCardPicBox217"
        Me.SmallCardPicBox217.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox217.TabIndex = 217
        Me.SmallCardPicBox217.TabStop = False
        '
        'SmallCardPicBox216
        '
        Me.SmallCardPicBox216.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox216.Location = New System.Drawing.Point(152, 289)
        Me.SmallCardPicBox216.Name = "SmallCardPicBox216"
        Me.SmallCardPicBox216.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox216.TabIndex = 216
        Me.SmallCardPicBox216.TabStop = False
        '
        'SmallCardPicBox215
        '
        Me.SmallCardPicBox215.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox215.Location = New System.Drawing.Point(133, 289)
        Me.SmallCardPicBox215.Name = "SmallCardPicBox215"
        Me.SmallCardPicBox215.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox215.TabIndex = 215
        Me.SmallCardPicBox215.TabStop = False
        '
        'SmallCardPicBox214
        '
        Me.SmallCardPicBox214.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox214.Location = New System.Drawing.Point(99, 289)
        Me.SmallCardPicBox214.Name = "SmallCardPicBox214"
        Me.SmallCardPicBox214.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox214.TabIndex = 214
        Me.SmallCardPicBox214.TabStop = False
        '
        'SmallCardPicBox213
        '
        Me.SmallCardPicBox213.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox213.Location = New System.Drawing.Point(80, 289)
        Me.SmallCardPicBox213.Name = "SmallCardPicBox213"
        Me.SmallCardPicBox213.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox213.TabIndex = 213
        Me.SmallCardPicBox213.TabStop = False
        '
        'SmallCardPicBox212
        '
        Me.SmallCardPicBox212.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox212.Location = New System.Drawing.Point(61, 289)
        Me.SmallCardPicBox212.Name = "SmallCardPicBox212"
        Me.SmallCardPicBox212.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox212.TabIndex = 212
        Me.SmallCardPicBox212.TabStop = False
        '
        'SmallCardPicBox211
        '
        Me.SmallCardPicBox211.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox211.Location = New System.Drawing.Point(42, 289)
        Me.SmallCardPicBox211.Name = "SmallCardPicBox211"
        Me.SmallCardPicBox211.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox211.TabIndex = 211
        Me.SmallCardPicBox211.TabStop = False
        '
        'SmallCardPicBox210
        '
        Me.SmallCardPicBox210.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox210.Location = New System.Drawing.Point(23, 289)
        Me.SmallCardPicBox210.Name = "SmallCardPicBox210"
        Me.SmallCardPicBox210.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox210.TabIndex = 210
        Me.SmallCardPicBox210.TabStop = False
        '
        'Smalllist
        '
        Me.Smalllist.ImageStream = CType(resources.GetObject("Smalllist.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Smalllist.TransparentColor = System.Drawing.Color.Transparent
        Me.Smalllist.Images.SetKeyName(0, "2h.bmp")
        Me.Smalllist.Images.SetKeyName(1, "3h.bmp")
        Me.Smalllist.Images.SetKeyName(2, "4h.bmp")
        Me.Smalllist.Images.SetKeyName(3, "5h.bmp")
        Me.Smalllist.Images.SetKeyName(4, "6h.bmp")
        Me.Smalllist.Images.SetKeyName(5, "7h.bmp")
        Me.Smalllist.Images.SetKeyName(6, "8h.bmp")
        Me.Smalllist.Images.SetKeyName(7, "9h.bmp")
        Me.Smalllist.Images.SetKeyName(8, "10h.bmp")
        Me.Smalllist.Images.SetKeyName(9, "jh.bmp")
        Me.Smalllist.Images.SetKeyName(10, "qh.bmp")
        Me.Smalllist.Images.SetKeyName(11, "kh.bmp")
        Me.Smalllist.Images.SetKeyName(12, "ah.bmp")
        Me.Smalllist.Images.SetKeyName(13, "2d.bmp")
        Me.Smalllist.Images.SetKeyName(14, "3d.bmp")
        Me.Smalllist.Images.SetKeyName(15, "4d.bmp")
        Me.Smalllist.Images.SetKeyName(16, "5d.bmp")
        Me.Smalllist.Images.SetKeyName(17, "6d.bmp")
        Me.Smalllist.Images.SetKeyName(18, "7d.bmp")
        Me.Smalllist.Images.SetKeyName(19, "8d.bmp")
        Me.Smalllist.Images.SetKeyName(20, "9d.bmp")
        Me.Smalllist.Images.SetKeyName(21, "10d.bmp")
        Me.Smalllist.Images.SetKeyName(22, "jd.bmp")
        Me.Smalllist.Images.SetKeyName(23, "qd.bmp")
        Me.Smalllist.Images.SetKeyName(24, "kd.bmp")
        Me.Smalllist.Images.SetKeyName(25, "ad.bmp")
        Me.Smalllist.Images.SetKeyName(26, "2s.bmp")
        Me.Smalllist.Images.SetKeyName(27, "3s.bmp")
        Me.Smalllist.Images.SetKeyName(28, "4s.bmp")
        Me.Smalllist.Images.SetKeyName(29, "5s.bmp")
        Me.Smalllist.Images.SetKeyName(30, "6s.bmp")
        Me.Smalllist.Images.SetKeyName(31, "7s.bmp")
        Me.Smalllist.Images.SetKeyName(32, "8s.bmp")
        Me.Smalllist.Images.SetKeyName(33, "9s.bmp")
        Me.Smalllist.Images.SetKeyName(34, "10s.bmp")
        Me.Smalllist.Images.SetKeyName(35, "js.bmp")
        Me.Smalllist.Images.SetKeyName(36, "qs.bmp")
        Me.Smalllist.Images.SetKeyName(37, "ks.bmp")
        Me.Smalllist.Images.SetKeyName(38, "as.bmp")
        Me.Smalllist.Images.SetKeyName(39, "2c.bmp")
        Me.Smalllist.Images.SetKeyName(40, "3c.bmp")
        Me.Smalllist.Images.SetKeyName(41, "4c.bmp")
        Me.Smalllist.Images.SetKeyName(42, "5c.bmp")
        Me.Smalllist.Images.SetKeyName(43, "6c.bmp")
        Me.Smalllist.Images.SetKeyName(44, "7c.bmp")
        Me.Smalllist.Images.SetKeyName(45, "8c.bmp")
        Me.Smalllist.Images.SetKeyName(46, "9c.bmp")
        Me.Smalllist.Images.SetKeyName(47, "10c.bmp")
        Me.Smalllist.Images.SetKeyName(48, "jc.bmp")
        Me.Smalllist.Images.SetKeyName(49, "qc.bmp")
        Me.Smalllist.Images.SetKeyName(50, "kc.bmp")
        Me.Smalllist.Images.SetKeyName(51, "ac.bmp")
        Me.Smalllist.Images.SetKeyName(52, "joker.bmp")
        Me.Smalllist.Images.SetKeyName(53, "joker.bmp")
        '
        'HoldPic0
        '
        Me.HoldPic0.BackColor = System.Drawing.Color.Transparent
        Me.HoldPic0.Image = CType(resources.GetObject("HoldPic0.Image"), System.Drawing.Image)
        Me.HoldPic0.Location = New System.Drawing.Point(136, 367)
        Me.HoldPic0.Name = "HoldPic0"
        Me.HoldPic0.Size = New System.Drawing.Size(100, 15)
        Me.HoldPic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.HoldPic0.TabIndex = 248
        Me.HoldPic0.TabStop = False
        Me.HoldPic0.Visible = False
        '
        'HoldPic3
        '
        Me.HoldPic3.BackColor = System.Drawing.Color.Transparent
        Me.HoldPic3.Image = CType(resources.GetObject("HoldPic3.Image"), System.Drawing.Image)
        Me.HoldPic3.Location = New System.Drawing.Point(454, 367)
        Me.HoldPic3.Name = "HoldPic3"
        Me.HoldPic3.Size = New System.Drawing.Size(100, 15)
        Me.HoldPic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.HoldPic3.TabIndex = 249
        Me.HoldPic3.TabStop = False
        Me.HoldPic3.Visible = False
        '
        'HoldPic4
        '
        Me.HoldPic4.BackColor = System.Drawing.Color.Transparent
        Me.HoldPic4.Image = CType(resources.GetObject("HoldPic4.Image"), System.Drawing.Image)
        Me.HoldPic4.Location = New System.Drawing.Point(560, 367)
        Me.HoldPic4.Name = "HoldPic4"
        Me.HoldPic4.Size = New System.Drawing.Size(100, 15)
        Me.HoldPic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.HoldPic4.TabIndex = 250
        Me.HoldPic4.TabStop = False
        Me.HoldPic4.Visible = False
        '
        'HoldPic2
        '
        Me.HoldPic2.BackColor = System.Drawing.Color.Transparent
        Me.HoldPic2.Image = CType(resources.GetObject("HoldPic2.Image"), System.Drawing.Image)
        Me.HoldPic2.Location = New System.Drawing.Point(348, 367)
        Me.HoldPic2.Name = "HoldPic2"
        Me.HoldPic2.Size = New System.Drawing.Size(100, 15)
        Me.HoldPic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.HoldPic2.TabIndex = 251
        Me.HoldPic2.TabStop = False
        Me.HoldPic2.Visible = False
        '
        'HoldPic1
        '
        Me.HoldPic1.BackColor = System.Drawing.Color.Transparent
        Me.HoldPic1.Image = CType(resources.GetObject("HoldPic1.Image"), System.Drawing.Image)
        Me.HoldPic1.Location = New System.Drawing.Point(242, 367)
        Me.HoldPic1.Name = "HoldPic1"
        Me.HoldPic1.Size = New System.Drawing.Size(100, 15)
        Me.HoldPic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.HoldPic1.TabIndex = 252
        Me.HoldPic1.TabStop = False
        Me.HoldPic1.Visible = False
        '
        'BigDisplay
        '
        Me.BigDisplay.BackColor = System.Drawing.Color.Transparent
        Me.BigDisplay.Location = New System.Drawing.Point(267, 321)
        Me.BigDisplay.Name = "BigDisplay"
        Me.BigDisplay.Size = New System.Drawing.Size(264, 23)
        Me.BigDisplay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.BigDisplay.TabIndex = 253
        Me.BigDisplay.TabStop = False
        '
        'MainCard0
        '
        Me.MainCard0.BackColor = System.Drawing.Color.Transparent
        Me.MainCard0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainCard0.Location = New System.Drawing.Point(136, 386)
        Me.MainCard0.Name = "MainCard0"
        Me.MainCard0.Size = New System.Drawing.Size(100, 132)
        Me.MainCard0.TabIndex = 254
        Me.MainCard0.TabStop = False
        '
        'MainCard1
        '
        Me.MainCard1.BackColor = System.Drawing.Color.Transparent
        Me.MainCard1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainCard1.Location = New System.Drawing.Point(242, 386)
        Me.MainCard1.Name = "MainCard1"
        Me.MainCard1.Size = New System.Drawing.Size(100, 132)
        Me.MainCard1.TabIndex = 255
        Me.MainCard1.TabStop = False
        '
        'MainCard2
        '
        Me.MainCard2.BackColor = System.Drawing.Color.Transparent
        Me.MainCard2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainCard2.Location = New System.Drawing.Point(348, 386)
        Me.MainCard2.Name = "MainCard2"
        Me.MainCard2.Size = New System.Drawing.Size(100, 132)
        Me.MainCard2.TabIndex = 256
        Me.MainCard2.TabStop = False
        '
        'MainCard3
        '
        Me.MainCard3.BackColor = System.Drawing.Color.Transparent
        Me.MainCard3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainCard3.Location = New System.Drawing.Point(454, 386)
        Me.MainCard3.Name = "MainCard3"
        Me.MainCard3.Size = New System.Drawing.Size(100, 132)
        Me.MainCard3.TabIndex = 257
        Me.MainCard3.TabStop = False
        '
        'MainCard4
        '
        Me.MainCard4.BackColor = System.Drawing.Color.Transparent
        Me.MainCard4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainCard4.Location = New System.Drawing.Point(560, 386)
        Me.MainCard4.Name = "MainCard4"
        Me.MainCard4.Size = New System.Drawing.Size(100, 132)
        Me.MainCard4.TabIndex = 258
        Me.MainCard4.TabStop = False
        '
        'BetOneEachButton
        '
        Me.BetOneEachButton.AutoSize = True
        Me.BetOneEachButton.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BetOneEachButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BetOneEachButton.Image = My.Resources.Resources.MP_bet_one_copy
        Me.BetOneEachButton.Location = New System.Drawing.Point(239, 527)
        Me.BetOneEachButton.Margin = New System.Windows.Forms.Padding(0)
        Me.BetOneEachButton.Name = "BetOneEachButton"
        Me.BetOneEachButton.Size = New System.Drawing.Size(110, 34)
        Me.BetOneEachButton.TabIndex = 259
        Me.BetOneEachButton.UseVisualStyleBackColor = True
        '
        'BetMaxButton
        '
        Me.BetMaxButton.AutoSize = True
        Me.BetMaxButton.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BetMaxButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BetMaxButton.Image = My.Resources.Resources.MP_betmax_copy
        Me.BetMaxButton.Location = New System.Drawing.Point(350, 527)
        Me.BetMaxButton.Margin = New System.Windows.Forms.Padding(0)
        Me.BetMaxButton.Name = "BetMaxButton"
        Me.BetMaxButton.Size = New System.Drawing.Size(110, 34)
        Me.BetMaxButton.TabIndex = 260
        Me.BetMaxButton.UseVisualStyleBackColor = True
        '
        'DealDrawButton
        '
        Me.DealDrawButton.AutoSize = True
        Me.DealDrawButton.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DealDrawButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DealDrawButton.Image = My.Resources.Resources.MP_deal_copy
        Me.DealDrawButton.Location = New System.Drawing.Point(349, 562)
        Me.DealDrawButton.Margin = New System.Windows.Forms.Padding(0)
        Me.DealDrawButton.Name = "DealDrawButton"
        Me.DealDrawButton.Size = New System.Drawing.Size(110, 34)
        Me.DealDrawButton.TabIndex = 261
        Me.DealDrawButton.UseVisualStyleBackColor = True
        '
        'MoreGamesButton
        '
        Me.MoreGamesButton.AutoSize = True
        Me.MoreGamesButton.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MoreGamesButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MoreGamesButton.Image = My.Resources.Resources.MP_moregames_copy
        Me.MoreGamesButton.Location = New System.Drawing.Point(239, 562)
        Me.MoreGamesButton.Margin = New System.Windows.Forms.Padding(0)
        Me.MoreGamesButton.Name = "MoreGamesButton"
        Me.MoreGamesButton.Size = New System.Drawing.Size(110, 34)
        Me.MoreGamesButton.TabIndex = 262
        Me.MoreGamesButton.UseVisualStyleBackColor = True
        '
        'SpeedButton
        '
        Me.SpeedButton.AutoSize = True
        Me.SpeedButton.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SpeedButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpeedButton.Image = My.Resources.Resources.MP_speed1_copy
        Me.SpeedButton.Location = New System.Drawing.Point(129, 562)
        Me.SpeedButton.Margin = New System.Windows.Forms.Padding(0)
        Me.SpeedButton.Name = "SpeedButton"
        Me.SpeedButton.Size = New System.Drawing.Size(110, 34)
        Me.SpeedButton.TabIndex = 263
        Me.SpeedButton.UseVisualStyleBackColor = True
        '
        'PlayersWinLabel
        '
        Me.PlayersWinLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.PlayersWinLabel.BackColor = System.Drawing.Color.Transparent
        Me.PlayersWinLabel.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayersWinLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PlayersWinLabel.Location = New System.Drawing.Point(470, 552)
        Me.PlayersWinLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.PlayersWinLabel.Name = "PlayersWinLabel"
        Me.PlayersWinLabel.Size = New System.Drawing.Size(97, 25)
        Me.PlayersWinLabel.TabIndex = 264
        Me.PlayersWinLabel.Text = "0"
        Me.PlayersWinLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PlayersCashLabel
        '
        Me.PlayersCashLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PlayersCashLabel.BackColor = System.Drawing.Color.Transparent
        Me.PlayersCashLabel.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayersCashLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PlayersCashLabel.Location = New System.Drawing.Point(673, 554)
        Me.PlayersCashLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.PlayersCashLabel.Name = "PlayersCashLabel"
        Me.PlayersCashLabel.Size = New System.Drawing.Size(97, 25)
        Me.PlayersCashLabel.TabIndex = 265
        Me.PlayersCashLabel.Text = "0"
        Me.PlayersCashLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalBetLabel
        '
        Me.TotalBetLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.TotalBetLabel.BackColor = System.Drawing.Color.Transparent
        Me.TotalBetLabel.Font = New System.Drawing.Font("Comic Sans MS", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalBetLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TotalBetLabel.Location = New System.Drawing.Point(581, 558)
        Me.TotalBetLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.TotalBetLabel.Name = "TotalBetLabel"
        Me.TotalBetLabel.Size = New System.Drawing.Size(79, 19)
        Me.TotalBetLabel.TabIndex = 266
        Me.TotalBetLabel.Text = "0"
        Me.TotalBetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MoneyBox
        '
        Me.MoneyBox.Location = New System.Drawing.Point(151, 523)
        Me.MoneyBox.Name = "MoneyBox"
        Me.MoneyBox.Size = New System.Drawing.Size(38, 32)
        Me.MoneyBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MoneyBox.TabIndex = 267
        Me.MoneyBox.TabStop = False
        '
        'HandDisplays0
        '
        Me.HandDisplays0.BackColor = System.Drawing.Color.Transparent
        Me.HandDisplays0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.HandDisplays0.Image = My.Resources.Resources.MP_2_Pair_copy
        Me.HandDisplays0.Location = New System.Drawing.Point(5, 553)
        Me.HandDisplays0.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplays0.Name = "HandDisplays0"
        Me.HandDisplays0.Size = New System.Drawing.Size(116, 43)
        Me.HandDisplays0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.HandDisplays0.TabIndex = 268
        Me.HandDisplays0.TabStop = False
        Me.HandDisplays0.Visible = False
        '
        'HandDisplays1
        '
        Me.HandDisplays1.BackColor = System.Drawing.Color.Transparent
        Me.HandDisplays1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.HandDisplays1.Image = My.Resources.Resources.MP_3_of_a_Kind_copy
        Me.HandDisplays1.Location = New System.Drawing.Point(5, 510)
        Me.HandDisplays1.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplays1.Name = "HandDisplays1"
        Me.HandDisplays1.Size = New System.Drawing.Size(116, 43)
        Me.HandDisplays1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.HandDisplays1.TabIndex = 269
        Me.HandDisplays1.TabStop = False
        Me.HandDisplays1.Visible = False
        '
        'HandDisplays2
        '
        Me.HandDisplays2.BackColor = System.Drawing.Color.Transparent
        Me.HandDisplays2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.HandDisplays2.Image = My.Resources.Resources.MP_straight_copy
        Me.HandDisplays2.Location = New System.Drawing.Point(5, 465)
        Me.HandDisplays2.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplays2.Name = "HandDisplays2"
        Me.HandDisplays2.Size = New System.Drawing.Size(116, 44)
        Me.HandDisplays2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.HandDisplays2.TabIndex = 270
        Me.HandDisplays2.TabStop = False
        Me.HandDisplays2.Visible = False
        '
        'HandDisplays3
        '
        Me.HandDisplays3.BackColor = System.Drawing.Color.Transparent
        Me.HandDisplays3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.HandDisplays3.Image = My.Resources.Resources.MP_Flush_copy
        Me.HandDisplays3.Location = New System.Drawing.Point(5, 422)
        Me.HandDisplays3.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplays3.Name = "HandDisplays3"
        Me.HandDisplays3.Size = New System.Drawing.Size(116, 43)
        Me.HandDisplays3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.HandDisplays3.TabIndex = 271
        Me.HandDisplays3.TabStop = False
        Me.HandDisplays3.Visible = False
        '
        'HandDisplays4
        '
        Me.HandDisplays4.BackColor = System.Drawing.Color.Transparent
        Me.HandDisplays4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.HandDisplays4.Image = My.Resources.Resources.MP_Full_House_copy
        Me.HandDisplays4.Location = New System.Drawing.Point(5, 379)
        Me.HandDisplays4.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplays4.Name = "HandDisplays4"
        Me.HandDisplays4.Size = New System.Drawing.Size(116, 43)
        Me.HandDisplays4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.HandDisplays4.TabIndex = 272
        Me.HandDisplays4.TabStop = False
        Me.HandDisplays4.Visible = False
        '
        'HandDisplays5
        '
        Me.HandDisplays5.BackColor = System.Drawing.Color.Transparent
        Me.HandDisplays5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.HandDisplays5.Image = My.Resources.Resources.MP_4ofkind_copy
        Me.HandDisplays5.Location = New System.Drawing.Point(5, 336)
        Me.HandDisplays5.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplays5.Name = "HandDisplays5"
        Me.HandDisplays5.Size = New System.Drawing.Size(116, 45)
        Me.HandDisplays5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.HandDisplays5.TabIndex = 273
        Me.HandDisplays5.TabStop = False
        Me.HandDisplays5.Visible = False
        '
        'HandDisplays6
        '
        Me.HandDisplays6.BackColor = System.Drawing.Color.Transparent
        Me.HandDisplays6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.HandDisplays6.Image = My.Resources.Resources.MP_straight_flush_copy
        Me.HandDisplays6.Location = New System.Drawing.Point(677, 465)
        Me.HandDisplays6.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplays6.Name = "HandDisplays6"
        Me.HandDisplays6.Size = New System.Drawing.Size(116, 44)
        Me.HandDisplays6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.HandDisplays6.TabIndex = 274
        Me.HandDisplays6.TabStop = False
        Me.HandDisplays6.Visible = False
        '
        'HandDisplays7
        '
        Me.HandDisplays7.BackColor = System.Drawing.Color.Transparent
        Me.HandDisplays7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.HandDisplays7.Image = My.Resources.Resources.MP_Royal_Flush_copy
        Me.HandDisplays7.Location = New System.Drawing.Point(677, 422)
        Me.HandDisplays7.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplays7.Name = "HandDisplays7"
        Me.HandDisplays7.Size = New System.Drawing.Size(116, 43)
        Me.HandDisplays7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.HandDisplays7.TabIndex = 275
        Me.HandDisplays7.TabStop = False
        Me.HandDisplays7.Visible = False
        '
        'HandDisplays8
        '
        Me.HandDisplays8.BackColor = System.Drawing.Color.White
        Me.HandDisplays8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.HandDisplays8.Image = My.Resources.Resources.MP_5_of_a_kind_copy
        Me.HandDisplays8.Location = New System.Drawing.Point(677, 379)
        Me.HandDisplays8.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplays8.Name = "HandDisplays8"
        Me.HandDisplays8.Size = New System.Drawing.Size(116, 45)
        Me.HandDisplays8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.HandDisplays8.TabIndex = 276
        Me.HandDisplays8.TabStop = False
        Me.HandDisplays8.Visible = False
        '
        'DisplayCaption
        '
        Me.DisplayCaption.BackColor = System.Drawing.Color.Transparent
        Me.DisplayCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DisplayCaption.Location = New System.Drawing.Point(136, 346)
        Me.DisplayCaption.Name = "DisplayCaption"
        Me.DisplayCaption.Size = New System.Drawing.Size(524, 18)
        Me.DisplayCaption.TabIndex = 277
        Me.DisplayCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BigList
        '
        Me.BigList.ImageStream = CType(resources.GetObject("BigList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.BigList.TransparentColor = System.Drawing.Color.Transparent
        Me.BigList.Images.SetKeyName(0, "2h.bmp")
        Me.BigList.Images.SetKeyName(1, "3h.bmp")
        Me.BigList.Images.SetKeyName(2, "4h.bmp")
        Me.BigList.Images.SetKeyName(3, "5h.bmp")
        Me.BigList.Images.SetKeyName(4, "6h.bmp")
        Me.BigList.Images.SetKeyName(5, "7h.bmp")
        Me.BigList.Images.SetKeyName(6, "8h.bmp")
        Me.BigList.Images.SetKeyName(7, "9h.bmp")
        Me.BigList.Images.SetKeyName(8, "10h.bmp")
        Me.BigList.Images.SetKeyName(9, "jh.bmp")
        Me.BigList.Images.SetKeyName(10, "qh.bmp")
        Me.BigList.Images.SetKeyName(11, "kh.bmp")
        Me.BigList.Images.SetKeyName(12, "ah.bmp")
        Me.BigList.Images.SetKeyName(13, "2d.bmp")
        Me.BigList.Images.SetKeyName(14, "3d.bmp")
        Me.BigList.Images.SetKeyName(15, "4d.bmp")
        Me.BigList.Images.SetKeyName(16, "5d.bmp")
        Me.BigList.Images.SetKeyName(17, "6d.bmp")
        Me.BigList.Images.SetKeyName(18, "7d.bmp")
        Me.BigList.Images.SetKeyName(19, "8d.bmp")
        Me.BigList.Images.SetKeyName(20, "9d.bmp")
        Me.BigList.Images.SetKeyName(21, "10d.bmp")
        Me.BigList.Images.SetKeyName(22, "jd.bmp")
        Me.BigList.Images.SetKeyName(23, "qd.bmp")
        Me.BigList.Images.SetKeyName(24, "kd.bmp")
        Me.BigList.Images.SetKeyName(25, "ad.bmp")
        Me.BigList.Images.SetKeyName(26, "2s.bmp")
        Me.BigList.Images.SetKeyName(27, "3s.bmp")
        Me.BigList.Images.SetKeyName(28, "4s.bmp")
        Me.BigList.Images.SetKeyName(29, "5s.bmp")
        Me.BigList.Images.SetKeyName(30, "6s.bmp")
        Me.BigList.Images.SetKeyName(31, "7s.bmp")
        Me.BigList.Images.SetKeyName(32, "8s.bmp")
        Me.BigList.Images.SetKeyName(33, "9s.bmp")
        Me.BigList.Images.SetKeyName(34, "10s.bmp")
        Me.BigList.Images.SetKeyName(35, "js.bmp")
        Me.BigList.Images.SetKeyName(36, "qs.bmp")
        Me.BigList.Images.SetKeyName(37, "ks.bmp")
        Me.BigList.Images.SetKeyName(38, "as.bmp")
        Me.BigList.Images.SetKeyName(39, "2c.bmp")
        Me.BigList.Images.SetKeyName(40, "3c.bmp")
        Me.BigList.Images.SetKeyName(41, "4c.bmp")
        Me.BigList.Images.SetKeyName(42, "5c.bmp")
        Me.BigList.Images.SetKeyName(43, "6c.bmp")
        Me.BigList.Images.SetKeyName(44, "7c.bmp")
        Me.BigList.Images.SetKeyName(45, "8c.bmp")
        Me.BigList.Images.SetKeyName(46, "9c.bmp")
        Me.BigList.Images.SetKeyName(47, "10c.bmp")
        Me.BigList.Images.SetKeyName(48, "jc.bmp")
        Me.BigList.Images.SetKeyName(49, "qc.bmp")
        Me.BigList.Images.SetKeyName(50, "kc.bmp")
        Me.BigList.Images.SetKeyName(51, "ac.bmp")
        Me.BigList.Images.SetKeyName(52, "joker.bmp")
        Me.BigList.Images.SetKeyName(53, "joker.bmp")
        '
        'HandDisplayNumbers5
        '
        Me.HandDisplayNumbers5.BackColor = System.Drawing.Color.White
        Me.HandDisplayNumbers5.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandDisplayNumbers5.ForeColor = System.Drawing.Color.Maroon
        Me.HandDisplayNumbers5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HandDisplayNumbers5.Location = New System.Drawing.Point(16, 357)
        Me.HandDisplayNumbers5.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplayNumbers5.Name = "HandDisplayNumbers5"
        Me.HandDisplayNumbers5.Size = New System.Drawing.Size(22, 17)
        Me.HandDisplayNumbers5.TabIndex = 278
        Me.HandDisplayNumbers5.Text = "50"
        Me.HandDisplayNumbers5.Visible = False
        '
        'HighlightList
        '
        Me.HighlightList.ImageStream = CType(resources.GetObject("HighlightList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.HighlightList.TransparentColor = System.Drawing.Color.Transparent
        Me.HighlightList.Images.SetKeyName(0, "MP-2pair.png")
        Me.HighlightList.Images.SetKeyName(1, "MP-3ofkind.png")
        Me.HighlightList.Images.SetKeyName(2, "MP-straight.png")
        Me.HighlightList.Images.SetKeyName(3, "MP-flush.png")
        Me.HighlightList.Images.SetKeyName(4, "MP-fullhouse.png")
        Me.HighlightList.Images.SetKeyName(5, "MP-4ofkind.png")
        Me.HighlightList.Images.SetKeyName(6, "MP-staightflush.png")
        Me.HighlightList.Images.SetKeyName(7, "MP-royalflush.png")
        Me.HighlightList.Images.SetKeyName(8, "MP-5ofkind.png")
        '
        'HandDisplayNumbers0
        '
        Me.HandDisplayNumbers0.BackColor = System.Drawing.Color.White
        Me.HandDisplayNumbers0.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandDisplayNumbers0.ForeColor = System.Drawing.Color.Maroon
        Me.HandDisplayNumbers0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HandDisplayNumbers0.Location = New System.Drawing.Point(16, 573)
        Me.HandDisplayNumbers0.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplayNumbers0.Name = "HandDisplayNumbers0"
        Me.HandDisplayNumbers0.Size = New System.Drawing.Size(22, 17)
        Me.HandDisplayNumbers0.TabIndex = 280
        Me.HandDisplayNumbers0.Text = "50"
        Me.HandDisplayNumbers0.Visible = False
        '
        'HandDisplayNumbers1
        '
        Me.HandDisplayNumbers1.BackColor = System.Drawing.Color.White
        Me.HandDisplayNumbers1.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandDisplayNumbers1.ForeColor = System.Drawing.Color.Maroon
        Me.HandDisplayNumbers1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HandDisplayNumbers1.Location = New System.Drawing.Point(14, 530)
        Me.HandDisplayNumbers1.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplayNumbers1.Name = "HandDisplayNumbers1"
        Me.HandDisplayNumbers1.Size = New System.Drawing.Size(22, 17)
        Me.HandDisplayNumbers1.TabIndex = 281
        Me.HandDisplayNumbers1.Text = "50"
        Me.HandDisplayNumbers1.Visible = False
        '
        'HandDisplayNumbers2
        '
        Me.HandDisplayNumbers2.BackColor = System.Drawing.Color.White
        Me.HandDisplayNumbers2.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandDisplayNumbers2.ForeColor = System.Drawing.Color.Maroon
        Me.HandDisplayNumbers2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HandDisplayNumbers2.Location = New System.Drawing.Point(14, 486)
        Me.HandDisplayNumbers2.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplayNumbers2.Name = "HandDisplayNumbers2"
        Me.HandDisplayNumbers2.Size = New System.Drawing.Size(22, 17)
        Me.HandDisplayNumbers2.TabIndex = 282
        Me.HandDisplayNumbers2.Text = "50"
        Me.HandDisplayNumbers2.Visible = False
        '
        'HandDisplayNumbers3
        '
        Me.HandDisplayNumbers3.BackColor = System.Drawing.Color.White
        Me.HandDisplayNumbers3.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandDisplayNumbers3.ForeColor = System.Drawing.Color.Maroon
        Me.HandDisplayNumbers3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HandDisplayNumbers3.Location = New System.Drawing.Point(15, 441)
        Me.HandDisplayNumbers3.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplayNumbers3.Name = "HandDisplayNumbers3"
        Me.HandDisplayNumbers3.Size = New System.Drawing.Size(22, 17)
        Me.HandDisplayNumbers3.TabIndex = 283
        Me.HandDisplayNumbers3.Text = "50"
        Me.HandDisplayNumbers3.Visible = False
        '
        'HandDisplayNumbers4
        '
        Me.HandDisplayNumbers4.BackColor = System.Drawing.Color.White
        Me.HandDisplayNumbers4.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandDisplayNumbers4.ForeColor = System.Drawing.Color.Maroon
        Me.HandDisplayNumbers4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HandDisplayNumbers4.Location = New System.Drawing.Point(15, 398)
        Me.HandDisplayNumbers4.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplayNumbers4.Name = "HandDisplayNumbers4"
        Me.HandDisplayNumbers4.Size = New System.Drawing.Size(22, 17)
        Me.HandDisplayNumbers4.TabIndex = 284
        Me.HandDisplayNumbers4.Text = "50"
        Me.HandDisplayNumbers4.Visible = False
        '
        'HandDisplayNumbers6
        '
        Me.HandDisplayNumbers6.BackColor = System.Drawing.Color.White
        Me.HandDisplayNumbers6.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandDisplayNumbers6.ForeColor = System.Drawing.Color.Maroon
        Me.HandDisplayNumbers6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HandDisplayNumbers6.Location = New System.Drawing.Point(687, 485)
        Me.HandDisplayNumbers6.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplayNumbers6.Name = "HandDisplayNumbers6"
        Me.HandDisplayNumbers6.Size = New System.Drawing.Size(22, 17)
        Me.HandDisplayNumbers6.TabIndex = 285
        Me.HandDisplayNumbers6.Text = "50"
        Me.HandDisplayNumbers6.Visible = False
        '
        'HandDisplayNumbers7
        '
        Me.HandDisplayNumbers7.BackColor = System.Drawing.Color.White
        Me.HandDisplayNumbers7.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandDisplayNumbers7.ForeColor = System.Drawing.Color.Maroon
        Me.HandDisplayNumbers7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HandDisplayNumbers7.Location = New System.Drawing.Point(688, 439)
        Me.HandDisplayNumbers7.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplayNumbers7.Name = "HandDisplayNumbers7"
        Me.HandDisplayNumbers7.Size = New System.Drawing.Size(22, 17)
        Me.HandDisplayNumbers7.TabIndex = 286
        Me.HandDisplayNumbers7.Text = "50"
        Me.HandDisplayNumbers7.Visible = False
        '
        'HandDisplayNumbers8
        '
        Me.HandDisplayNumbers8.BackColor = System.Drawing.Color.White
        Me.HandDisplayNumbers8.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandDisplayNumbers8.ForeColor = System.Drawing.Color.Maroon
        Me.HandDisplayNumbers8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HandDisplayNumbers8.Location = New System.Drawing.Point(686, 399)
        Me.HandDisplayNumbers8.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplayNumbers8.Name = "HandDisplayNumbers8"
        Me.HandDisplayNumbers8.Size = New System.Drawing.Size(22, 17)
        Me.HandDisplayNumbers8.TabIndex = 287
        Me.HandDisplayNumbers8.Text = "50"
        Me.HandDisplayNumbers8.Visible = False
        '
        'HandDisplayAmount0
        '
        Me.HandDisplayAmount0.BackColor = System.Drawing.Color.White
        Me.HandDisplayAmount0.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandDisplayAmount0.ForeColor = System.Drawing.Color.Maroon
        Me.HandDisplayAmount0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HandDisplayAmount0.Location = New System.Drawing.Point(42, 573)
        Me.HandDisplayAmount0.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplayAmount0.Name = "HandDisplayAmount0"
        Me.HandDisplayAmount0.Size = New System.Drawing.Size(70, 17)
        Me.HandDisplayAmount0.TabIndex = 288
        Me.HandDisplayAmount0.Text = "50"
        Me.HandDisplayAmount0.Visible = False
        '
        'HandDisplayAmount1
        '
        Me.HandDisplayAmount1.BackColor = System.Drawing.Color.White
        Me.HandDisplayAmount1.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandDisplayAmount1.ForeColor = System.Drawing.Color.Maroon
        Me.HandDisplayAmount1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HandDisplayAmount1.Location = New System.Drawing.Point(42, 530)
        Me.HandDisplayAmount1.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplayAmount1.Name = "HandDisplayAmount1"
        Me.HandDisplayAmount1.Size = New System.Drawing.Size(70, 17)
        Me.HandDisplayAmount1.TabIndex = 289
        Me.HandDisplayAmount1.Text = "50"
        Me.HandDisplayAmount1.Visible = False
        '
        'HandDisplayAmount2
        '
        Me.HandDisplayAmount2.BackColor = System.Drawing.Color.White
        Me.HandDisplayAmount2.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandDisplayAmount2.ForeColor = System.Drawing.Color.Maroon
        Me.HandDisplayAmount2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HandDisplayAmount2.Location = New System.Drawing.Point(42, 486)
        Me.HandDisplayAmount2.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplayAmount2.Name = "HandDisplayAmount2"
        Me.HandDisplayAmount2.Size = New System.Drawing.Size(70, 17)
        Me.HandDisplayAmount2.TabIndex = 290
        Me.HandDisplayAmount2.Text = "50"
        Me.HandDisplayAmount2.Visible = False
        '
        'HandDisplayAmount3
        '
        Me.HandDisplayAmount3.BackColor = System.Drawing.Color.White
        Me.HandDisplayAmount3.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandDisplayAmount3.ForeColor = System.Drawing.Color.Maroon
        Me.HandDisplayAmount3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HandDisplayAmount3.Location = New System.Drawing.Point(42, 442)
        Me.HandDisplayAmount3.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplayAmount3.Name = "HandDisplayAmount3"
        Me.HandDisplayAmount3.Size = New System.Drawing.Size(70, 17)
        Me.HandDisplayAmount3.TabIndex = 291
        Me.HandDisplayAmount3.Text = "50"
        Me.HandDisplayAmount3.Visible = False
        '
        'HandDisplayAmount4
        '
        Me.HandDisplayAmount4.BackColor = System.Drawing.Color.White
        Me.HandDisplayAmount4.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandDisplayAmount4.ForeColor = System.Drawing.Color.Maroon
        Me.HandDisplayAmount4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HandDisplayAmount4.Location = New System.Drawing.Point(42, 398)
        Me.HandDisplayAmount4.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplayAmount4.Name = "HandDisplayAmount4"
        Me.HandDisplayAmount4.Size = New System.Drawing.Size(70, 17)
        Me.HandDisplayAmount4.TabIndex = 292
        Me.HandDisplayAmount4.Text = "50"
        Me.HandDisplayAmount4.Visible = False
        '
        'HandDisplayAmount5
        '
        Me.HandDisplayAmount5.BackColor = System.Drawing.Color.White
        Me.HandDisplayAmount5.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandDisplayAmount5.ForeColor = System.Drawing.Color.Maroon
        Me.HandDisplayAmount5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HandDisplayAmount5.Location = New System.Drawing.Point(42, 357)
        Me.HandDisplayAmount5.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplayAmount5.Name = "HandDisplayAmount5"
        Me.HandDisplayAmount5.Size = New System.Drawing.Size(70, 17)
        Me.HandDisplayAmount5.TabIndex = 293
        Me.HandDisplayAmount5.Text = "50"
        Me.HandDisplayAmount5.Visible = False
        '
        'HandDisplayAmount6
        '
        Me.HandDisplayAmount6.BackColor = System.Drawing.Color.White
        Me.HandDisplayAmount6.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandDisplayAmount6.ForeColor = System.Drawing.Color.Maroon
        Me.HandDisplayAmount6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HandDisplayAmount6.Location = New System.Drawing.Point(715, 485)
        Me.HandDisplayAmount6.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplayAmount6.Name = "HandDisplayAmount6"
        Me.HandDisplayAmount6.Size = New System.Drawing.Size(70, 17)
        Me.HandDisplayAmount6.TabIndex = 294
        Me.HandDisplayAmount6.Text = "50"
        Me.HandDisplayAmount6.Visible = False
        '
        'HandDisplayAmount7
        '
        Me.HandDisplayAmount7.BackColor = System.Drawing.Color.White
        Me.HandDisplayAmount7.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandDisplayAmount7.ForeColor = System.Drawing.Color.Maroon
        Me.HandDisplayAmount7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HandDisplayAmount7.Location = New System.Drawing.Point(715, 440)
        Me.HandDisplayAmount7.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplayAmount7.Name = "HandDisplayAmount7"
        Me.HandDisplayAmount7.Size = New System.Drawing.Size(70, 17)
        Me.HandDisplayAmount7.TabIndex = 295
        Me.HandDisplayAmount7.Text = "50"
        Me.HandDisplayAmount7.Visible = False
        '
        'HandDisplayAmount8
        '
        Me.HandDisplayAmount8.BackColor = System.Drawing.Color.White
        Me.HandDisplayAmount8.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HandDisplayAmount8.ForeColor = System.Drawing.Color.Maroon
        Me.HandDisplayAmount8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HandDisplayAmount8.Location = New System.Drawing.Point(715, 399)
        Me.HandDisplayAmount8.Margin = New System.Windows.Forms.Padding(0)
        Me.HandDisplayAmount8.Name = "HandDisplayAmount8"
        Me.HandDisplayAmount8.Size = New System.Drawing.Size(70, 17)
        Me.HandDisplayAmount8.TabIndex = 296
        Me.HandDisplayAmount8.Text = "50"
        Me.HandDisplayAmount8.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.MinimizeButton
        Me.PictureBox1.Location = New System.Drawing.Point(701, 582)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(96, 18)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 297
        Me.PictureBox1.TabStop = False
        '
        'Classic_FrmMultiPoker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BaseBack_copy
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.HandDisplayAmount8)
        Me.Controls.Add(Me.HandDisplayAmount7)
        Me.Controls.Add(Me.HandDisplayAmount6)
        Me.Controls.Add(Me.HandDisplayAmount5)
        Me.Controls.Add(Me.HandDisplayAmount4)
        Me.Controls.Add(Me.HandDisplayAmount3)
        Me.Controls.Add(Me.HandDisplayAmount2)
        Me.Controls.Add(Me.HandDisplayAmount1)
        Me.Controls.Add(Me.HandDisplayAmount0)
        Me.Controls.Add(Me.HandDisplayNumbers8)
        Me.Controls.Add(Me.HandDisplayNumbers7)
        Me.Controls.Add(Me.HandDisplayNumbers6)
        Me.Controls.Add(Me.HandDisplayNumbers4)
        Me.Controls.Add(Me.HandDisplayNumbers3)
        Me.Controls.Add(Me.HandDisplayNumbers2)
        Me.Controls.Add(Me.HandDisplayNumbers1)
        Me.Controls.Add(Me.HandDisplayNumbers0)
        Me.Controls.Add(Me.HandDisplayNumbers5)
        Me.Controls.Add(Me.DisplayCaption)
        Me.Controls.Add(Me.HandDisplays8)
        Me.Controls.Add(Me.HandDisplays7)
        Me.Controls.Add(Me.HandDisplays6)
        Me.Controls.Add(Me.HandDisplays5)
        Me.Controls.Add(Me.HandDisplays4)
        Me.Controls.Add(Me.HandDisplays3)
        Me.Controls.Add(Me.HandDisplays2)
        Me.Controls.Add(Me.HandDisplays1)
        Me.Controls.Add(Me.HandDisplays0)
        Me.Controls.Add(Me.MoneyBox)
        Me.Controls.Add(Me.TotalBetLabel)
        Me.Controls.Add(Me.PlayersCashLabel)
        Me.Controls.Add(Me.PlayersWinLabel)
        Me.Controls.Add(Me.SpeedButton)
        Me.Controls.Add(Me.MoreGamesButton)
        Me.Controls.Add(Me.DealDrawButton)
        Me.Controls.Add(Me.BetMaxButton)
        Me.Controls.Add(Me.BetOneEachButton)
        Me.Controls.Add(Me.MainCard4)
        Me.Controls.Add(Me.MainCard3)
        Me.Controls.Add(Me.MainCard2)
        Me.Controls.Add(Me.MainCard1)
        Me.Controls.Add(Me.MainCard0)
        Me.Controls.Add(Me.BigDisplay)
        Me.Controls.Add(Me.HoldPic1)
        Me.Controls.Add(Me.HoldPic2)
        Me.Controls.Add(Me.HoldPic4)
        Me.Controls.Add(Me.HoldPic3)
        Me.Controls.Add(Me.HoldPic0)
        Me.Controls.Add(Me.SmallCardPicBox244)
        Me.Controls.Add(Me.SmallCardPicBox243)
        Me.Controls.Add(Me.SmallCardPicBox242)
        Me.Controls.Add(Me.SmallCardPicBox241)
        Me.Controls.Add(Me.SmallCardPicBox240)
        Me.Controls.Add(Me.SmallCardPicBox239)
        Me.Controls.Add(Me.SmallCardPicBox238)
        Me.Controls.Add(Me.SmallCardPicBox237)
        Me.Controls.Add(Me.SmallCardPicBox236)
        Me.Controls.Add(Me.SmallCardPicBox235)
        Me.Controls.Add(Me.SmallCardPicBox234)
        Me.Controls.Add(Me.SmallCardPicBox233)
        Me.Controls.Add(Me.SmallCardPicBox232)
        Me.Controls.Add(Me.SmallCardPicBox231)
        Me.Controls.Add(Me.SmallCardPicBox230)
        Me.Controls.Add(Me.SmallCardPicBox229)
        Me.Controls.Add(Me.SmallCardPicBox228)
        Me.Controls.Add(Me.SmallCardPicBox227)

    End Sub

End Class
