' Gathers the Keno form's individually named controls and embedded images into indexed arrays, and
' places controls at fixed pixel positions. PopulateCoor fills the NumberBox, GonnaPay, NHitsPay
' and BallPic control arrays, lays the 80 number boxes out as an eight-by-ten grid split into two
' halves, and loads the BoxHolder, BallPicImage and LowerJackpotImage image tables from
' My.Resources. SetControlProperties places a row of six buttons under the grid and stacks several
' banner and title pictures on shared rectangles. Both methods only write form state, and any code
' that reads these arrays by index depends on PopulateCoor having filled them first.
Imports Microsoft.DirectX.DirectSound
Imports Microsoft.DirectX.AudioVideoPlayback

Partial Public Class ClassicKenoFrm
    Inherits System.Windows.Forms.Form

#Region "PopulateCoordinates"
    ''' <summary>
    ''' Besides the grid layout, this also fills the image tables and label arrays. Every index from
    ''' 0 to 79 is written, so NumberBox, BoxHolder and BallPicImage must each hold at least 80
    ''' slots, or the assignment raises IndexOutOfRangeException. Entry i of NumberBox, BoxHolder
    ''' and BallPicImage share a position, so editing one list means keeping the others aligned.
    ''' </summary>
    Private Sub PopulateCoor()
        '--------------------------------------------------------------------------
        '  Populates Coordinates (positions) of NumberBox array controls by
        '  putting the NumberBox controls into a group for ease of use.
        '--------------------------------------------------------------------------
        NumberBox(0) = NumberBox0
        NumberBox(1) = NumberBox1
        NumberBox(2) = NumberBox2
        NumberBox(3) = NumberBox3
        NumberBox(4) = NumberBox4
        NumberBox(5) = NumberBox5
        NumberBox(6) = NumberBox6
        NumberBox(7) = NumberBox7
        NumberBox(8) = NumberBox8
        NumberBox(9) = NumberBox9
        NumberBox(10) = NumberBox10
        NumberBox(11) = NumberBox11
        NumberBox(12) = NumberBox12
        NumberBox(13) = NumberBox13
        NumberBox(14) = NumberBox14
        NumberBox(15) = NumberBox15
        NumberBox(16) = NumberBox16
        NumberBox(17) = NumberBox17
        NumberBox(18) = NumberBox18
        NumberBox(19) = NumberBox19
        NumberBox(20) = NumberBox20
        NumberBox(22) = NumberBox22
        NumberBox(23) = NumberBox23
        NumberBox(24) = NumberBox24
        NumberBox(25) = NumberBox25
        NumberBox(26) = NumberBox26
        NumberBox(27) = NumberBox27
        NumberBox(28) = NumberBox28
        NumberBox(29) = NumberBox29
        ' This index is set out of numeric order, which changes nothing because only the final
        ' contents count; each index from 0 to 79 still receives exactly one control.
        NumberBox(21) = NumberBox21
        NumberBox(30) = NumberBox30
        NumberBox(31) = NumberBox31
        NumberBox(32) = NumberBox32
        NumberBox(33) = NumberBox33
        NumberBox(34) = NumberBox34
        NumberBox(35) = NumberBox35
        NumberBox(36) = NumberBox36
        NumberBox(37) = NumberBox37
        NumberBox(38) = NumberBox38
        NumberBox(39) = NumberBox39
        NumberBox(40) = NumberBox40
        NumberBox(41) = NumberBox41
        NumberBox(42) = NumberBox42
        NumberBox(43) = NumberBox43
        NumberBox(44) = NumberBox44
        NumberBox(45) = NumberBox45
        NumberBox(46) = NumberBox46
        NumberBox(47) = NumberBox47
        NumberBox(48) = NumberBox48
        NumberBox(49) = NumberBox49
        NumberBox(50) = NumberBox50
        NumberBox(51) = NumberBox51
        NumberBox(52) = NumberBox52
        NumberBox(53) = NumberBox53
        NumberBox(54) = NumberBox54
        NumberBox(55) = NumberBox55
        NumberBox(56) = NumberBox56
        NumberBox(57) = NumberBox57
        NumberBox(58) = NumberBox58
        NumberBox(59) = NumberBox59
        NumberBox(60) = NumberBox60
        NumberBox(61) = NumberBox61
        NumberBox(62) = NumberBox62
        NumberBox(63) = NumberBox63
        NumberBox(64) = NumberBox64
        NumberBox(65) = NumberBox65
        NumberBox(66) = NumberBox66
        NumberBox(67) = NumberBox67
        NumberBox(68) = NumberBox68
        NumberBox(69) = NumberBox69
        NumberBox(70) = NumberBox70
        NumberBox(71) = NumberBox71
        NumberBox(72) = NumberBox72
        NumberBox(73) = NumberBox73
        NumberBox(74) = NumberBox74
        NumberBox(75) = NumberBox75
        NumberBox(76) = NumberBox76
        NumberBox(77) = NumberBox77
        NumberBox(78) = NumberBox78
        NumberBox(79) = NumberBox79
        Dim i As Integer
        'y floats - it is moved 1 pixel down.
        Dim y As Integer = 1
        Dim x As Integer
        Dim DX As Integer
        Dim DY As Integer

        ' x is the running left edge, and DX keeps the first column (165) so each row can reset to
        ' it. DY is used as the horizontal step of 62 px: a 50 px box plus a 12 px gap. That puts
        ' the columns at 165, 227, 289 and so on up to 723, and the last box ends at 773.
        x = 165
        DX = x
        DY = 62
        ' Row tops in the upper half are 42 px apart (49, 91, 133, 175, each plus 1 from y). With
        ' a 37 px box height, that leaves a 5 px gap between rows.
        For i = 0 To 9
            NumberBox(i).SetBounds(x, 49 + y, 50, 37)
            x = x + DY
        Next

        x = DX
        For i = 10 To 19
            NumberBox(i).SetBounds(x, 91 + y, 50, 37)
            x = x + DY
        Next

        x = DX
        For i = 20 To 29
            NumberBox(i).SetBounds(x, 133 + y, 50, 37)
            x = x + DY
        Next

        x = DX
        For i = 30 To 39
            NumberBox(i).SetBounds(x, 175 + y, 50, 37)
            x = x + DY
        Next

        x = DX
        ' The lower half starts at 305 rather than the next 42 px step (217). This leaves a band
        ' from 213 to 306 where SetControlProperties places the 27 px banner pictures at y 223.
        For i = 40 To 49
            NumberBox(i).SetBounds(x, 305 + y, 50, 37)
            x = x + DY
        Next

        x = DX
        For i = 50 To 59
            NumberBox(i).SetBounds(x, 347 + y, 50, 37)
            x = x + DY
        Next

        x = DX
        For i = 60 To 69
            NumberBox(i).SetBounds(x, 389 + y, 50, 37)
            x = x + DY
        Next

        x = DX
        ' The last row spans 432 to 469, which keeps it clear of the button row that
        ' SetControlProperties places at y 508.
        For i = 70 To 79
            NumberBox(i).SetBounds(x, 431 + y, 50, 37)
            x = x + DY
        Next


        '     Put these images into the Keno Number Boxes.....
        BoxHolder(0) = My.Resources._1
        BoxHolder(1) = My.Resources._2
        BoxHolder(2) = My.Resources._3
        BoxHolder(3) = My.Resources._4
        BoxHolder(4) = My.Resources._5
        BoxHolder(5) = My.Resources._6
        BoxHolder(6) = My.Resources._7
        BoxHolder(7) = My.Resources._8
        BoxHolder(8) = My.Resources._9
        BoxHolder(9) = My.Resources._10
        BoxHolder(10) = My.Resources._11
        BoxHolder(11) = My.Resources._12
        BoxHolder(12) = My.Resources._13
        BoxHolder(13) = My.Resources._14
        BoxHolder(14) = My.Resources._15
        BoxHolder(15) = My.Resources._16
        BoxHolder(16) = My.Resources._17
        BoxHolder(17) = My.Resources._18
        BoxHolder(18) = My.Resources._19
        BoxHolder(19) = My.Resources._20
        BoxHolder(20) = My.Resources._21
        BoxHolder(21) = My.Resources._22
        BoxHolder(22) = My.Resources._23
        BoxHolder(23) = My.Resources._24
        BoxHolder(24) = My.Resources._25
        BoxHolder(25) = My.Resources._26
        BoxHolder(26) = My.Resources._27
        BoxHolder(27) = My.Resources._28
        BoxHolder(28) = My.Resources._29
        BoxHolder(29) = My.Resources._30
        BoxHolder(30) = My.Resources._31
        BoxHolder(31) = My.Resources._32
        BoxHolder(32) = My.Resources._33
        BoxHolder(33) = My.Resources._34
        BoxHolder(34) = My.Resources._35
        BoxHolder(35) = My.Resources._36
        BoxHolder(36) = My.Resources._37
        BoxHolder(37) = My.Resources._38
        BoxHolder(38) = My.Resources._39
        BoxHolder(39) = My.Resources._40
        BoxHolder(40) = My.Resources._41
        BoxHolder(41) = My.Resources._42
        BoxHolder(42) = My.Resources._43
        BoxHolder(43) = My.Resources._44
        BoxHolder(44) = My.Resources._45
        BoxHolder(45) = My.Resources._46
        BoxHolder(46) = My.Resources._47
        BoxHolder(47) = My.Resources._48
        BoxHolder(48) = My.Resources._49
        BoxHolder(49) = My.Resources._50
        BoxHolder(50) = My.Resources._51
        BoxHolder(51) = My.Resources._52
        BoxHolder(52) = My.Resources._53
        BoxHolder(53) = My.Resources._54
        BoxHolder(54) = My.Resources._55
        BoxHolder(55) = My.Resources._56
        BoxHolder(56) = My.Resources._57
        BoxHolder(57) = My.Resources._58
        BoxHolder(58) = My.Resources._59
        BoxHolder(59) = My.Resources._60
        BoxHolder(60) = My.Resources._61
        BoxHolder(61) = My.Resources._62
        BoxHolder(62) = My.Resources._63
        BoxHolder(63) = My.Resources._64
        BoxHolder(64) = My.Resources._65
        BoxHolder(65) = My.Resources._66
        BoxHolder(66) = My.Resources._67
        BoxHolder(67) = My.Resources._68
        BoxHolder(68) = My.Resources._69
        BoxHolder(69) = My.Resources._70
        BoxHolder(70) = My.Resources._71
        BoxHolder(71) = My.Resources._72
        BoxHolder(72) = My.Resources._73
        BoxHolder(73) = My.Resources._74
        BoxHolder(74) = My.Resources._75
        BoxHolder(75) = My.Resources._76
        BoxHolder(76) = My.Resources._77
        BoxHolder(77) = My.Resources._78
        BoxHolder(78) = My.Resources._79
        BoxHolder(79) = My.Resources._80

        'Initializes Array of Gonna Pay Labels.....
        GonnaPay(0) = gonnapaylabel0
        GonnaPay(1) = gonnapaylabel1
        GonnaPay(2) = gonnapaylabel2
        GonnaPay(3) = gonnapaylabel3
        GonnaPay(4) = gonnapaylabel4
        GonnaPay(5) = gonnapaylabel5
        GonnaPay(6) = gonnapaylabel6

        'Initializes Array of N Hits Pay Labels.....
        NHitsPay(0) = nhitspayLabel0
        NHitsPay(1) = nhitslabel1
        NHitsPay(2) = nhitslabel2
        NHitsPay(3) = nhitslabel3
        NHitsPay(4) = nhitslabel4
        NHitsPay(5) = nhitslabel5
        NHitsPay(6) = nhitslabel6

        '     Populate Ball Pic Holding Boxes.....
        BallPicImage(0) = My.Resources.BallPic_001
        BallPicImage(1) = My.Resources.BallPic_002
        BallPicImage(2) = My.Resources.BallPic_003
        BallPicImage(3) = My.Resources.BallPic_004
        BallPicImage(4) = My.Resources.BallPic_005
        BallPicImage(5) = My.Resources.BallPic_006
        BallPicImage(6) = My.Resources.BallPic_007
        BallPicImage(7) = My.Resources.BallPic_008
        BallPicImage(8) = My.Resources.BallPic_009
        BallPicImage(9) = My.Resources.BallPic_010
        BallPicImage(10) = My.Resources.BallPic_011
        BallPicImage(11) = My.Resources.BallPic_012
        BallPicImage(12) = My.Resources.BallPic_013
        BallPicImage(13) = My.Resources.BallPic_014
        BallPicImage(14) = My.Resources.BallPic_015
        BallPicImage(15) = My.Resources.BallPic_016
        BallPicImage(16) = My.Resources.BallPic_017
        BallPicImage(17) = My.Resources.BallPic_018
        BallPicImage(18) = My.Resources.BallPic_019
        BallPicImage(19) = My.Resources.BallPic_020
        BallPicImage(20) = My.Resources.BallPic_021
        BallPicImage(21) = My.Resources.BallPic_022
        BallPicImage(22) = My.Resources.BallPic_023
        BallPicImage(23) = My.Resources.BallPic_024
        BallPicImage(24) = My.Resources.BallPic_025
        BallPicImage(25) = My.Resources.BallPic_026
        BallPicImage(26) = My.Resources.BallPic_027
        BallPicImage(27) = My.Resources.BallPic_028
        BallPicImage(28) = My.Resources.BallPic_029
        BallPicImage(29) = My.Resources.BallPic_030
        BallPicImage(30) = My.Resources.BallPic_031
        BallPicImage(31) = My.Resources.BallPic_032
        BallPicImage(32) = My.Resources.BallPic_033
        BallPicImage(33) = My.Resources.BallPic_034
        BallPicImage(34) = My.Resources.BallPic_035
        BallPicImage(35) = My.Resources.BallPic_036
        BallPicImage(36) = My.Resources.BallPic_037
        BallPicImage(37) = My.Resources.BallPic_038
        BallPicImage(38) = My.Resources.BallPic_039
        BallPicImage(39) = My.Resources.BallPic_040
        BallPicImage(40) = My.Resources.BallPic_041
        BallPicImage(41) = My.Resources.BallPic_042
        BallPicImage(42) = My.Resources.BallPic_043
        BallPicImage(43) = My.Resources.BallPic_044
        BallPicImage(44) = My.Resources.BallPic_045
        BallPicImage(45) = My.Resources.BallPic_046
        BallPicImage(46) = My.Resources.BallPic_047
        BallPicImage(47) = My.Resources.BallPic_048
        BallPicImage(48) = My.Resources.BallPic_049
        BallPicImage(49) = My.Resources.BallPic_050
        BallPicImage(50) = My.Resources.BallPic_051
        BallPicImage(51) = My.Resources.BallPic_052
        BallPicImage(52) = My.Resources.BallPic_053
        BallPicImage(53) = My.Resources.BallPic_054
        BallPicImage(54) = My.Resources.BallPic_055
        BallPicImage(55) = My.Resources.BallPic_056
        BallPicImage(56) = My.Resources.BallPic_057
        BallPicImage(57) = My.Resources.BallPic_058
        BallPicImage(58) = My.Resources.BallPic_059
        BallPicImage(59) = My.Resources.BallPic_060
        BallPicImage(60) = My.Resources.BallPic_061
        BallPicImage(61) = My.Resources.BallPic_062
        BallPicImage(62) = My.Resources.BallPic_063
        BallPicImage(63) = My.Resources.BallPic_064
        BallPicImage(64) = My.Resources.BallPic_065
        BallPicImage(65) = My.Resources.BallPic_066
        BallPicImage(66) = My.Resources.BallPic_067
        BallPicImage(67) = My.Resources.BallPic_068
        BallPicImage(68) = My.Resources.BallPic_069
        BallPicImage(69) = My.Resources.BallPic_070
        BallPicImage(70) = My.Resources.BallPic_071
        BallPicImage(71) = My.Resources.BallPic_072
        BallPicImage(72) = My.Resources.BallPic_073
        BallPicImage(73) = My.Resources.BallPic_074
        BallPicImage(74) = My.Resources.BallPic_075
        BallPicImage(75) = My.Resources.BallPic_076
        BallPicImage(76) = My.Resources.BallPic_077
        BallPicImage(77) = My.Resources.BallPic_078
        BallPicImage(78) = My.Resources.BallPic_079
        BallPicImage(79) = My.Resources.BallPic_080


        ' BallPic holds 20 controls while BallPicImage holds 80 images. An index into one array is
        ' therefore not a valid index into the other, and any code that moves an image into a
        ' control has to map between the two ranges.
        BallPic(0) = BallBox_1
        BallPic(1) = BallBox_2
        BallPic(2) = BallBox_3
        BallPic(3) = BallBox_4
        BallPic(4) = BallBox_5
        BallPic(5) = BallBox_6
        BallPic(6) = BallBox_7
        BallPic(7) = BallBox_8
        BallPic(8) = BallBox_9
        BallPic(9) = BallBox_10
        BallPic(10) = BallBox_11
        BallPic(11) = BallBox_12
        BallPic(12) = BallBox_13
        BallPic(13) = BallBox_14
        BallPic(14) = BallBox_15
        BallPic(15) = BallBox_16
        BallPic(16) = BallBox_17
        BallPic(17) = BallBox_18
        BallPic(18) = BallBox_19
        BallPic(19) = BallBox_20

        ' Eight images at indices 0 to 7, again offset by one from the resource names (index 7
        ' holds Jackpot_8).
        LowerJackpotImage(0) = My.Resources.Jackpot_1
        LowerJackpotImage(1) = My.Resources.Jackpot_2
        LowerJackpotImage(2) = My.Resources.Jackpot_3
        LowerJackpotImage(3) = My.Resources.Jackpot_4
        LowerJackpotImage(4) = My.Resources.Jackpot_5
        LowerJackpotImage(5) = My.Resources.Jackpot_6
        LowerJackpotImage(6) = My.Resources.Jackpot_7
        LowerJackpotImage(7) = My.Resources.Jackpot_8

        ' These four images go into single fields rather than arrays. Later code can then reuse
        ' them without going back to My.Resources each time.
        BallCheck = My.Resources.CK_NEWHIT
        BallX4 = My.Resources.CK_X4NEWHIT
        Check = My.Resources.CK_Marked
        HitCheck = My.Resources.CK_hit
    End Sub
