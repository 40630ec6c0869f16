' Sets up and runs the betting side of a 50-hand poker form. Designer controls are gathered into
' indexed arrays, and screen positions are computed for a 7-by-7 grid of small hands. Stored
' totals and the denomination for GameNumber are loaded, and each hand slot in ImgCards is bound
' to five picture boxes. InitializeControls must run before Set50DeckPosition and the MainCard
' cursor loop, because both read the arrays it fills. The bet button, DisableButtons and
' EnableButtons share PlayersBet, TotalBet, NewGame and dPokerCredits, where one bet unit costs
' iNumberOfDecks + 1 = 50 credits.
Imports Microsoft.DirectX.AudioVideoPlayback
Imports Microsoft.DirectX.DirectSound

Partial Public Class Classic_FrmMultiPoker
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies resources and designer controls into the form's arrays so later code can reach them
    ''' by index, then fills Xholder/YHolder with 49 grid positions. Nothing here reads GameNumber
    ''' or credits, so it can run before any game state is set.
    ''' </summary>
    Private Sub InitializeControls()
        ' The nine big display images fill slots 0 to 8, the same index range used below by
        ' HandDisplayAmount, HandDisplayNumbers, HighlightBox and, in Load, PayScale.
        BigDisplayImage(0) = My.Resources.MP_0BIGTWOPAIR_copy
        BigDisplayImage(1) = My.Resources.MP_1BIGTHREEOFAKIND
        BigDisplayImage(2) = My.Resources.MP_2BIGSTRAIGHT
        BigDisplayImage(3) = My.Resources.MP_3BIGFLUSH
        BigDisplayImage(4) = My.Resources.MP_4BIGFULLHOUSE
        BigDisplayImage(5) = My.Resources.MP_5BIGFOUROFKIND
        BigDisplayImage(6) = My.Resources.MP_6BIGSTRAIGHTFLUSH
        BigDisplayImage(7) = My.Resources.MP_7BIGROYALFLUSH
        BigDisplayImage(8) = My.Resources.MP_8BIG5OFAKIND

        HandDisplayAmount(0) = HandDisplayAmount0
        HandDisplayAmount(1) = HandDisplayAmount1
        HandDisplayAmount(2) = HandDisplayAmount2
        HandDisplayAmount(3) = HandDisplayAmount3
        HandDisplayAmount(4) = HandDisplayAmount4
        HandDisplayAmount(5) = HandDisplayAmount5
        HandDisplayAmount(6) = HandDisplayAmount6
        HandDisplayAmount(7) = HandDisplayAmount7
        HandDisplayAmount(8) = HandDisplayAmount8

        HandDisplayNumbers(0) = HandDisplayNumbers0
        HandDisplayNumbers(1) = HandDisplayNumbers1
        HandDisplayNumbers(2) = HandDisplayNumbers2
        HandDisplayNumbers(3) = HandDisplayNumbers3
        HandDisplayNumbers(4) = HandDisplayNumbers4
        HandDisplayNumbers(5) = HandDisplayNumbers5
        HandDisplayNumbers(6) = HandDisplayNumbers6
        HandDisplayNumbers(7) = HandDisplayNumbers7
        HandDisplayNumbers(8) = HandDisplayNumbers8

        ' ImageList.Images raises an out-of-range exception if HighlightList holds fewer than nine
        ' images, so this block needs at least that many in the designer.
        HighlightBox(0) = HighlightList.Images(0)
        HighlightBox(1) = HighlightList.Images(1)
        HighlightBox(2) = HighlightList.Images(2)
        HighlightBox(3) = HighlightList.Images(3)
        HighlightBox(4) = HighlightList.Images(4)
        HighlightBox(5) = HighlightList.Images(5)
        HighlightBox(6) = HighlightList.Images(6)
        HighlightBox(7) = HighlightList.Images(7)
        HighlightBox(8) = HighlightList.Images(8)

        ' iCtr is a Long that starts at 0 and adds 110 per column, so CInt converts it back before
        ' it is stored in Xholder.
        Dim i As Integer
        Dim iCtr As Long
        ' The offset 6 is subtracted from both the X start (22) and every row's Y, shifting the
        ' whole grid 6 pixels up and left.
        Dim iFirstThru49 As Integer = 6

        'Set location of each card
        For i = 0 To 6
            ' Each row gives columns the X values 16, 126, 236, 346, 456, 566 and 676, because X =
            ' 22 - 6 + 110 * column.
            Xholder(i) = CInt(22 - iFirstThru49 + iCtr)
            ' The seven rows use Y = 9, 55, 103, 149, 192, 238 and 283 after subtracting 6, so
            ' their gaps are not all equal. For example, index 17 is row 2, column 3, at (346,
            ' 103).
            YHolder(i) = 15 - iFirstThru49
            iCtr = iCtr + 110
        Next i

        ' iCtr must return to 0 before every row, or the next row would keep moving right from X =
        ' 786 onward.
        iCtr = 0

        For i = 7 To 13
            Xholder(i) = CInt(22 - iFirstThru49 + iCtr)
            YHolder(i) = 61 - iFirstThru49
            iCtr = iCtr + 110
        Next i

        iCtr = 0

        For i = 14 To 20
            Xholder(i) = CInt(22 - iFirstThru49 + iCtr)
            YHolder(i) = 109 - iFirstThru49
            iCtr = iCtr + 110
        Next i

        iCtr = 0

        For i = 21 To 27
            Xholder(i) = CInt(22 - iFirstThru49 + iCtr)
            YHolder(i) = 155 - iFirstThru49
            iCtr = iCtr + 110
        Next i

        iCtr = 0

        For i = 28 To 34
            Xholder(i) = CInt(22 - iFirstThru49 + iCtr)
            YHolder(i) = 198 - iFirstThru49
            iCtr = iCtr + 110
        Next i

        iCtr = 0

        For i = 35 To 41
            Xholder(i) = CInt(22 - iFirstThru49 + iCtr)
            YHolder(i) = 244 - iFirstThru49
            iCtr = iCtr + 110
        Next i

        iCtr = 0

        For i = 42 To 48
            Xholder(i) = CInt(22 - iFirstThru49 + iCtr)
            YHolder(i) = 289 - iFirstThru49
            iCtr = iCtr + 110
        Next i

        iCtr = 0

        ' HoldPic and MainCard each take five controls, one per card position of a five-card hand.
        HoldPic(0) = HoldPic0
        HoldPic(1) = HoldPic1
        HoldPic(2) = HoldPic2
        HoldPic(3) = HoldPic3
        HoldPic(4) = HoldPic4

        HandDisplays(0) = HandDisplays0
        HandDisplays(1) = HandDisplays1
        HandDisplays(2) = HandDisplays2
        HandDisplays(3) = HandDisplays3
        HandDisplays(4) = HandDisplays4
        HandDisplays(5) = HandDisplays5
        HandDisplays(6) = HandDisplays6
        HandDisplays(7) = HandDisplays7
        HandDisplays(8) = HandDisplays8

        MainCard(0) = MainCard0
        MainCard(1) = MainCard1
        MainCard(2) = MainCard2
        MainCard(3) = MainCard3
        MainCard(4) = MainCard4

        ' The 245 small picture boxes (0 to 244) equal 49 hands of 5 cards. Set50DeckPosition uses
        ' them in this order, five consecutive boxes per hand.
        SmallCardControlPic(0) = SmallCardPicBox0
        SmallCardControlPic(1) = SmallCardPicBox1
        SmallCardControlPic(2) = SmallCardPicBox2
        SmallCardControlPic(3) = SmallCardPicBox3
        SmallCardControlPic(4) = SmallCardPicBox4

        SmallCardControlPic(5) = SmallCardPicBox5
        SmallCardControlPic(6) = SmallCardPicBox6
        SmallCardControlPic(7) = SmallCardPicBox7
        SmallCardControlPic(8) = SmallCardPicBox8
        SmallCardControlPic(9) = SmallCardPicBox9

        SmallCardControlPic(10) = SmallCardPicBox10
        SmallCardControlPic(11) = SmallCardPicBox11
        SmallCardControlPic(12) = SmallCardPicBox12
        SmallCardControlPic(13) = SmallCardPicBox13
        SmallCardControlPic(14) = SmallCardPicBox14

        SmallCardControlPic(15) = SmallCardPicBox15
        SmallCardControlPic(16) = SmallCardPicBox16
        SmallCardControlPic(17) = SmallCardPicBox17
        SmallCardControlPic(18) = SmallCardPicBox18
        SmallCardControlPic(19) = SmallCardPicBox19

        SmallCardControlPic(20) = SmallCardPicBox20
        SmallCardControlPic(21) = SmallCardPicBox21
        SmallCardControlPic(22) = SmallCardPicBox22
        SmallCardControlPic(23) = SmallCardPicBox23
        SmallCardControlPic(24) = SmallCardPicBox24

        SmallCardControlPic(25) = SmallCardPicBox25
        SmallCardControlPic(26) = SmallCardPicBox26
        SmallCardControlPic(27) = SmallCardPicBox27
        SmallCardControlPic(28) = SmallCardPicBox28
        SmallCardControlPic(29) = SmallCardPicBox29

        SmallCardControlPic(30) = SmallCardPicBox30
        SmallCardControlPic(31) = SmallCardPicBox31
        SmallCardControlPic(32) = SmallCardPicBox32
        SmallCardControlPic(33) = SmallCardPicBox33
        SmallCardControlPic(34) = SmallCardPicBox34

        SmallCardControlPic(35) = SmallCardPicBox35
        SmallCardControlPic(36) = SmallCardPicBox36
        SmallCardControlPic(37) = SmallCardPicBox37
        SmallCardControlPic(38) = SmallCardPicBox38
        SmallCardControlPic(39) = SmallCardPicBox39

        SmallCardControlPic(40) = SmallCardPicBox40
        SmallCardControlPic(41) = SmallCardPicBox41
        SmallCardControlPic(42) = SmallCardPicBox42
        SmallCardControlPic(43) = SmallCardPicBox43
        SmallCardControlPic(44) = SmallCardPicBox44

        SmallCardControlPic(45) = SmallCardPicBox45
        SmallCardControlPic(46) = SmallCardPicBox46
        SmallCardControlPic(47) = SmallCardPicBox47
        SmallCardControlPic(48) = SmallCardPicBox48
        SmallCardControlPic(49) = SmallCardPicBox49

        SmallCardControlPic(50) = SmallCardPicBox50
        SmallCardControlPic(51) = SmallCardPicBox51
        SmallCardControlPic(52) = SmallCardPicBox52
        SmallCardControlPic(53) = SmallCardPicBox53
        SmallCardControlPic(54) = SmallCardPicBox54

        SmallCardControlPic(55) = SmallCardPicBox55
        SmallCardControlPic(56) = SmallCardPicBox56
        SmallCardControlPic(57) = SmallCardPicBox57
        SmallCardControlPic(58) = SmallCardPicBox58
        SmallCardControlPic(59) = SmallCardPicBox59

        SmallCardControlPic(60) = SmallCardPicBox60
        SmallCardControlPic(61) = SmallCardPicBox61
        SmallCardControlPic(62) = SmallCardPicBox62
        SmallCardControlPic(63) = SmallCardPicBox63
        SmallCardControlPic(64) = SmallCardPicBox64

        SmallCardControlPic(65) = SmallCardPicBox65
        SmallCardControlPic(66) = SmallCardPicBox66
        SmallCardControlPic(67) = SmallCardPicBox67
        SmallCardControlPic(68) = SmallCardPicBox68
        SmallCardControlPic(69) = SmallCardPicBox69

        SmallCardControlPic(70) = SmallCardPicBox70
        SmallCardControlPic(71) = SmallCardPicBox71
        SmallCardControlPic(72) = SmallCardPicBox72
        SmallCardControlPic(73) = SmallCardPicBox73
        SmallCardControlPic(74) = SmallCardPicBox74

        SmallCardControlPic(75) = SmallCardPicBox75
        SmallCardControlPic(76) = SmallCardPicBox76
        SmallCardControlPic(77) = SmallCardPicBox77
        SmallCardControlPic(78) = SmallCardPicBox78
        SmallCardControlPic(79) = SmallCardPicBox79

        SmallCardControlPic(80) = SmallCardPicBox80
        SmallCardControlPic(81) = SmallCardPicBox81
        SmallCardControlPic(82) = SmallCardPicBox82
        SmallCardControlPic(83) = SmallCardPicBox83
        SmallCardControlPic(84) = SmallCardPicBox84

        SmallCardControlPic(85) = SmallCardPicBox85
        SmallCardControlPic(86) = SmallCardPicBox86
        SmallCardControlPic(87) = SmallCardPicBox87
        SmallCardControlPic(88) = SmallCardPicBox88
        SmallCardControlPic(89) = SmallCardPicBox89

        SmallCardControlPic(90) = SmallCardPicBox90
        SmallCardControlPic(91) = SmallCardPicBox91
        SmallCardControlPic(92) = SmallCardPicBox92
        SmallCardControlPic(93) = SmallCardPicBox93
        SmallCardControlPic(94) = SmallCardPicBox94

        SmallCardControlPic(95) = SmallCardPicBox95
        SmallCardControlPic(96) = SmallCardPicBox96
        SmallCardControlPic(97) = SmallCardPicBox97
        SmallCardControlPic(98) = SmallCardPicBox98
        SmallCardControlPic(99) = SmallCardPicBox99

        SmallCardControlPic(100) = SmallCardPicBox100
        SmallCardControlPic(101) = SmallCardPicBox101
        SmallCardControlPic(102) = SmallCardPicBox102
        SmallCardControlPic(103) = SmallCardPicBox103
        SmallCardControlPic(104) = SmallCardPicBox104

        SmallCardControlPic(105) = SmallCardPicBox105
        SmallCardControlPic(106) = SmallCardPicBox106
        SmallCardControlPic(107) = SmallCardPicBox107
        SmallCardControlPic(108) = SmallCardPicBox108
        SmallCardControlPic(109) = SmallCardPicBox109

        SmallCardControlPic(110) = SmallCardPicBox110
        SmallCardControlPic(111) = SmallCardPicBox111
        SmallCardControlPic(112) = SmallCardPicBox112
        SmallCardControlPic(113) = SmallCardPicBox113
        SmallCardControlPic(114) = SmallCardPicBox114

        SmallCardControlPic(115) = SmallCardPicBox115
        SmallCardControlPic(116) = SmallCardPicBox116
        SmallCardControlPic(117) = SmallCardPicBox117
        SmallCardControlPic(118) = SmallCardPicBox118
        SmallCardControlPic(119) = SmallCardPicBox119

        SmallCardControlPic(120) = SmallCardPicBox120
        SmallCardControlPic(121) = SmallCardPicBox121
        SmallCardControlPic(122) = SmallCardPicBox122
        SmallCardControlPic(123) = SmallCardPicBox123
        SmallCardControlPic(124) = SmallCardPicBox124

        SmallCardControlPic(125) = SmallCardPicBox125
        SmallCardControlPic(126) = SmallCardPicBox126
        SmallCardControlPic(127) = SmallCardPicBox127
        SmallCardControlPic(128) = SmallCardPicBox128
        SmallCardControlPic(129) = SmallCardPicBox129

        SmallCardControlPic(130) = SmallCardPicBox130
        SmallCardControlPic(131) = SmallCardPicBox131
        SmallCardControlPic(132) = SmallCardPicBox132
        SmallCardControlPic(133) = SmallCardPicBox133
        SmallCardControlPic(134) = SmallCardPicBox134

        SmallCardControlPic(135) = SmallCardPicBox135
        SmallCardControlPic(136) = SmallCardPicBox136
        SmallCardControlPic(137) = SmallCardPicBox137
        SmallCardControlPic(138) = SmallCardPicBox138
        SmallCardControlPic(139) = SmallCardPicBox139

        SmallCardControlPic(140) = SmallCardPicBox140
        SmallCardControlPic(141) = SmallCardPicBox141
        SmallCardControlPic(142) = SmallCardPicBox142
        SmallCardControlPic(143) = SmallCardPicBox143
        SmallCardControlPic(144) = SmallCardPicBox144

        SmallCardControlPic(145) = SmallCardPicBox145
        SmallCardControlPic(146) = SmallCardPicBox146
        SmallCardControlPic(147) = SmallCardPicBox147
        SmallCardControlPic(148) = SmallCardPicBox148
        SmallCardControlPic(149) = SmallCardPicBox149

        SmallCardControlPic(150) = SmallCardPicBox150
        SmallCardControlPic(151) = SmallCardPicBox151
        SmallCardControlPic(152) = SmallCardPicBox152
        SmallCardControlPic(153) = SmallCardPicBox153
        SmallCardControlPic(154) = SmallCardPicBox154

        SmallCardControlPic(155) = SmallCardPicBox155
        SmallCardControlPic(156) = SmallCardPicBox156
        SmallCardControlPic(157) = SmallCardPicBox157
        SmallCardControlPic(158) = SmallCardPicBox158
        SmallCardControlPic(159) = SmallCardPicBox159

        SmallCardControlPic(160) = SmallCardPicBox160
        SmallCardControlPic(161) = SmallCardPicBox161
        SmallCardControlPic(162) = SmallCardPicBox162
        SmallCardControlPic(163) = SmallCardPicBox163
        SmallCardControlPic(164) = SmallCardPicBox164

        SmallCardControlPic(165) = SmallCardPicBox165
        SmallCardControlPic(166) = SmallCardPicBox166
        SmallCardControlPic(167) = SmallCardPicBox167
        SmallCardControlPic(168) = SmallCardPicBox168
        SmallCardControlPic(169) = SmallCardPicBox169

        SmallCardControlPic(170) = SmallCardPicBox170
        SmallCardControlPic(171) = SmallCardPicBox171
        SmallCardControlPic(172) = SmallCardPicBox172
        SmallCardControlPic(173) = SmallCardPicBox173
        SmallCardControlPic(174) = SmallCardPicBox174

        SmallCardControlPic(175) = SmallCardPicBox175
        SmallCardControlPic(176) = SmallCardPicBox176
        SmallCardControlPic(177) = SmallCardPicBox177
        SmallCardControlPic(178) = SmallCardPicBox178
        SmallCardControlPic(179) = SmallCardPicBox179

        SmallCardControlPic(180) = SmallCardPicBox180
        SmallCardControlPic(181) = SmallCardPicBox181
        SmallCardControlPic(182) = SmallCardPicBox182
        SmallCardControlPic(183) = SmallCardPicBox183
        SmallCardControlPic(184) = SmallCardPicBox184

        SmallCardControlPic(185) = SmallCardPicBox185
        SmallCardControlPic(186) = SmallCardPicBox186
        SmallCardControlPic(187) = SmallCardPicBox187
        SmallCardControlPic(188) = SmallCardPicBox188
        SmallCardControlPic(189) = SmallCardPicBox189

        SmallCardControlPic(190) = SmallCardPicBox190
        SmallCardControlPic(191) = SmallCardPicBox191
        SmallCardControlPic(192) = SmallCardPicBox192
        SmallCardControlPic(193) = SmallCardPicBox193
        SmallCardControlPic(194) = SmallCardPicBox194

        SmallCardControlPic(195) = SmallCardPicBox195
        SmallCardControlPic(196) = SmallCardPicBox196
        SmallCardControlPic(197) = SmallCardPicBox197
        SmallCardControlPic(198) = SmallCardPicBox198
        SmallCardControlPic(199) = SmallCardPicBox199

        SmallCardControlPic(200) = SmallCardPicBox200
        SmallCardControlPic(201) = SmallCardPicBox201
        SmallCardControlPic(202) = SmallCardPicBox202
        SmallCardControlPic(203) = SmallCardPicBox203
        SmallCardControlPic(204) = SmallCardPicBox204

        SmallCardControlPic(205) = SmallCardPicBox205
        SmallCardControlPic(206) = SmallCardPicBox206
        SmallCardControlPic(207) = SmallCardPicBox207
        SmallCardControlPic(208) = SmallCardPicBox208
        SmallCardControlPic(209) = SmallCardPicBox209

        SmallCardControlPic(210) = SmallCardPicBox210
        SmallCardControlPic(211) = SmallCardPicBox211
        SmallCardControlPic(212) = SmallCardPicBox212
        SmallCardControlPic(213) = SmallCardPicBox213
        SmallCardControlPic(214) = SmallCardPicBox214

        SmallCardControlPic(215) = SmallCardPicBox215
        SmallCardControlPic(216) = SmallCardPicBox216
        SmallCardControlPic(217) = SmallCardPicBox217
        SmallCardControlPic(218) = SmallCardPicBox218
        SmallCardControlPic(219) = SmallCardPicBox219

        SmallCardControlPic(220) = SmallCardPicBox220
        SmallCardControlPic(221) = SmallCardPicBox221
        SmallCardControlPic(222) = SmallCardPicBox222
        SmallCardControlPic(223) = SmallCardPicBox223
        SmallCardControlPic(224) = SmallCardPicBox224

        SmallCardControlPic(225) = SmallCardPicBox225
        SmallCardControlPic(226) = SmallCardPicBox226
        SmallCardControlPic(227) = SmallCardPicBox227
        SmallCardControlPic(228) = SmallCardPicBox228
        SmallCardControlPic(229) = SmallCardPicBox229

        SmallCardControlPic(230) = SmallCardPicBox230
        SmallCardControlPic(231) = SmallCardPicBox231
        SmallCardControlPic(232) = SmallCardPicBox232
        SmallCardControlPic(233) = SmallCardPicBox233
        SmallCardControlPic(234) = SmallCardPicBox234

        SmallCardControlPic(235) = SmallCardPicBox235
        SmallCardControlPic(236) = SmallCardPicBox236
        SmallCardControlPic(237) = SmallCardPicBox237
        SmallCardControlPic(238) = SmallCardPicBox238
        SmallCardControlPic(239) = SmallCardPicBox239

        SmallCardControlPic(240) = SmallCardPicBox240
        SmallCardControlPic(241) = SmallCardPicBox241
        SmallCardControlPic(242) = SmallCardPicBox242
        SmallCardControlPic(243) = SmallCardPicBox243
        SmallCardControlPic(244) = SmallCardPicBox244

        ' The form icon is set from resources here rather than in the designer.
        Me.Icon = My.Resources.Multi

    End Sub

    ''' <summary>
    ''' Load order matters: the control arrays are filled first, then fixed layout values, saved
    ''' totals and finally the per-denomination settings, which bind the card slots.
    ''' </summary>
    Private Sub Classic_FrmMultiPoker_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        InitializeControls()

        ' 49 is one less than the number of hands played. Bet and enable logic always use
        ' iNumberOfDecks + 1 = 50 as the credits cost of one bet unit.
        iNumberOfDecks = 49

        ' Seeds the Visual Basic Rnd generator from the system timer, so each run produces a
        ' different random sequence.
        Randomize()

        ' LocalNoOfCardSuits is sized from DeckOption, so ReDim gives it indices 0 to 52 (53
        ' elements).
        DeckOption = 52

        TurnOver = True
        ' rBackRedraw covers 775 by 321 pixels starting at (14, 5). This is wide enough for the
        ' leftmost grid column at X = 16 and the rightmost at X = 676.
        rBackRedraw.Width = 775
        rBackRedraw.Height = 321
        rBackRedraw.X = 14
        rBackRedraw.Y = 5

        ' Box width 109 is one pixel less than the 110-pixel column step used for Xholder, so
        ' neighbouring boxes do not overlap.
        rBoxLocation.Width = 109
        rBoxLocation.Height = 40

        Dim LocalNoOfCardSuits() As Integer

        ReDim LocalNoOfCardSuits(DeckOption)

        BetMaxButton.Cursor = Cursors.Hand 'set cursor on bet max button to hand image
        SpeedButton.Cursor = Cursors.Hand 'set cursor on speed button to hand image
        BetOneEachButton.Cursor = Cursors.Hand 'set cursor on bet each button to hand image
        DealDrawButton.Cursor = Cursors.Hand 'set cursor on deal draw button to hand image

        Dim x As Integer

        ' These five cards are disabled here, but for GameNumber 11 to 14 the Set50DeckPosition
        ' call below enables them again. They only stay disabled for other game numbers.
        For x = 0 To 4
            MainCard(x).Cursor = Cursors.Hand 'set cursor on each main card to hand image
            MainCard(x).Enabled = False
        Next

        x = 0

        ' Running totals are read from user settings into MPPokerStats and then mirrored into the
        ' form's own counters, so both start from the same stored values.
        MPPokerStats.dTotalPokerWon = My.Settings.MPTotalPokerWon
        MPPokerStats.dTotalPokerLost = My.Settings.MPTotalPokerLost
        MPPokerStats.dTotalBoardsDealt = My.Settings.MPTotalPokerDealt

        TotalPokerWon = MPPokerStats.dTotalPokerWon
        TotalPokerLost = MPPokerStats.dTotalPokerLost
        TotalPokerDealt = MPPokerStats.dTotalBoardsDealt

        ' Only GameNumber 11 to 14 are handled. Any other value leaves speed, multiplier, credits,
        ' PayScale and the ImgCards binding unset, because Set50DeckPosition is only called inside
        ' these cases.
        Select Case GameNumber

            Case 11 'GameNumber is 11
                SpeedButton.Image = My.Resources.MP_speed2_copy
                MoneyBox.Image = My.Resources.MP_1dollar_copy
                iSpeedSetting = 2
                lMultiSpeed = 35
                iMultiplier = 1.0
                iMaxBet = 5
                ' Dollar game: one credit is one dollar (iMultiplier 1.0). The cash label shows
                ' the credits directly, so dCredits of 400 becomes 100 credits shown as $100.00.
                dPokerCredits = dCredits / 4
                PlayersCashLabel.Text = Format(dPokerCredits, "$###,###,##0.00")
                Set50DeckPosition()
                ' The nine payouts fill PayScale(0) to PayScale(8) in rising order from 1 to 200,
                ' matching the nine slots of the display arrays. They are the same in all four
                ' denominations.
                PayScale(0) = 1
                PayScale(1) = 3
                PayScale(2) = 4
                PayScale(3) = 5
                PayScale(4) = 6
                PayScale(5) = 20
                PayScale(6) = 50
                PayScale(7) = 100
                PayScale(8) = 200
                DisplayCaption.Text = "SELECT BET AND TOUCH DEAL"

            Case 12 'GameNumber is 12
                SpeedButton.Image = My.Resources.MP_speed2_copy
                MoneyBox.Image = My.Resources.MP_25cents_copy
                iSpeedSetting = 2
                lMultiSpeed = 35
                iMultiplier = 0.25
                iMaxBet = 5
                ' Quarter game: credits equal dCredits and the label divides by 4. With dCredits
                ' of 400 there are 400 credits, shown as $100.00, which also equals 400 × 0.25.
                dPokerCredits = dCredits
                ' The format string keeps at least one digit before the point, two decimals and
                ' thousands separators, so 1234.5 prints as "$1,234.50".
                PlayersCashLabel.Text = Format(dPokerCredits / 4, "$###,###,##0.00")
                Set50DeckPosition()
                PayScale(0) = 1
                PayScale(1) = 3
                PayScale(2) = 4
                PayScale(3) = 5
                PayScale(4) = 6
                PayScale(5) = 20
                PayScale(6) = 50
                PayScale(7) = 100
                PayScale(8) = 200
                DisplayCaption.Text = "SELECT BET AND TOUCH DEAL"
            Case 13 'GameNumber is 13
                SpeedButton.Image = My.Resources.MP_speed2_copy
                MoneyBox.Image = My.Resources.MP_1cent_copy
                iSpeedSetting = 2
                lMultiSpeed = 35
                iMultiplier = 0.01
                iMaxBet = 5
                ' Penny game: with dCredits of 400 this gives 100 × 100 = 10000 credits, shown as
                ' 10000 / 100 = $100.00. Credits × iMultiplier is $100 in every case.
                dPokerCredits = (dCredits / 4) * 100 'calculate number of credits you would have if you were playing 100 credit games
                PlayersCashLabel.Text = Format(dPokerCredits / 100, "$###,###,##0.00")
                Set50DeckPosition()
                PayScale(0) = 1
                PayScale(1) = 3
                PayScale(2) = 4
                PayScale(3) = 5
                PayScale(4) = 6
                PayScale(5) = 20
                PayScale(6) = 50
                PayScale(7) = 100
                PayScale(8) = 200
                DisplayCaption.Text = "SELECT BET AND TOUCH DEAL"
            Case 14 'GameNumber is 14
                SpeedButton.Image = My.Resources.MP_speed2_copy
                MoneyBox.Image = My.Resources.MP_5cents_copy
                iSpeedSetting = 2
                lMultiSpeed = 35
                iMultiplier = 0.05
                iMaxBet = 5
                ' Nickel game: with dCredits of 400 this gives 100 × 20 = 2000 credits, shown as
                ' $100.00, and 2000 × 0.05 agrees. Every denomination displays dCredits / 4.
                dPokerCredits = (dCredits / 4) * 20 'calculate number of credits you would have if you were playing 20 credit games
                PlayersCashLabel.Text = Format(dPokerCredits / 20, "$###,###,##0.00")
                Set50DeckPosition()
                PayScale(0) = 1
                PayScale(1) = 3
                PayScale(2) = 4
                PayScale(3) = 5
                PayScale(4) = 6
                PayScale(5) = 20
                PayScale(6) = 50
                PayScale(7) = 100
                PayScale(8) = 200
                DisplayCaption.Text = "SELECT BET AND TOUCH DEAL"

        End Select

    End Sub

    ''' <summary>
    ''' Disposes this form and then shows LoaderFrm. No Handles clause is attached, so it runs only
    ''' if wired up elsewhere.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Dispose()
        LoaderFrm.Show()
    End Sub

    ''' <summary>
    ''' Binds each of the 50 hands in ImgCards to five controls and shows a card back on every one.
    ''' Hands 0 to 48 use the small boxes in order, and hand 49 uses the five MainCard controls. It
    ''' must run after InitializeControls has filled SmallCardControlPic and MainCard.
    ''' </summary>
    Private Sub Set50DeckPosition()

        Dim x As Integer
        Dim y As Integer
        Dim iCardNo As Integer

        For x = 0 To 49
            Select Case x
                ' iCardNo starts at 0 and only grows in this branch, so hand x, card y maps to
                ' small box x * 5 + y. For example, hand 2, card 3 maps to box 13, and after hand
                ' 48 the counter reaches 245, one past the last box.
                Case 0 To 48
                    For y = 0 To 4
                        ImgCards(x, y) = SmallCardControlPic(iCardNo)
                        ImgCards(x, y).image = My.Resources.MP_cardbacksmall_copy
                        ImgCards(x, y).Visible = True
                        iCardNo = iCardNo + 1
                    Next y
                ' The last hand uses the large main cards with the big card back. These are also
                ' the only slots enabled here, since the main cards are the clickable ones.
                Case 49
                    For y = 0 To 4
                        ImgCards(x, y) = MainCard(y)
                        ImgCards(x, y).image = My.Resources.MP_CardBackBig
                        ImgCards(x, y).Visible = True
                        ImgCards(x, y).Enabled = True
                    Next
            End Select
        Next x

    End Sub

    ''' <summary>
    ''' Adds one unit to the bet per hand. Each unit costs 50 credits because it applies to all
    ''' iNumberOfDecks + 1 hands.
    ''' </summary>
    Private Sub BetOneEachButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetOneEachButton.Click

        ' The ceiling is the literal 5, the same value Load stores in iMaxBet. Once a bet has
        ' reached 5 within the current round, further clicks do nothing.
        If (PlayersBet >= 5 And NewGame = True) Then Exit Sub 'if players bet is at max and  new game is reqeusted

        ' NewGame False means the previous round is finished, so the first click of a round starts
        ' the bet from zero. Later clicks keep adding while NewGame stays True.
        If (NewGame = False) Then   'is this a new game
            PlayersBet = 0  'yeah, reset players bet and total bet
            TotalBet = 0
            NewGame = True
        End If

        PlayersBet = PlayersBet + 1 'you pressed the bet one each button so increment player bet
        ' For example, PlayersBet 3 gives TotalBet 3 × 50 = 150 credits.
        TotalBet = PlayersBet * (iNumberOfDecks + 1)    'calculate the total bet

        ' If the new total exceeds the credits, the last increment is undone. With 120 credits,
        ' going from 2 to 3 gives 150, which rolls back to PlayersBet 2 and TotalBet 100.
        If (TotalBet > dPokerCredits) Then  'check to see if total bet is greater than remaining credits
            TotalBet = TotalBet - (iNumberOfDecks + 1) 'set total bet to one less
            PlayersBet = PlayersBet - 1 'subtract one from players bet
        End If

        DealDrawButton.Enabled = True
        ' The label shows money, not credits. In the quarter game a bet of 5 gives TotalBet 250,
        ' shown as 250 × 0.25 = $62.50.
        TotalBetLabel.Text = Format(TotalBet * iMultiplier, "$###,###,##0.00")

    End Sub

    ''' <summary>
    ''' Locks the main cards and all four action buttons together. EnableButtons turns the buttons
    ''' back on but does not touch the main cards.
    ''' </summary>
    Private Sub DisableButtons()

        For i = 0 To 4
            MainCard(i).Enabled = False
        Next

        DealDrawButton.Enabled = False
        MoreGamesButton.Enabled = False
        BetOneEachButton.Enabled = False
        BetMaxButton.Enabled = False

    End Sub

    ''' <summary>
    ''' Re-enables the buttons according to current credits. MoreGamesButton is always re-enabled,
    ''' and the other three depend on whether TotalBet or one more bet unit still fits in
    ''' dPokerCredits.
    ''' </summary>
    Private Sub EnableButtons()

        ' Deal/draw stays usable only while the current TotalBet can still be paid, for example a
        ' 250 bet with 240 credits left disables it.
        If (TotalBet <= dPokerCredits) Then
            DealDrawButton.Enabled = True
        Else
            DealDrawButton.Enabled = False
        End If

        MoreGamesButton.Enabled = True

        ' A further one-unit bet needs credits above 49, close to the 50 credits one unit costs
        ' across all hands.
        If (dPokerCredits > iNumberOfDecks) Then
            BetOneEachButton.Enabled = True
        Else
            BetOneEachButton.Enabled = False
        End If

        ' This needs at least 250 credits (50 × 5).
        If ((iNumberOfDecks + 1) * 5 <= dPokerCredits) Then
            ' Otherwise a maximum bet of 5 units could not be paid, so the button is disabled.
            BetMaxButton.Enabled = True
        Else
            BetMaxButton.Enabled = False
        End If

    End Sub

End Class
