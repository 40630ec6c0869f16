Partial Class Classic_FrmMultiPoker
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'SmallCardPicBox57
        '
        Me.SmallCardPicBox57.Location = New System.Drawing.Point(499, 61)
        Me.SmallCardPicBox57.Name = "SmallCardPicBox57"
        Me.SmallCardPicBox57.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox57.TabIndex = 57
        Me.SmallCardPicBox57.TabStop = False
        '
        'SmallCardPicBox56
        '
        Me.SmallCardPicBox56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox56.Location = New System.Drawing.Point(480, 61)
        Me.SmallCardPicBox56.Name = "SmallCardPicBox56"
        Me.SmallCardPicBox56.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox56.TabIndex = 56
        Me.SmallCardPicBox56.TabStop = False
        '
        'SmallCardPicBox55
        '
        Me.SmallCardPicBox55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox55.Location = New System.Drawing.Point(461, 61)
        Me.SmallCardPicBox55.Name = "SmallCardPicBox55"
        Me.SmallCardPicBox55.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox55.TabIndex = 55
        Me.SmallCardPicBox55.TabStop = False
        '
        'SmallCardPicBox54
        '
        Me.SmallCardPicBox54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox54.Location = New System.Drawing.Point(428, 61)
        Me.SmallCardPicBox54.Name = "SmallCardPicBox54"
        Me.SmallCardPicBox54.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox54.TabIndex = 54
        Me.SmallCardPicBox54.TabStop = False
        '
        'SmallCardPicBox53
        '
        Me.SmallCardPicBox53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox53.Location = New System.Drawing.Point(409, 61)
        Me.SmallCardPicBox53.Name = "SmallCardPicBox53"
        Me.SmallCardPicBox53.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox53.TabIndex = 53
        Me.SmallCardPicBox53.TabStop = False
        '
        'SmallCardPicBox52
        '
        Me.SmallCardPicBox52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox52.Location = New System.Drawing.Point(390, 61)
        Me.SmallCardPicBox52.Name = "SmallCardPicBox52"
        Me.SmallCardPicBox52.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox52.TabIndex = 52
        Me.SmallCardPicBox52.TabStop = False
        '
        'SmallCardPicBox51
        '
        Me.SmallCardPicBox51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox51.Location = New System.Drawing.Point(371, 61)
        Me.SmallCardPicBox51.Name = "SmallCardPicBox51"
        Me.SmallCardPicBox51.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox51.TabIndex = 51
        Me.SmallCardPicBox51.TabStop = False
        '
        'SmallCardPicBox50
        '
        Me.SmallCardPicBox50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox50.Location = New System.Drawing.Point(352, 61)
        Me.SmallCardPicBox50.Name = "SmallCardPicBox50"
        Me.SmallCardPicBox50.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox50.TabIndex = 50
        Me.SmallCardPicBox50.TabStop = False
        '
        'SmallCardPicBox49
        '
        Me.SmallCardPicBox49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox49.Location = New System.Drawing.Point(317, 61)
        Me.SmallCardPicBox49.Name = "SmallCardPicBox49"
        Me.SmallCardPicBox49.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox49.TabIndex = 49
        Me.SmallCardPicBox49.TabStop = False
        '
        'SmallCardPicBox48
        '
        Me.SmallCardPicBox48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox48.Location = New System.Drawing.Point(298, 61)
        Me.SmallCardPicBox48.Name = "SmallCardPicBox48"
        Me.SmallCardPicBox48.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox48.TabIndex = 48
        Me.SmallCardPicBox48.TabStop = False
        '
        'SmallCardPicBox47
        '
        Me.SmallCardPicBox47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox47.Location = New System.Drawing.Point(279, 61)
        Me.SmallCardPicBox47.Name = "SmallCardPicBox47"
        Me.SmallCardPicBox47.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox47.TabIndex = 47
        Me.SmallCardPicBox47.TabStop = False
        '
        'SmallCardPicBox46
        '
        Me.SmallCardPicBox46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox46.Location = New System.Drawing.Point(260, 61)
        Me.SmallCardPicBox46.Name = "SmallCardPicBox46"
        Me.SmallCardPicBox46.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox46.TabIndex = 46
        Me.SmallCardPicBox46.TabStop = False
        '
        'SmallCardPicBox45
        '
        Me.SmallCardPicBox45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox45.Location = New System.Drawing.Point(241, 61)
        Me.SmallCardPicBox45.Name = "SmallCardPicBox45"
        Me.SmallCardPicBox45.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox45.TabIndex = 45
        Me.SmallCardPicBox45.TabStop = False
        '
        'SmallCardPicBox44
        '
        Me.SmallCardPicBox44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox44.Location = New System.Drawing.Point(209, 61)
        Me.SmallCardPicBox44.Name = "SmallCardPicBox44"
        Me.SmallCardPicBox44.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox44.TabIndex = 44
        Me.SmallCardPicBox44.TabStop = False
        '
        'SmallCardPicBox43
        '
        Me.SmallCardPicBox43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox43.Location = New System.Drawing.Point(190, 61)
        Me.SmallCardPicBox43.Name = "SmallCardPicBox43"
        Me.SmallCardPicBox43.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox43.TabIndex = 43
        Me.SmallCardPicBox43.TabStop = False
        '
        'SmallCardPicBox42
        '
        Me.SmallCardPicBox42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox42.Location = New System.Drawing.Point(171, 61)
        Me.SmallCardPicBox42.Name = "SmallCardPicBox42"
        Me.SmallCardPicBox42.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox42.TabIndex = 42
        Me.SmallCardPicBox42.TabStop = False
        '
        'SmallCardPicBox41
        '
        Me.SmallCardPicBox41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox41.Location = New System.Drawing.Point(152, 61)
        Me.SmallCardPicBox41.Name = "SmallCardPicBox41"
        Me.SmallCardPicBox41.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox41.TabIndex = 41
        Me.SmallCardPicBox41.TabStop = False
        '
        'SmallCardPicBox40
        '
        Me.SmallCardPicBox40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox40.Location = New System.Drawing.Point(133, 61)
        Me.SmallCardPicBox40.Name = "SmallCardPicBox40"
        Me.SmallCardPicBox40.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox40.TabIndex = 40
        Me.SmallCardPicBox40.TabStop = False
        '
        'SmallCardPicBox39
        '
        Me.SmallCardPicBox39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox39.Location = New System.Drawing.Point(99, 61)
        Me.SmallCardPicBox39.Name = "SmallCardPicBox39"
        Me.SmallCardPicBox39.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox39.TabIndex = 39
        Me.SmallCardPicBox39.TabStop = False
        '
        'SmallCardPicBox38
        '
        Me.SmallCardPicBox38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox38.Location = New System.Drawing.Point(80, 61)
        Me.SmallCardPicBox38.Name = "SmallCardPicBox38"
        Me.SmallCardPicBox38.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox38.TabIndex = 38
        Me.SmallCardPicBox38.TabStop = False
        '
        'SmallCardPicBox37
        '
        Me.SmallCardPicBox37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox37.Location = New System.Drawing.Point(61, 61)
        Me.SmallCardPicBox37.Name = "SmallCardPicBox37"
        Me.SmallCardPicBox37.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox37.TabIndex = 37
        Me.SmallCardPicBox37.TabStop = False
        '
        'SmallCardPicBox36
        '
        Me.SmallCardPicBox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox36.Location = New System.Drawing.Point(42, 61)
        Me.SmallCardPicBox36.Name = "SmallCardPicBox36"
        Me.SmallCardPicBox36.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox36.TabIndex = 36
        Me.SmallCardPicBox36.TabStop = False
        '
        'SmallCardPicBox35
        '
        Me.SmallCardPicBox35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox35.Location = New System.Drawing.Point(23, 61)
        Me.SmallCardPicBox35.Name = "SmallCardPicBox35"
        Me.SmallCardPicBox35.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox35.TabIndex = 35
        Me.SmallCardPicBox35.TabStop = False
        '
        'SmallCardPicBox104
        '
        Me.SmallCardPicBox104.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox104.Location = New System.Drawing.Point(758, 109)
        Me.SmallCardPicBox104.Name = "SmallCardPicBox104"
        Me.SmallCardPicBox104.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox104.TabIndex = 104
        Me.SmallCardPicBox104.TabStop = False
        '
        'SmallCardPicBox103
        '
        Me.SmallCardPicBox103.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox103.Location = New System.Drawing.Point(739, 109)
        Me.SmallCardPicBox103.Name = "SmallCardPicBox103"
        Me.SmallCardPicBox103.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox103.TabIndex = 103
        Me.SmallCardPicBox103.TabStop = False
        '
        'SmallCardPicBox102
        '
        Me.SmallCardPicBox102.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox102.Location = New System.Drawing.Point(720, 109)
        Me.SmallCardPicBox102.Name = "SmallCardPicBox102"
        Me.SmallCardPicBox102.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox102.TabIndex = 102
        Me.SmallCardPicBox102.TabStop = False
        '
        'SmallCardPicBox101
        '
        Me.SmallCardPicBox101.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox101.Location = New System.Drawing.Point(701, 109)
        Me.SmallCardPicBox101.Name = "SmallCardPicBox101"
        Me.SmallCardPicBox101.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox101.TabIndex = 101
        Me.SmallCardPicBox101.TabStop = False
        '
        'SmallCardPicBox100
        '
        Me.SmallCardPicBox100.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox100.Location = New System.Drawing.Point(682, 109)
        Me.SmallCardPicBox100.Name = "SmallCardPicBox100"
        Me.SmallCardPicBox100.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox100.TabIndex = 100
        Me.SmallCardPicBox100.TabStop = False
        '
        'SmallCardPicBox99
        '
        Me.SmallCardPicBox99.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox99.Location = New System.Drawing.Point(648, 109)
        Me.SmallCardPicBox99.Name = "SmallCardPicBox99"
        Me.SmallCardPicBox99.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox99.TabIndex = 99
        Me.SmallCardPicBox99.TabStop = False
        '
        'SmallCardPicBox98
        '
        Me.SmallCardPicBox98.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox98.Location = New System.Drawing.Point(629, 109)
        Me.SmallCardPicBox98.Name = "SmallCardPicBox98"
        Me.SmallCardPicBox98.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox98.TabIndex = 98
        Me.SmallCardPicBox98.TabStop = False
        '
        'SmallCardPicBox97
        '
        Me.SmallCardPicBox97.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox97.Location = New System.Drawing.Point(610, 109)
        Me.SmallCardPicBox97.Name = "SmallCardPicBox97"
        Me.SmallCardPicBox97.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox97.TabIndex = 97
        Me.SmallCardPicBox97.TabStop = False
        '
        'SmallCardPicBox96
        '
        Me.SmallCardPicBox96.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox96.Location = New System.Drawing.Point(591, 109)
        Me.SmallCardPicBox96.Name = "SmallCardPicBox96"
        Me.SmallCardPicBox96.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox96.TabIndex = 96
        Me.SmallCardPicBox96.TabStop = False
        '
        'SmallCardPicBox95
        '
        Me.SmallCardPicBox95.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox95.Location = New System.Drawing.Point(572, 109)
        Me.SmallCardPicBox95.Name = "SmallCardPicBox95"
        Me.SmallCardPicBox95.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox95.TabIndex = 95
        Me.SmallCardPicBox95.TabStop = False
        '
        'SmallCardPicBox94
        '
        Me.SmallCardPicBox94.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox94.Location = New System.Drawing.Point(537, 109)
        Me.SmallCardPicBox94.Name = "SmallCardPicBox94"
        Me.SmallCardPicBox94.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox94.TabIndex = 94
        Me.SmallCardPicBox94.TabStop = False
        '
        'SmallCardPicBox93
        '
        Me.SmallCardPicBox93.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox93.Location = New System.Drawing.Point(518, 109)
        Me.SmallCardPicBox93.Name = "SmallCardPicBox93"
        Me.SmallCardPicBox93.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox93.TabIndex = 93
        Me.SmallCardPicBox93.TabStop = False
        '
        'SmallCardPicBox92
        '
        Me.SmallCardPicBox92.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox92.Location = New System.Drawing.Point(499, 109)
        Me.SmallCardPicBox92.Name = "SmallCardPicBox92"
        Me.SmallCardPicBox92.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox92.TabIndex = 92
        Me.SmallCardPicBox92.TabStop = False
        '
        'SmallCardPicBox91
        '
        Me.SmallCardPicBox91.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox91.Location = New System.Drawing.Point(480, 109)
        Me.SmallCardPicBox91.Name = "SmallCardPicBox91"
        Me.SmallCardPicBox91.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox91.TabIndex = 91
        Me.SmallCardPicBox91.TabStop = False
        '
        'SmallCardPicBox90
        '
        Me.SmallCardPicBox90.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox90.Location = New System.Drawing.Point(461, 109)
        Me.SmallCardPicBox90.Name = "SmallCardPicBox90"
        Me.SmallCardPicBox90.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox90.TabIndex = 90
        Me.SmallCardPicBox90.TabStop = False
        '
        'SmallCardPicBox89
        '
        Me.SmallCardPicBox89.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox89.Location = New System.Drawing.Point(428, 109)
        Me.SmallCardPicBox89.Name = "SmallCardPicBox89"
        Me.SmallCardPicBox89.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox89.TabIndex = 89
        Me.SmallCardPicBox89.TabStop = False
        '
        'SmallCardPicBox88
        '
        Me.SmallCardPicBox88.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox88.Location = New System.Drawing.Point(409, 109)
        Me.SmallCardPicBox88.Name = "SmallCardPicBox88"
        Me.SmallCardPicBox88.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox88.TabIndex = 88
        Me.SmallCardPicBox88.TabStop = False
        '
        'SmallCardPicBox87
        '
        Me.SmallCardPicBox87.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox87.Location = New System.Drawing.Point(390, 109)
        Me.SmallCardPicBox87.Name = "SmallCardPicBox87"
        Me.SmallCardPicBox87.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox87.TabIndex = 87
        Me.SmallCardPicBox87.TabStop = False
        '
        'SmallCardPicBox86
        '
        Me.SmallCardPicBox86.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox86.Location = New System.Drawing.Point(371, 109)
        Me.SmallCardPicBox86.Name = "SmallCardPicBox86"
        Me.SmallCardPicBox86.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox86.TabIndex = 86
        Me.SmallCardPicBox86.TabStop = False
        '
        'SmallCardPicBox85
        '
        Me.SmallCardPicBox85.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox85.Location = New System.Drawing.Point(352, 109)
        Me.SmallCardPicBox85.Name = "SmallCardPicBox85"
        Me.SmallCardPicBox85.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox85.TabIndex = 85
        Me.SmallCardPicBox85.TabStop = False
        '
        'SmallCardPicBox84
        '
        Me.SmallCardPicBox84.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox84.Location = New System.Drawing.Point(317, 109)
        Me.SmallCardPicBox84.Name = "SmallCardPicBox84"
        Me.SmallCardPicBox84.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox84.TabIndex = 84
        Me.SmallCardPicBox84.TabStop = False
        '
        'SmallCardPicBox83
        '
        Me.SmallCardPicBox83.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox83.Location = New System.Drawing.Point(298, 109)
        Me.SmallCardPicBox83.Name = "SmallCardPicBox83"
        Me.SmallCardPicBox83.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox83.TabIndex = 83
        Me.SmallCardPicBox83.TabStop = False
        '
        'SmallCardPicBox82
        '
        Me.SmallCardPicBox82.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox82.Location = New System.Drawing.Point(279, 109)
        Me.SmallCardPicBox82.Name = "SmallCardPicBox82"
        Me.SmallCardPicBox82.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox82.TabIndex = 82
        Me.SmallCardPicBox82.TabStop = False
        '
        'SmallCardPicBox81
        '
        Me.SmallCardPicBox81.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox81.Location = New System.Drawing.Point(260, 109)
        Me.SmallCardPicBox81.Name = "SmallCardPicBox81"
        Me.SmallCardPicBox81.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox81.TabIndex = 81
        Me.SmallCardPicBox81.TabStop = False
        '
        'SmallCardPicBox80
        '
        Me.SmallCardPicBox80.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox80.Location = New System.Drawing.Point(241, 109)
        Me.SmallCardPicBox80.Name = "SmallCardPicBox80"
        Me.SmallCardPicBox80.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox80.TabIndex = 80
        Me.SmallCardPicBox80.TabStop = False
        '
        'SmallCardPicBox79
        '
        Me.SmallCardPicBox79.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox79.Location = New System.Drawing.Point(209, 109)
        Me.SmallCardPicBox79.Name = "SmallCardPicBox79"
        Me.SmallCardPicBox79.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox79.TabIndex = 79
        Me.SmallCardPicBox79.TabStop = False
        '
        'SmallCardPicBox78
        '
        Me.SmallCardPicBox78.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox78.Location = New System.Drawing.Point(190, 109)
        Me.SmallCardPicBox78.Name = "SmallCardPicBox78"
        Me.SmallCardPicBox78.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox78.TabIndex = 78
        Me.SmallCardPicBox78.TabStop = False
        '
        'SmallCardPicBox77
        '
        Me.SmallCardPicBox77.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox77.Location = New System.Drawing.Point(171, 109)
        Me.SmallCardPicBox77.Name = "SmallCardPicBox77"
        Me.SmallCardPicBox77.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox77.TabIndex = 77
        Me.SmallCardPicBox77.TabStop = False
        '
        'SmallCardPicBox76
        '
        Me.SmallCardPicBox76.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox76.Location = New System.Drawing.Point(152, 109)
        Me.SmallCardPicBox76.Name = "SmallCardPicBox76"
        Me.SmallCardPicBox76.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox76.TabIndex = 76
        Me.SmallCardPicBox76.TabStop = False
        '
        'SmallCardPicBox75
        '
        Me.SmallCardPicBox75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox75.Location = New System.Drawing.Point(133, 109)
        Me.SmallCardPicBox75.Name = "SmallCardPicBox75"
        Me.SmallCardPicBox75.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox75.TabIndex = 75
        Me.SmallCardPicBox75.TabStop = False
        '
        'SmallCardPicBox74
        '
        Me.SmallCardPicBox74.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox74.Location = New System.Drawing.Point(99, 109)
        Me.SmallCardPicBox74.Name = "SmallCardPicBox74"
        Me.SmallCardPicBox74.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox74.TabIndex = 74
        Me.SmallCardPicBox74.TabStop = False
        '
        'SmallCardPicBox73
        '
        Me.SmallCardPicBox73.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox73.Location = New System.Drawing.Point(80, 109)
        Me.SmallCardPicBox73.Name = "SmallCardPicBox73"
        Me.SmallCardPicBox73.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox73.TabIndex = 73
        Me.SmallCardPicBox73.TabStop = False
        '
        'SmallCardPicBox72
        '
        Me.SmallCardPicBox72.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox72.Location = New System.Drawing.Point(61, 109)
        Me.SmallCardPicBox72.Name = "SmallCardPicBox72"
        Me.SmallCardPicBox72.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox72.TabIndex = 72
        Me.SmallCardPicBox72.TabStop = False
        '
        'SmallCardPicBox71
        '
        Me.SmallCardPicBox71.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox71.Location = New System.Drawing.Point(42, 109)
        Me.SmallCardPicBox71.Name = "SmallCardPicBox71"
        Me.SmallCardPicBox71.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox71.TabIndex = 71
        Me.SmallCardPicBox71.TabStop = False
        '
        'SmallCardPicBox70
        '
        Me.SmallCardPicBox70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox70.Location = New System.Drawing.Point(23, 109)
        Me.SmallCardPicBox70.Name = "SmallCardPicBox70"
        Me.SmallCardPicBox70.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox70.TabIndex = 70
        Me.SmallCardPicBox70.TabStop = False
        '
        'SmallCardPicBox139
        '
        Me.SmallCardPicBox139.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox139.Location = New System.Drawing.Point(758, 155)
        Me.SmallCardPicBox139.Name = "SmallCardPicBox139"
        Me.SmallCardPicBox139.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox139.TabIndex = 139
        Me.SmallCardPicBox139.TabStop = False
        '
        'SmallCardPicBox138
        '
        Me.SmallCardPicBox138.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox138.Location = New System.Drawing.Point(739, 155)
        Me.SmallCardPicBox138.Name = "SmallCardPicBox138"
        Me.SmallCardPicBox138.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox138.TabIndex = 138
        Me.SmallCardPicBox138.TabStop = False
        '
        'SmallCardPicBox137
        '
        Me.SmallCardPicBox137.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox137.Location = New System.Drawing.Point(720, 155)
        Me.SmallCardPicBox137.Name = "SmallCardPicBox137"
        Me.SmallCardPicBox137.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox137.TabIndex = 137
        Me.SmallCardPicBox137.TabStop = False
        '
        'SmallCardPicBox136
        '
        Me.SmallCardPicBox136.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox136.Location = New System.Drawing.Point(701, 155)
        Me.SmallCardPicBox136.Name = "SmallCardPicBox136"
        Me.SmallCardPicBox136.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox136.TabIndex = 136
        Me.SmallCardPicBox136.TabStop = False
        '
        'SmallCardPicBox135
        '
        Me.SmallCardPicBox135.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox135.Location = New System.Drawing.Point(682, 155)
        Me.SmallCardPicBox135.Name = "SmallCardPicBox135"
        Me.SmallCardPicBox135.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox135.TabIndex = 135
        Me.SmallCardPicBox135.TabStop = False
        '
        'SmallCardPicBox134
        '
        Me.SmallCardPicBox134.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox134.Location = New System.Drawing.Point(648, 155)
        Me.SmallCardPicBox134.Name = "SmallCardPicBox134"
        Me.SmallCardPicBox134.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox134.TabIndex = 134
        Me.SmallCardPicBox134.TabStop = False
        '
        'SmallCardPicBox133
        '
        Me.SmallCardPicBox133.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox133.Location = New System.Drawing.Point(629, 155)
        Me.SmallCardPicBox133.Name = "SmallCardPicBox133"
        Me.SmallCardPicBox133.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox133.TabIndex = 133
        Me.SmallCardPicBox133.TabStop = False
        '
        'SmallCardPicBox132
        '
        Me.SmallCardPicBox132.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox132.Location = New System.Drawing.Point(610, 155)
        Me.SmallCardPicBox132.Name = "SmallCardPicBox132"
        Me.SmallCardPicBox132.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox132.TabIndex = 132
        Me.SmallCardPicBox132.TabStop = False
        '
        'SmallCardPicBox131
        '
        Me.SmallCardPicBox131.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox131.Location = New System.Drawing.Point(591, 155)
        Me.SmallCardPicBox131.Name = "SmallCardPicBox131"
        Me.SmallCardPicBox131.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox131.TabIndex = 131
        Me.SmallCardPicBox131.TabStop = False
        '
        'SmallCardPicBox130
        '
        Me.SmallCardPicBox130.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox130.Location = New System.Drawing.Point(572, 155)
        Me.SmallCardPicBox130.Name = "SmallCardPicBox130"
        Me.SmallCardPicBox130.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox130.TabIndex = 130
        Me.SmallCardPicBox130.TabStop = False
        '
        'SmallCardPicBox129
        '
        Me.SmallCardPicBox129.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox129.Location = New System.Drawing.Point(537, 155)
        Me.SmallCardPicBox129.Name = "SmallCardPicBox129"
        Me.SmallCardPicBox129.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox129.TabIndex = 129
        Me.SmallCardPicBox129.TabStop = False
        '
        'SmallCardPicBox128
        '
        Me.SmallCardPicBox128.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox128.Location = New System.Drawing.Point(518, 155)
        Me.SmallCardPicBox128.Name = "SmallCardPicBox128"
        Me.SmallCardPicBox128.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox128.TabIndex = 128
        Me.SmallCardPicBox128.TabStop = False
        '
        'SmallCardPicBox127
        '
        Me.SmallCardPicBox127.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox127.Location = New System.Drawing.Point(499, 155)
        Me.SmallCardPicBox127.Name = "SmallCardPicBox127"
        Me.SmallCardPicBox127.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox127.TabIndex = 127
        Me.SmallCardPicBox127.TabStop = False
        '
        'SmallCardPicBox126
        '
        Me.SmallCardPicBox126.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox126.Location = New System.Drawing.Point(480, 155)
        Me.SmallCardPicBox126.Name = "SmallCardPicBox126"
        Me.SmallCardPicBox126.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox126.TabIndex = 126
        Me.SmallCardPicBox126.TabStop = False
        '
        'SmallCardPicBox125
        '
        Me.SmallCardPicBox125.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox125.Location = New System.Drawing.Point(461, 155)
        Me.SmallCardPicBox125.Name = "SmallCardPicBox125"
        Me.SmallCardPicBox125.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox125.TabIndex = 125
        Me.SmallCardPicBox125.TabStop = False
        '
        'SmallCardPicBox124
        '
        Me.SmallCardPicBox124.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox124.Location = New System.Drawing.Point(428, 155)
        Me.SmallCardPicBox124.Name = "SmallCardPicBox124"
        Me.SmallCardPicBox124.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox124.TabIndex = 124
        Me.SmallCardPicBox124.TabStop = False
        '
        'SmallCardPicBox123
        '
        Me.SmallCardPicBox123.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox123.Location = New System.Drawing.Point(409, 155)
        Me.SmallCardPicBox123.Name = "SmallCardPicBox123"
        Me.SmallCardPicBox123.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox123.TabIndex = 123
        Me.SmallCardPicBox123.TabStop = False
        '
        'SmallCardPicBox122
        '
        Me.SmallCardPicBox122.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox122.Location = New System.Drawing.Point(390, 155)
        Me.SmallCardPicBox122.Name = "SmallCardPicBox122"
        Me.SmallCardPicBox122.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox122.TabIndex = 122
        Me.SmallCardPicBox122.TabStop = False
        '
        'SmallCardPicBox121
        '
        Me.SmallCardPicBox121.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox121.Location = New System.Drawing.Point(371, 155)
        Me.SmallCardPicBox121.Name = "SmallCardPicBox121"
        Me.SmallCardPicBox121.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox121.TabIndex = 121
        Me.SmallCardPicBox121.TabStop = False
        '
        'SmallCardPicBox120
        '
        Me.SmallCardPicBox120.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox120.Location = New System.Drawing.Point(352, 155)
        Me.SmallCardPicBox120.Name = "SmallCardPicBox120"
        Me.SmallCardPicBox120.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox120.TabIndex = 120
        Me.SmallCardPicBox120.TabStop = False
        '
        'SmallCardPicBox119
        '
        Me.SmallCardPicBox119.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox119.Location = New System.Drawing.Point(317, 155)
        Me.SmallCardPicBox119.Name = "SmallCardPicBox119"
        Me.SmallCardPicBox119.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox119.TabIndex = 119
        Me.SmallCardPicBox119.TabStop = False
        '
        'SmallCardPicBox118
        '
        Me.SmallCardPicBox118.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox118.Location = New System.Drawing.Point(298, 155)
        Me.SmallCardPicBox118.Name = "SmallCardPicBox118"
        Me.SmallCardPicBox118.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox118.TabIndex = 118
        Me.SmallCardPicBox118.TabStop = False
        '
        'SmallCardPicBox117
        '
        Me.SmallCardPicBox117.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox117.Location = New System.Drawing.Point(279, 155)
        Me.SmallCardPicBox117.Name = "SmallCardPicBox117"
        Me.SmallCardPicBox117.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox117.TabIndex = 117
        Me.SmallCardPicBox117.TabStop = False
        '
        'SmallCardPicBox116
        '
        Me.SmallCardPicBox116.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox116.Location = New System.Drawing.Point(260, 155)
        Me.SmallCardPicBox116.Name = "SmallCardPicBox116"
        Me.SmallCardPicBox116.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox116.TabIndex = 116
        Me.SmallCardPicBox116.TabStop = False
        '
        'SmallCardPicBox115
        '
        Me.SmallCardPicBox115.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox115.Location = New System.Drawing.Point(241, 155)
        Me.SmallCardPicBox115.Name = "SmallCardPicBox115"
        Me.SmallCardPicBox115.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox115.TabIndex = 115
        Me.SmallCardPicBox115.TabStop = False
        '
        'SmallCardPicBox114
        '
        Me.SmallCardPicBox114.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox114.Location = New System.Drawing.Point(209, 155)
        Me.SmallCardPicBox114.Name = "SmallCardPicBox114"
        Me.SmallCardPicBox114.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox114.TabIndex = 114
        Me.SmallCardPicBox114.TabStop = False
        '
        'SmallCardPicBox113
        '
        Me.SmallCardPicBox113.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox113.Location = New System.Drawing.Point(190, 155)
        Me.SmallCardPicBox113.Name = "SmallCardPicBox113"
        Me.SmallCardPicBox113.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox113.TabIndex = 113
        Me.SmallCardPicBox113.TabStop = False
        '
        'SmallCardPicBox112
        '
        Me.SmallCardPicBox112.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox112.Location = New System.Drawing.Point(171, 155)
        Me.SmallCardPicBox112.Name = "SmallCardPicBox112"
        Me.SmallCardPicBox112.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox112.TabIndex = 112
        Me.SmallCardPicBox112.TabStop = False
        '
        'SmallCardPicBox111
        '
        Me.SmallCardPicBox111.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox111.Location = New System.Drawing.Point(152, 155)
        Me.SmallCardPicBox111.Name = "SmallCardPicBox111"
        Me.SmallCardPicBox111.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox111.TabIndex = 111
        Me.SmallCardPicBox111.TabStop = False
        '
        'SmallCardPicBox110
        '
        Me.SmallCardPicBox110.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox110.Location = New System.Drawing.Point(133, 155)
        Me.SmallCardPicBox110.Name = "SmallCardPicBox110"
        Me.SmallCardPicBox110.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox110.TabIndex = 110
        Me.SmallCardPicBox110.TabStop = False
        '
        'SmallCardPicBox109
        '
        Me.SmallCardPicBox109.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox109.Location = New System.Drawing.Point(99, 155)
        Me.SmallCardPicBox109.Name = "SmallCardPicBox109"
        Me.SmallCardPicBox109.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox109.TabIndex = 109
        Me.SmallCardPicBox109.TabStop = False
        '
        'SmallCardPicBox108
        '
        Me.SmallCardPicBox108.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox108.Location = New System.Drawing.Point(80, 155)
        Me.SmallCardPicBox108.Name = "SmallCardPicBox108"
        Me.SmallCardPicBox108.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox108.TabIndex = 108
        Me.SmallCardPicBox108.TabStop = False
        '
        'SmallCardPicBox107
        '
        Me.SmallCardPicBox107.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox107.Location = New System.Drawing.Point(61, 155)
        Me.SmallCardPicBox107.Name = "SmallCardPicBox107"
        Me.SmallCardPicBox107.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox107.TabIndex = 107
        Me.SmallCardPicBox107.TabStop = False
        '
        'SmallCardPicBox106
        '
        Me.SmallCardPicBox106.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox106.Location = New System.Drawing.Point(42, 155)
        Me.SmallCardPicBox106.Name = "SmallCardPicBox106"
        Me.SmallCardPicBox106.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox106.TabIndex = 106
        Me.SmallCardPicBox106.TabStop = False
        '
        'SmallCardPicBox105
        '
        Me.SmallCardPicBox105.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox105.Location = New System.Drawing.Point(23, 155)
        Me.SmallCardPicBox105.Name = "SmallCardPicBox105"
        Me.SmallCardPicBox105.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox105.TabIndex = 105
        Me.SmallCardPicBox105.TabStop = False
        '
        'SmallCardPicBox174
        '
        Me.SmallCardPicBox174.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox174.Location = New System.Drawing.Point(758, 198)
        Me.SmallCardPicBox174.Name = "SmallCardPicBox174"
        Me.SmallCardPicBox174.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox174.TabIndex = 174
        Me.SmallCardPicBox174.TabStop = False
        '
        'SmallCardPicBox173
        '
        Me.SmallCardPicBox173.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox173.Location = New System.Drawing.Point(739, 198)
        Me.SmallCardPicBox173.Name = "SmallCardPicBox173"
        Me.SmallCardPicBox173.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox173.TabIndex = 173
        Me.SmallCardPicBox173.TabStop = False
        '
        'SmallCardPicBox172
        '
        Me.SmallCardPicBox172.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox172.Location = New System.Drawing.Point(720, 198)
        Me.SmallCardPicBox172.Name = "SmallCardPicBox172"
        Me.SmallCardPicBox172.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox172.TabIndex = 172
        Me.SmallCardPicBox172.TabStop = False
        '
        'SmallCardPicBox171
        '
        Me.SmallCardPicBox171.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox171.Location = New System.Drawing.Point(701, 198)
        Me.SmallCardPicBox171.Name = "SmallCardPicBox171"
        Me.SmallCardPicBox171.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox171.TabIndex = 171
        Me.SmallCardPicBox171.TabStop = False
        '
        'SmallCardPicBox170
        '
        Me.SmallCardPicBox170.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox170.Location = New System.Drawing.Point(682, 198)
        Me.SmallCardPicBox170.Name = "SmallCardPicBox170"
        Me.SmallCardPicBox170.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox170.TabIndex = 170
        Me.SmallCardPicBox170.TabStop = False
        '
        'SmallCardPicBox169
        '
        Me.SmallCardPicBox169.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox169.Location = New System.Drawing.Point(648, 198)
        Me.SmallCardPicBox169.Name = "SmallCardPicBox169"
        Me.SmallCardPicBox169.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox169.TabIndex = 169
        Me.SmallCardPicBox169.TabStop = False
        '
        'SmallCardPicBox168
        '
        Me.SmallCardPicBox168.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox168.Location = New System.Drawing.Point(629, 198)
        Me.SmallCardPicBox168.Name = "SmallCardPicBox168"
        Me.SmallCardPicBox168.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox168.TabIndex = 168
        Me.SmallCardPicBox168.TabStop = False
        '
        'SmallCardPicBox167
        '
        Me.SmallCardPicBox167.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox167.Location = New System.Drawing.Point(610, 198)
        Me.SmallCardPicBox167.Name = "SmallCardPicBox167"
        Me.SmallCardPicBox167.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox167.TabIndex = 167
        Me.SmallCardPicBox167.TabStop = False
        '
        'SmallCardPicBox166
        '
        Me.SmallCardPicBox166.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox166.Location = New System.Drawing.Point(591, 198)
        Me.SmallCardPicBox166.Name = "SmallCardPicBox166"
        Me.SmallCardPicBox166.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox166.TabIndex = 166
        Me.SmallCardPicBox166.TabStop = False
        '
        'SmallCardPicBox165
        '
        Me.SmallCardPicBox165.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox165.Location = New System.Drawing.Point(572, 198)
        Me.SmallCardPicBox165.Name = "SmallCardPicBox165"
        Me.SmallCardPicBox165.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox165.TabIndex = 165
        Me.SmallCardPicBox165.TabStop = False
        '
        'SmallCardPicBox164
        '
        Me.SmallCardPicBox164.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox164.Location = New System.Drawing.Point(537, 198)
        Me.SmallCardPicBox164.Name = "SmallCardPicBox164"
        Me.SmallCardPicBox164.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox164.TabIndex = 164
        Me.SmallCardPicBox164.TabStop = False
        '
        'SmallCardPicBox163
        '
        Me.SmallCardPicBox163.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox163.Location = New System.Drawing.Point(518, 198)
        Me.SmallCardPicBox163.Name = "SmallCardPicBox163"
        Me.SmallCardPicBox163.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox163.TabIndex = 163
        Me.SmallCardPicBox163.TabStop = False
        '
        'SmallCardPicBox162
        '
        Me.SmallCardPicBox162.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox162.Location = New System.Drawing.Point(499, 198)
        Me.SmallCardPicBox162.Name = "SmallCardPicBox162"
        Me.SmallCardPicBox162.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox162.TabIndex = 162
        Me.SmallCardPicBox162.TabStop = False
        '
        'SmallCardPicBox161
        '
        Me.SmallCardPicBox161.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox161.Location = New System.Drawing.Point(480, 198)
        Me.SmallCardPicBox161.Name = "SmallCardPicBox161"
        Me.SmallCardPicBox161.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox161.TabIndex = 161
        Me.SmallCardPicBox161.TabStop = False
        '
        'SmallCardPicBox160
        '
        Me.SmallCardPicBox160.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox160.Location = New System.Drawing.Point(461, 198)
        Me.SmallCardPicBox160.Name = "SmallCardPicBox160"
        Me.SmallCardPicBox160.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox160.TabIndex = 160
        Me.SmallCardPicBox160.TabStop = False
        '
        'SmallCardPicBox159
        '
        Me.SmallCardPicBox159.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox159.Location = New System.Drawing.Point(428, 198)
        Me.SmallCardPicBox159.Name = "SmallCardPicBox159"
        Me.SmallCardPicBox159.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox159.TabIndex = 159
        Me.SmallCardPicBox159.TabStop = False
        '
        'SmallCardPicBox158
        '
        Me.SmallCardPicBox158.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox158.Location = New System.Drawing.Point(409, 198)
        Me.SmallCardPicBox158.Name = "SmallCardPicBox158"
        Me.SmallCardPicBox158.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox158.TabIndex = 158
        Me.SmallCardPicBox158.TabStop = False
        '
        'SmallCardPicBox157
        '
        Me.SmallCardPicBox157.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox157.Location = New System.Drawing.Point(390, 198)
        Me.SmallCardPicBox157.Name = "SmallCardPicBox157"
        Me.SmallCardPicBox157.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox157.TabIndex = 157
        Me.SmallCardPicBox157.TabStop = False
        '
        'SmallCardPicBox156
        '
        Me.SmallCardPicBox156.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox156.Location = New System.Drawing.Point(371, 198)
        Me.SmallCardPicBox156.Name = "SmallCardPicBox156"
        Me.SmallCardPicBox156.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox156.TabIndex = 156
        Me.SmallCardPicBox156.TabStop = False
        '
        'SmallCardPicBox155
        '
        Me.SmallCardPicBox155.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox155.Location = New System.Drawing.Point(352, 198)
        Me.SmallCardPicBox155.Name = "SmallCardPicBox155"
        Me.SmallCardPicBox155.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox155.TabIndex = 155
        Me.SmallCardPicBox155.TabStop = False
        '
        'SmallCardPicBox154
        '
        Me.SmallCardPicBox154.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox154.Location = New System.Drawing.Point(317, 198)
        Me.SmallCardPicBox154.Name = "SmallCardPicBox154"
        Me.SmallCardPicBox154.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox154.TabIndex = 154
        Me.SmallCardPicBox154.TabStop = False
        '
        'SmallCardPicBox153
        '
        Me.SmallCardPicBox153.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox153.Location = New System.Drawing.Point(298, 198)
        Me.SmallCardPicBox153.Name = "SmallCardPicBox153"
        Me.SmallCardPicBox153.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox153.TabIndex = 153
        Me.SmallCardPicBox153.TabStop = False
        '
        'SmallCardPicBox152
        '
        Me.SmallCardPicBox152.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox152.Location = New System.Drawing.Point(279, 198)
        Me.SmallCardPicBox152.Name = "SmallCardPicBox152"
        Me.SmallCardPicBox152.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox152.TabIndex = 152
        Me.SmallCardPicBox152.TabStop = False
        '
        'SmallCardPicBox151
        '
        Me.SmallCardPicBox151.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox151.Location = New System.Drawing.Point(260, 198)
        Me.SmallCardPicBox151.Name = "SmallCardPicBox151"
        Me.SmallCardPicBox151.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox151.TabIndex = 151
        Me.SmallCardPicBox151.TabStop = False
        '
        'SmallCardPicBox150
        '
        Me.SmallCardPicBox150.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox150.Location = New System.Drawing.Point(241, 198)
        Me.SmallCardPicBox150.Name = "SmallCardPicBox150"
        Me.SmallCardPicBox150.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox150.TabIndex = 150
        Me.SmallCardPicBox150.TabStop = False
        '
        'SmallCardPicBox149
        '
        Me.SmallCardPicBox149.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox149.Location = New System.Drawing.Point(209, 198)
        Me.SmallCardPicBox149.Name = "SmallCardPicBox149"
        Me.SmallCardPicBox149.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox149.TabIndex = 149
        Me.SmallCardPicBox149.TabStop = False
        '
        'SmallCardPicBox148
        '
        Me.SmallCardPicBox148.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox148.Location = New System.Drawing.Point(190, 198)
        Me.SmallCardPicBox148.Name = "SmallCardPicBox148"
        Me.SmallCardPicBox148.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox148.TabIndex = 148
        Me.SmallCardPicBox148.TabStop = False
        '
        'SmallCardPicBox147
        '
        Me.SmallCardPicBox147.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox147.Location = New System.Drawing.Point(171, 198)
        Me.SmallCardPicBox147.Name = "SmallCardPicBox147"
        Me.SmallCardPicBox147.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox147.TabIndex = 147
        Me.SmallCardPicBox147.TabStop = False
        '
        'SmallCardPicBox146
        '
        Me.SmallCardPicBox146.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox146.Location = New System.Drawing.Point(152, 198)
        Me.SmallCardPicBox146.Name = "SmallCardPicBox146"
        Me.SmallCardPicBox146.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox146.TabIndex = 146
        Me.SmallCardPicBox146.TabStop = False
        '
        'SmallCardPicBox145
        '
        Me.SmallCardPicBox145.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox145.Location = New System.Drawing.Point(133, 198)
        Me.SmallCardPicBox145.Name = "SmallCardPicBox145"
        Me.SmallCardPicBox145.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox145.TabIndex = 145
        Me.SmallCardPicBox145.TabStop = False
        '
        'SmallCardPicBox144
        '
        Me.SmallCardPicBox144.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox144.Location = New System.Drawing.Point(99, 198)
        Me.SmallCardPicBox144.Name = "SmallCardPicBox144"
        Me.SmallCardPicBox144.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox144.TabIndex = 144
        Me.SmallCardPicBox144.TabStop = False
        '
        'SmallCardPicBox143
        '
        Me.SmallCardPicBox143.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox143.Location = New System.Drawing.Point(80, 198)
        Me.SmallCardPicBox143.Name = "SmallCardPicBox143"
        Me.SmallCardPicBox143.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox143.TabIndex = 143
        Me.SmallCardPicBox143.TabStop = False
        '
        'SmallCardPicBox142
        '
        Me.SmallCardPicBox142.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox142.Location = New System.Drawing.Point(61, 198)
        Me.SmallCardPicBox142.Name = "SmallCardPicBox142"
        Me.SmallCardPicBox142.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox142.TabIndex = 142
        Me.SmallCardPicBox142.TabStop = False
        '
        'SmallCardPicBox141
        '
        Me.SmallCardPicBox141.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox141.Location = New System.Drawing.Point(42, 198)
        Me.SmallCardPicBox141.Name = "SmallCardPicBox141"
        Me.SmallCardPicBox141.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox141.TabIndex = 141
        Me.SmallCardPicBox141.TabStop = False
        '
        'SmallCardPicBox140
        '
        Me.SmallCardPicBox140.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox140.Location = New System.Drawing.Point(23, 198)
        Me.SmallCardPicBox140.Name = "SmallCardPicBox140"
        Me.SmallCardPicBox140.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox140.TabIndex = 140
        Me.SmallCardPicBox140.TabStop = False
        '
        'SmallCardPicBox209
        '
        Me.SmallCardPicBox209.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox209.Location = New System.Drawing.Point(758, 244)
        Me.SmallCardPicBox209.Name = "SmallCardPicBox209"
        Me.SmallCardPicBox209.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox209.TabIndex = 209
        Me.SmallCardPicBox209.TabStop = False
        '
        'SmallCardPicBox208
        '
        Me.SmallCardPicBox208.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox208.Location = New System.Drawing.Point(739, 244)
        Me.SmallCardPicBox208.Name = "SmallCardPicBox208"
        Me.SmallCardPicBox208.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox208.TabIndex = 208
        Me.SmallCardPicBox208.TabStop = False
        '
        'SmallCardPicBox207
        '
        Me.SmallCardPicBox207.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox207.Location = New System.Drawing.Point(720, 244)
        Me.SmallCardPicBox207.Name = "SmallCardPicBox207"
        Me.SmallCardPicBox207.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox207.TabIndex = 207
        Me.SmallCardPicBox207.TabStop = False
        '
        'SmallCardPicBox206
        '
        Me.SmallCardPicBox206.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox206.Location = New System.Drawing.Point(701, 244)
        Me.SmallCardPicBox206.Name = "SmallCardPicBox206"
        Me.SmallCardPicBox206.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox206.TabIndex = 206
        Me.SmallCardPicBox206.TabStop = False
        '
        'SmallCardPicBox205
        '
        Me.SmallCardPicBox205.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox205.Location = New System.Drawing.Point(682, 244)
        Me.SmallCardPicBox205.Name = "SmallCardPicBox205"
        Me.SmallCardPicBox205.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox205.TabIndex = 205
        Me.SmallCardPicBox205.TabStop = False
        '
        'SmallCardPicBox204
        '
        Me.SmallCardPicBox204.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox204.Location = New System.Drawing.Point(648, 244)
        Me.SmallCardPicBox204.Name = "SmallCardPicBox204"
        Me.SmallCardPicBox204.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox204.TabIndex = 204
        Me.SmallCardPicBox204.TabStop = False
        '
        'SmallCardPicBox203
        '
        Me.SmallCardPicBox203.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox203.Location = New System.Drawing.Point(629, 244)
        Me.SmallCardPicBox203.Name = "SmallCardPicBox203"
        Me.SmallCardPicBox203.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox203.TabIndex = 203
        Me.SmallCardPicBox203.TabStop = False
        '
        'SmallCardPicBox202
        '
        Me.SmallCardPicBox202.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox202.Location = New System.Drawing.Point(610, 244)
        Me.SmallCardPicBox202.Name = "SmallCardPicBox202"
        Me.SmallCardPicBox202.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox202.TabIndex = 202
        Me.SmallCardPicBox202.TabStop = False
        '
        'SmallCardPicBox201
        '
        Me.SmallCardPicBox201.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox201.Location = New System.Drawing.Point(591, 244)
        Me.SmallCardPicBox201.Name = "SmallCardPicBox201"
        Me.SmallCardPicBox201.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox201.TabIndex = 201
        Me.SmallCardPicBox201.TabStop = False
        '
        'SmallCardPicBox200
        '
        Me.SmallCardPicBox200.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox200.Location = New System.Drawing.Point(572, 244)
        Me.SmallCardPicBox200.Name = "SmallCardPicBox200"
        Me.SmallCardPicBox200.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox200.TabIndex = 200
        Me.SmallCardPicBox200.TabStop = False
        '
        'SmallCardPicBox199
        '
        Me.SmallCardPicBox199.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox199.Location = New System.Drawing.Point(537, 244)
        Me.SmallCardPicBox199.Name = "SmallCardPicBox199"
        Me.SmallCardPicBox199.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox199.TabIndex = 199
        Me.SmallCardPicBox199.TabStop = False
        '
        'SmallCardPicBox198
        '
        Me.SmallCardPicBox198.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox198.Location = New System.Drawing.Point(518, 244)
        Me.SmallCardPicBox198.Name = "SmallCardPicBox198"
        Me.SmallCardPicBox198.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox198.TabIndex = 198
        Me.SmallCardPicBox198.TabStop = False
        '
        'SmallCardPicBox197
        '
        Me.SmallCardPicBox197.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox197.Location = New System.Drawing.Point(499, 244)
        Me.SmallCardPicBox197.Name = "SmallCardPicBox197"
        Me.SmallCardPicBox197.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox197.TabIndex = 197
        Me.SmallCardPicBox197.TabStop = False
        '
        'SmallCardPicBox196
        '
        Me.SmallCardPicBox196.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox196.Location = New System.Drawing.Point(480, 244)
        Me.SmallCardPicBox196.Name = "SmallCardPicBox196"
        Me.SmallCardPicBox196.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox196.TabIndex = 196
        Me.SmallCardPicBox196.TabStop = False
        '
        'SmallCardPicBox195
        '
        Me.SmallCardPicBox195.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox195.Location = New System.Drawing.Point(461, 244)
        Me.SmallCardPicBox195.Name = "SmallCardPicBox195"
        Me.SmallCardPicBox195.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox195.TabIndex = 195
        Me.SmallCardPicBox195.TabStop = False
        '
        'SmallCardPicBox194
        '
        Me.SmallCardPicBox194.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox194.Location = New System.Drawing.Point(428, 244)
        Me.SmallCardPicBox194.Name = "SmallCardPicBox194"
        Me.SmallCardPicBox194.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox194.TabIndex = 194
        Me.SmallCardPicBox194.TabStop = False
        '
        'SmallCardPicBox193
        '
        Me.SmallCardPicBox193.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox193.Location = New System.Drawing.Point(409, 244)
        Me.SmallCardPicBox193.Name = "SmallCardPicBox193"
        Me.SmallCardPicBox193.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox193.TabIndex = 193
        Me.SmallCardPicBox193.TabStop = False
        '
        'SmallCardPicBox192
        '
        Me.SmallCardPicBox192.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox192.Location = New System.Drawing.Point(390, 244)
        Me.SmallCardPicBox192.Name = "SmallCardPicBox192"
        Me.SmallCardPicBox192.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox192.TabIndex = 192
        Me.SmallCardPicBox192.TabStop = False
        '
        'SmallCardPicBox191
        '
        Me.SmallCardPicBox191.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox191.Location = New System.Drawing.Point(371, 244)
        Me.SmallCardPicBox191.Name = "SmallCardPicBox191"
        Me.SmallCardPicBox191.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox191.TabIndex = 191
        Me.SmallCardPicBox191.TabStop = False
        '
        'SmallCardPicBox190
        '
        Me.SmallCardPicBox190.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox190.Location = New System.Drawing.Point(352, 244)
        Me.SmallCardPicBox190.Name = "SmallCardPicBox190"
        Me.SmallCardPicBox190.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox190.TabIndex = 190
        Me.SmallCardPicBox190.TabStop = False
        '
        'SmallCardPicBox189
        '
        Me.SmallCardPicBox189.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox189.Location = New System.Drawing.Point(317, 244)
        Me.SmallCardPicBox189.Name = "SmallCardPicBox189"
        Me.SmallCardPicBox189.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox189.TabIndex = 189
        Me.SmallCardPicBox189.TabStop = False
        '
        'SmallCardPicBox188
        '
        Me.SmallCardPicBox188.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox188.Location = New System.Drawing.Point(298, 244)
        Me.SmallCardPicBox188.Name = "SmallCardPicBox188"
        Me.SmallCardPicBox188.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox188.TabIndex = 188
        Me.SmallCardPicBox188.TabStop = False
        '
        'SmallCardPicBox187
        '
        Me.SmallCardPicBox187.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox187.Location = New System.Drawing.Point(279, 244)
        Me.SmallCardPicBox187.Name = "SmallCardPicBox187"
        Me.SmallCardPicBox187.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox187.TabIndex = 187
        Me.SmallCardPicBox187.TabStop = False
        '
        'SmallCardPicBox186
        '
        Me.SmallCardPicBox186.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox186.Location = New System.Drawing.Point(260, 244)
        Me.SmallCardPicBox186.Name = "SmallCardPicBox186"
        Me.SmallCardPicBox186.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox186.TabIndex = 186
        Me.SmallCardPicBox186.TabStop = False
        '
        'SmallCardPicBox185
        '
        Me.SmallCardPicBox185.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox185.Location = New System.Drawing.Point(241, 244)
        Me.SmallCardPicBox185.Name = "SmallCardPicBox185"
        Me.SmallCardPicBox185.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox185.TabIndex = 185
        Me.SmallCardPicBox185.TabStop = False
        '
        'SmallCardPicBox184
        '
        Me.SmallCardPicBox184.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox184.Location = New System.Drawing.Point(209, 244)
        Me.SmallCardPicBox184.Name = "SmallCardPicBox184"
        Me.SmallCardPicBox184.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox184.TabIndex = 184
        Me.SmallCardPicBox184.TabStop = False
        '
        'SmallCardPicBox183
        '
        Me.SmallCardPicBox183.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox183.Location = New System.Drawing.Point(190, 244)
        Me.SmallCardPicBox183.Name = "SmallCardPicBox183"
        Me.SmallCardPicBox183.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox183.TabIndex = 183
        Me.SmallCardPicBox183.TabStop = False
        '
        'SmallCardPicBox182
        '
        Me.SmallCardPicBox182.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox182.Location = New System.Drawing.Point(171, 244)
        Me.SmallCardPicBox182.Name = "SmallCardPicBox182"
        Me.SmallCardPicBox182.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox182.TabIndex = 182
        Me.SmallCardPicBox182.TabStop = False
        '
        'SmallCardPicBox181
        '
        Me.SmallCardPicBox181.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox181.Location = New System.Drawing.Point(152, 244)
        Me.SmallCardPicBox181.Name = "SmallCardPicBox181"
        Me.SmallCardPicBox181.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox181.TabIndex = 181
        Me.SmallCardPicBox181.TabStop = False
        '
        'SmallCardPicBox180
        '
        Me.SmallCardPicBox180.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox180.Location = New System.Drawing.Point(133, 244)
        Me.SmallCardPicBox180.Name = "SmallCardPicBox180"
        Me.SmallCardPicBox180.Size = New System.Drawing.Size(19, 26)
        Me.SmallCardPicBox180.TabIndex = 180
        Me.SmallCardPicBox180.TabStop = False
        '
        'SmallCardPicBox179
        '
        Me.SmallCardPicBox179.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SmallCardPicBox179.Location = New System.Drawing.Point(99, 244)
        Me.SmallCardPicBox179.Name = "SmallCardPicBox179"

    End Sub

End Class