#End Region

#Region "Set Control Properties"
    ''' <summary>
    ''' Places six buttons in one row at y 508, each 98 by 63. Their left edges run from
    ''' CashOutButton at 167 up to StartButton at 672, about 101 px apart, which leaves a gap of
    ''' roughly 3 px between neighbours. Below the button row, the lower jackpot picture starts at
    ''' 579, just under the buttons' bottom edge at 571.
    ''' </summary>
    Private Sub SetControlProperties()
        '     Set Control Properties....
        '     Button Properties
        StartButton.Cursor = Cursors.Hand
        StartButton.SetBounds(672, 508, 98, 63)
        ' StartButton is disabled here and nothing in this method enables it. Until other code
        ' sets Enabled back to True, the button raises no Click events.
        StartButton.Enabled = False
        BetMaxButton.Cursor = Cursors.Hand
        BetMaxButton.SetBounds(571, 508, 98, 63)
        BetOneButton.Cursor = Cursors.Hand
        BetOneButton.SetBounds(470, 508, 98, 63)
        QuickPickButton.Cursor = Cursors.Hand
        QuickPickButton.SetBounds(369, 508, 98, 63)
        SpeedButton.Cursor = Cursors.Hand
        SpeedButton.SetBounds(269, 508, 98, 63)
        ' SpeedButton is the only button whose image is assigned in this method.
        SpeedButton.Image = My.Resources.CKSPEED2
        CashOutButton.Cursor = Cursors.Hand
        CashOutButton.SetBounds(167, 508, 98, 63)
        QuickPickButton.Cursor = Cursors.Hand
        QuickPickButton.SetBounds(369, 508, 98, 63)
        '     PictureBox Properties
        SuperBallPayout.SetBounds(167, 223, 609, 27)
        GameOverPic.SetBounds(167, 223, 609, 27)
        WinnerPic.SetBounds(167, 223, 609, 27)
        ' WinnerLabel lies inside WinnerPic's rectangle, spanning 517 to 561 across and 227 to 247
        ' down. Its text only shows over that banner if the label stays above it in z-order.
        WinnerLabel.SetBounds(517, 227, 44, 20)
        ' This strip is 605 by 18 at y 579, below the button row, which ends at 571.
        LowerJackpotPic.SetBounds(92, 579, 605, 18)
        ' TitlePicSuper and TitlePicTouch share one rectangle from y 10 to 46, just above the
        ' grid's first row at 50. As with the banners, visibility decides which one shows.
        TitlePicSuper.SetBounds(161, 10, 458, 36)
        TitlePicTouch.SetBounds(161, 10, 458, 36)
    End Sub
#End Region

End Class
