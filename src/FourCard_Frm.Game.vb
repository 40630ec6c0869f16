' Runs a four-card keno game: the player marks up to ten spots per card on an 80-spot board, bets
' per card, and Start plays a round that draws 20 numbers and pays each card from a spots-by-hits
' table. InitiateValues, PopulateSmallCardCoor and SetUpControls fill the pay table, the
' mini-board pixel positions and the indexed control arrays, and the handlers index those arrays
' by card (0 to 3) or spot (0 to 79). The marking state is shared by MarkSpot, ResetBoard,
' ShowSpot and DealEm: bSpotsMarked(card, spot), the per-spot count iMarkedTotal and the per-card
' counts iTotalSpotsPerCard. Start_Button_Click calls RunGame, which charges the bets, calls
' DealEm and refreshes the statistics. Bet Max and Auto Play reuse Start_Button_Click, and
' disposing the form saves settings and shows LoaderFrm again.
Partial Public Class FourCard_Frm
    Inherits Form

#Region "Form Initiation & Initial Set Up"

    ''' <summary>
    ''' Fills the pay table read by DealEm as dPay(spots marked - 1, spots hit - 1), so each row is
    ''' a card size and each column a catch; a zero entry pays nothing. For example, a five-spot
    ''' card that catches four uses dPay(4, 3) = 12, so a bet of 3 wins 36. It also sets the draw
    ''' and betting limits and the game speed.
    ''' </summary>
    Private Sub InitiateValues()
        dPay(0, 0) = 0.0#
        dPay(0, 1) = 0.0#
        dPay(0, 2) = 0.0#
        dPay(0, 3) = 0.0#
        dPay(0, 4) = 0.0#
        dPay(0, 5) = 0.0#
        dPay(0, 6) = 0.0#
        dPay(0, 7) = 0.0#
        dPay(0, 8) = 0.0#
        dPay(0, 9) = 0.0#

        ' Two-spot cards: only catching both spots pays.
        dPay(1, 0) = 0.0#
        dPay(1, 1) = 12.0#
        dPay(1, 2) = 0.0#
        dPay(1, 3) = 0.0#
        dPay(1, 4) = 0.0#
        dPay(1, 5) = 0.0#
        dPay(1, 6) = 0.0#
        dPay(1, 7) = 0.0#
        dPay(1, 8) = 0.0#
        dPay(1, 9) = 0.0#

        dPay(2, 0) = 0.0#
        dPay(2, 1) = 2.0#
        dPay(2, 2) = 43.0#
        dPay(2, 3) = 0.0#
        dPay(2, 4) = 0.0#
        dPay(2, 5) = 0.0#
        dPay(2, 6) = 0.0#
        dPay(2, 7) = 0.0#
        dPay(2, 8) = 0.0#
        dPay(2, 9) = 0.0#

        dPay(3, 0) = 0.0#
        dPay(3, 1) = 2.0#
        dPay(3, 2) = 3.0#
        dPay(3, 3) = 100.0#
        dPay(3, 4) = 0.0#
        dPay(3, 5) = 0.0#
        dPay(3, 6) = 0.0#
        dPay(3, 7) = 0.0#
        dPay(3, 8) = 0.0#
        dPay(3, 9) = 0.0#

        ' Five-spot row: the catch-all entry dPay(4, 4) is one of the cases DealEm treats as a
        ' jackpot, because it needs five or more spots all hit.
        dPay(4, 0) = 0.0#
        dPay(4, 1) = 0.0#
        dPay(4, 2) = 3.0#
        dPay(4, 3) = 12.0#
        dPay(4, 4) = 800.0#
        dPay(4, 5) = 0.0#
        dPay(4, 6) = 0.0#
        dPay(4, 7) = 0.0#
        dPay(4, 8) = 0.0#
        dPay(4, 9) = 0.0#

        dPay(5, 0) = 0.0#
        dPay(5, 1) = 0.0#
        dPay(5, 2) = 3.0#
        dPay(5, 3) = 4.0#
        dPay(5, 4) = 95.0#
        dPay(5, 5) = 1500.0#
        dPay(5, 6) = 0.0#
        dPay(5, 7) = 0.0#

        dPay(5, 8) = 0.0#
        dPay(5, 9) = 0.0#

        dPay(6, 0) = 0.0#
        dPay(6, 1) = 0.0#
        dPay(6, 2) = 1.0#
        dPay(6, 3) = 2.0#
        dPay(6, 4) = 25.0#
        dPay(6, 5) = 349.0#
        dPay(6, 6) = 7560.0#
        dPay(6, 7) = 0.0#
        dPay(6, 8) = 0.0#
        dPay(6, 9) = 0.0#

        dPay(7, 0) = 0.0#
        dPay(7, 1) = 0.0#
        dPay(7, 2) = 0.0#
        dPay(7, 3) = 1.0#
        dPay(7, 4) = 12.0#
        dPay(7, 5) = 112.0#
        dPay(7, 6) = 1500.0#
        dPay(7, 7) = 8000.0#
        dPay(7, 8) = 0.0#
        dPay(7, 9) = 0.0#

        dPay(8, 0) = 0.0#
        dPay(8, 1) = 0.0#
        dPay(8, 2) = 0.0#
        dPay(8, 3) = 1.0#
        dPay(8, 4) = 6.0#
        dPay(8, 5) = 54.0#
        dPay(8, 6) = 349.0#
        dPay(8, 7) = 4700.0#
        dPay(8, 8) = 9000.0#
        dPay(8, 9) = 0.0#

        ' Ten-spot row, the largest card iMaxMarked allows, and the only row that uses column 9.
        dPay(9, 0) = 0.0#
        dPay(9, 1) = 0.0#
        dPay(9, 2) = 0.0#
        dPay(9, 3) = 0.0#
        dPay(9, 4) = 5.0#
        dPay(9, 5) = 28.0#
        dPay(9, 6) = 140.0#
        dPay(9, 7) = 1000.0#
        dPay(9, 8) = 4700.0#
        dPay(9, 9) = 10000.0#

        ' rBoxLocation is the 11 by 7 clip rectangle that DrawSmallCheck paints into; callers move
        ' it by setting X and Y from XHolder and YHolder before each draw.
        rBoxLocation.Width = 11
        rBoxLocation.Height = 7

        Me.Icon = My.Resources._4card

        ' One 250 by 130 rectangle per card, at nearly the same positions that SetUpControls gives
        ' the four CoverPanels.
        rClearSmallBoxCoor(0).X = 14
        rClearSmallBoxCoor(0).Y = 63
        rClearSmallBoxCoor(1).X = 12
        rClearSmallBoxCoor(1).Y = 189
        rClearSmallBoxCoor(2).X = 12
        rClearSmallBoxCoor(2).Y = 319
        rClearSmallBoxCoor(3).X = 12
        rClearSmallBoxCoor(3).Y = 450

        For lpx = 0 To 3
            rClearSmallBoxCoor(lpx).Width = 250
            rClearSmallBoxCoor(lpx).Height = 130
        Next

        ' Starts iTopTenSortNumbers as the identity order 0 to 79.
        For lpx = 0 To 79
            iTopTenSortNumbers(lpx) = lpx
        Next

        ' iDrawAmount is the last index of DealEm's draw loop, so 0 To 19 draws 20 numbers.
        ' iMaxMarked caps the spots per card in MarkSpot, and iMaxBet caps each card's bet in
        ' RaiseBets.
        iDrawAmount = 19
        iMaxMarked = 10
        iMaxBet = 19
        ' The slider holds 550 minus the delay, so moving it up makes the game faster. On the
        ' first call the delay defaults to 204 (slider 346). Later calls keep the saved lGameSpeed
        ' and only resync the slider.
        If bNewKenoGame = False Then
            lGameSpeed = 204
            SpeedControl.Value = 550 - lGameSpeed
            bNewKenoGame = True
        Else
            SpeedControl.Value = 550 - lGameSpeed
        End If

    End Sub

    ''' <summary>
    ''' Computes where each spot's small check is drawn on each card's mini-board. X is 22 plus 12
    ''' per column. Y is the card's top plus a row offset: 92, 100, 108 and 116 for the upper four
    ''' rows, then 132 to 156 after a gap. For example, spot 47 on card 2 is column 7 of row 4,
    ''' giving X = 22 + 84 = 106 and Y = 257 + 132 = 389.
    ''' </summary>
    Private Sub PopulateSmallCardCoor()
        Dim lpx As Integer
        Dim lpx2 As Integer
        Dim lNipNum As Long
        Dim iVBorderLessYstart(3) As Integer
        Dim iBorderLessXstart As Integer = 22
        Dim iBorderLessWidth As Integer = 12

        iVBorderLessYstart(0) = 1
        iVBorderLessYstart(1) = 129
        iVBorderLessYstart(2) = 257
        iVBorderLessYstart(3) = 386

        For lpx = 0 To 3
            ' lNipNum is reset for every row, so each row starts again at column 0 at the left
            ' edge.
            lNipNum = 0
            For lpx2 = 0 To 9
                XHolder(lpx, lpx2) = iBorderLessXstart + lNipNum
                YHolder(lpx, lpx2) = iVBorderLessYstart(lpx) + 92
                lNipNum += iBorderLessWidth
            Next
            lNipNum = 0
            For lpx2 = 10 To 19
                XHolder(lpx, lpx2) = iBorderLessXstart + lNipNum
                YHolder(lpx, lpx2) = iVBorderLessYstart(lpx) + 100
                lNipNum += iBorderLessWidth
            Next
            lNipNum = 0
            For lpx2 = 20 To 29
                XHolder(lpx, lpx2) = iBorderLessXstart + lNipNum
                YHolder(lpx, lpx2) = iVBorderLessYstart(lpx) + 108
                lNipNum += iBorderLessWidth
            Next
            lNipNum = 0
            For lpx2 = 30 To 39
                XHolder(lpx, lpx2) = iBorderLessXstart + lNipNum
                YHolder(lpx, lpx2) = iVBorderLessYstart(lpx) + 116
                lNipNum += iBorderLessWidth
            Next
            lNipNum = 0
            ' The jump from +116 to +132 leaves the same visual gap between the upper and lower
            ' halves that the main board has between its rows 3 and 4.
            For lpx2 = 40 To 49
                XHolder(lpx, lpx2) = iBorderLessXstart + lNipNum
                YHolder(lpx, lpx2) = iVBorderLessYstart(lpx) + 132
                lNipNum += iBorderLessWidth
            Next
            lNipNum = 0
            For lpx2 = 50 To 59
                XHolder(lpx, lpx2) = iBorderLessXstart + lNipNum
                YHolder(lpx, lpx2) = iVBorderLessYstart(lpx) + 140
                lNipNum += iBorderLessWidth
            Next
            lNipNum = 0
            For lpx2 = 60 To 69
                XHolder(lpx, lpx2) = iBorderLessXstart + lNipNum
                YHolder(lpx, lpx2) = iVBorderLessYstart(lpx) + 148
                lNipNum += iBorderLessWidth
            Next
            lNipNum = 0
            For lpx2 = 70 To 79
                XHolder(lpx, lpx2) = iBorderLessXstart + lNipNum
                YHolder(lpx, lpx2) = iVBorderLessYstart(lpx) + 156
                lNipNum += iBorderLessWidth
            Next
        Next
    End Sub

    ''' <summary>
    ''' Binds the designer's numbered controls into arrays and sets their bounds. The handlers find
    ''' which control raised an event with Array.IndexOf, so each array slot must hold the control
    ''' with the matching number. It also loads every image the marking and dealing code swaps in.
    ''' </summary>
    Private Sub SetUpControls()


        MultiMarkedCheck = My.Resources.FC_checkMulti



        MultiMarkedHit = My.Resources.FC_hitmulti

        HitChecks(0) = My.Resources.FC_hita
        HitChecks(1) = My.Resources.FC_hitb
        HitChecks(2) = My.Resources.FC_hitc
        HitChecks(3) = My.Resources.FC_hitd

        CardLightImage(0) = My.Resources.FC_cardRed
        CardLightImage(1) = My.Resources.FC_cardBlue
        CardLightImage(2) = My.Resources.FC_cardYellow
        CardLightImage(3) = My.Resources.FC_cardGreen

        CoverPanel(0) = CoverPanel0
        CoverPanel(1) = CoverPanel1
        CoverPanel(2) = CoverPanel2
        CoverPanel(3) = CoverPanel3
        ' Each CoverPanel hides a card's mini-board; CoverSwitch and MarkCards_Button_Click show
        ' or hide it.
        CoverPanel(0).SetBounds(14, 63, 250, 130)
        CoverPanel(1).SetBounds(14, 189, 250, 130)
        CoverPanel(2).SetBounds(14, 319, 250, 130)
        CoverPanel(3).SetBounds(14, 450, 250, 130)

        CardLight(0) = CardLight0
        CardLight(1) = CardLight1
        CardLight(2) = CardLight2
        CardLight(3) = CardLight3

        CardLight(0).SetBounds(35, 72, 69, 18)
        CardLight(1).SetBounds(34, 202, 69, 18)
        CardLight(2).SetBounds(36, 329, 69, 18)
        CardLight(3).SetBounds(35, 458, 69, 18)

        ' Eight frames that JackPotTimer_Tick cycles through with Mod 8.
        JackPotImage(0) = My.Resources.FC_Jackpot1
        JackPotImage(1) = My.Resources.FC_Jackpot2
        JackPotImage(2) = My.Resources.FC_Jackpot3
        JackPotImage(3) = My.Resources.FC_Jackpot4
        JackPotImage(4) = My.Resources.FC_Jackpot5
        JackPotImage(5) = My.Resources.FC_Jackpot6
        JackPotImage(6) = My.Resources.FC_Jackpot7
        JackPotImage(7) = My.Resources.FC_Jackpot8

        JackPotPic.SetBounds(297, 58, 430, 79)

        MarkEmOptionsImage(0) = MarkEmOptionsImage0
        MarkEmOptionsImage(1) = MarkEmOptionsImage1
        MarkEmOptionsImage(2) = MarkEmOptionsImage2
        MarkEmOptionsImage(3) = MarkEmOptionsImage3
        MarkEmOptionsImage(4) = MarkEmOptionsImage4

        ' The five marking options are MarkEmOptionsImage0 to 4; MarkEmOptionsImage_Click reads
        ' the option number from the array index.
        For lpx = 0 To 4
            MarkEmOptionsImage(lpx).Cursor = Cursors.Hand

        Next

        MarkEmOptionsImage(0).Image = My.Resources.FC_clearthiscard_copy
        MarkEmOptionsImage(1).Image = My.Resources.FC_clearallcards_copy
        MarkEmOptionsImage(2).Image = My.Resources.FC_markallsame_copy
        MarkEmOptionsImage(3).Image = My.Resources.FC_randomall_copy
        MarkEmOptionsImage(4).Image = My.Resources.FC_randomthisboard_copy

        SmallMarkedCheck = My.Resources.FC_small_checkblue
        SmallHitCheck = My.Resources.FC_small_checkred

        MarkCheck = My.Resources.FC_check

        MarkedCardsChecks(0) = My.Resources.FC_checka
        MarkedCardsChecks(1) = My.Resources.FC_checkb
        MarkedCardsChecks(2) = My.Resources.FC_checkc
        MarkedCardsChecks(3) = My.Resources.FC_checkd

        ' The slot index is the keno spot number. MainPicBox_Click recovers the spot through
        ' Array.IndexOf, and DealEm indexes by drawn number, so slot n must hold MainPicBox n.
        ' Slot 21 is filled out of sequence but still lands in the right slot.
        MainPicBox(0) = MainPicBox0
        MainPicBox(1) = MainPicBox1
        MainPicBox(2) = MainPicBox2
        MainPicBox(3) = MainPicBox3
        MainPicBox(4) = MainPicBox4
        MainPicBox(5) = MainPicBox5
        MainPicBox(6) = MainPicBox6
        MainPicBox(7) = MainPicBox7
        MainPicBox(8) = MainPicBox8
        MainPicBox(9) = MainPicBox9
        MainPicBox(10) = MainPicBox10
        MainPicBox(11) = MainPicBox11
        MainPicBox(12) = MainPicBox12
        MainPicBox(13) = MainPicBox13
        MainPicBox(14) = MainPicBox14
        MainPicBox(15) = MainPicBox15
        MainPicBox(16) = MainPicBox16
        MainPicBox(17) = MainPicBox17
        MainPicBox(18) = MainPicBox18
        MainPicBox(19) = MainPicBox19
        MainPicBox(20) = MainPicBox20
        MainPicBox(22) = MainPicBox22
        MainPicBox(23) = MainPicBox23
        MainPicBox(24) = MainPicBox24
        MainPicBox(25) = MainPicBox25
        MainPicBox(26) = MainPicBox26
        MainPicBox(27) = MainPicBox27
        MainPicBox(28) = MainPicBox28
        MainPicBox(29) = MainPicBox29
        MainPicBox(21) = MainPicBox21
        MainPicBox(30) = MainPicBox30
        MainPicBox(31) = MainPicBox31
        MainPicBox(32) = MainPicBox32
        MainPicBox(33) = MainPicBox33
        MainPicBox(34) = MainPicBox34
        MainPicBox(35) = MainPicBox35
        MainPicBox(36) = MainPicBox36
        MainPicBox(37) = MainPicBox37
        MainPicBox(38) = MainPicBox38
        MainPicBox(39) = MainPicBox39
        MainPicBox(40) = MainPicBox40
        MainPicBox(41) = MainPicBox41
        MainPicBox(42) = MainPicBox42
        MainPicBox(43) = MainPicBox43
        MainPicBox(44) = MainPicBox44
        MainPicBox(45) = MainPicBox45
        MainPicBox(46) = MainPicBox46
        MainPicBox(47) = MainPicBox47
        MainPicBox(48) = MainPicBox48
        MainPicBox(49) = MainPicBox49
        MainPicBox(50) = MainPicBox50
        MainPicBox(51) = MainPicBox51
        MainPicBox(52) = MainPicBox52
        MainPicBox(53) = MainPicBox53
        MainPicBox(54) = MainPicBox54
        MainPicBox(55) = MainPicBox55
        MainPicBox(56) = MainPicBox56
        MainPicBox(57) = MainPicBox57
        MainPicBox(58) = MainPicBox58
        MainPicBox(59) = MainPicBox59
        MainPicBox(60) = MainPicBox60
        MainPicBox(61) = MainPicBox61
        MainPicBox(62) = MainPicBox62
        MainPicBox(63) = MainPicBox63
        MainPicBox(64) = MainPicBox64
        MainPicBox(65) = MainPicBox65
        MainPicBox(66) = MainPicBox66
        MainPicBox(67) = MainPicBox67
        MainPicBox(68) = MainPicBox68
        MainPicBox(69) = MainPicBox69
        MainPicBox(70) = MainPicBox70
        MainPicBox(71) = MainPicBox71
        MainPicBox(72) = MainPicBox72
        MainPicBox(73) = MainPicBox73
        MainPicBox(74) = MainPicBox74
        MainPicBox(75) = MainPicBox75
        MainPicBox(76) = MainPicBox76
        MainPicBox(77) = MainPicBox77
        MainPicBox(78) = MainPicBox78
        MainPicBox(79) = MainPicBox79

        ' Lays out the board as 8 rows of 10 boxes, 40 px apart from x = 314 and 27 px apart, with
        ' the lower four rows moved down 18 px more. For example, spot 47 gets x = 314 + 7 * 40 =
        ' 594 and y = 324 + 1 = 325.
        Dim lPosy As Integer = 1
        Dim lPosx As Integer
        Dim lPosx2 As Integer
        Dim lJumpy As Integer = 40

        lPosx = 314
        lPosx2 = lPosx
        For lpx = 0 To 9
            MainPicBox(lpx).SetBounds(lPosx, 198 + lPosy, 40, 27)
            lPosx += lJumpy
        Next

        lPosx = lPosx2
        For lpx = 10 To 19
            MainPicBox(lpx).SetBounds(lPosx, 225 + lPosy, 40, 27)
            lPosx += lJumpy
        Next

        lPosx = lPosx2
        For lpx = 20 To 29
            MainPicBox(lpx).SetBounds(lPosx, 252 + lPosy, 40, 27)
            lPosx += lJumpy
        Next

        lPosx = lPosx2
        For lpx = 30 To 39
            MainPicBox(lpx).SetBounds(lPosx, 279 + lPosy, 40, 27)
            lPosx += lJumpy
        Next

        lPosx = lPosx2
        For lpx = 40 To 49
            MainPicBox(lpx).SetBounds(lPosx, 324 + lPosy, 40, 27)
            lPosx += lJumpy
        Next

        lPosx = lPosx2
        For lpx = 50 To 59
            MainPicBox(lpx).SetBounds(lPosx, 351 + lPosy, 40, 27)
            lPosx += lJumpy
        Next

        lPosx = lPosx2
        For lpx = 60 To 69
            MainPicBox(lpx).SetBounds(lPosx, 378 + lPosy, 40, 27)
            lPosx += lJumpy
        Next

        lPosx = lPosx2
        For lpx = 70 To 79
            MainPicBox(lpx).SetBounds(lPosx, 405 + lPosy, 40, 27)
            lPosx += lJumpy
        Next
        ' Eighteen header images; FCHeaderThread_DoWork cycles them with Mod 18, so the two counts
        ' must match.
        FCSeriesImages(0) = My.Resources.fcseries1
        FCSeriesImages(1) = My.Resources.fcseries2
        FCSeriesImages(2) = My.Resources.fcseries3
        FCSeriesImages(3) = My.Resources.fcseries4
        FCSeriesImages(4) = My.Resources.fcseries5
        FCSeriesImages(5) = My.Resources.fcseries6
        FCSeriesImages(6) = My.Resources.fcseries7
        FCSeriesImages(7) = My.Resources.fcseries8
        FCSeriesImages(8) = My.Resources.fcseries9
        FCSeriesImages(9) = My.Resources.fcseries10
        FCSeriesImages(10) = My.Resources.fcseries11
        FCSeriesImages(11) = My.Resources.fcseries12
        FCSeriesImages(12) = My.Resources.fcseries13
        FCSeriesImages(13) = My.Resources.fcseries14
        FCSeriesImages(14) = My.Resources.fcseries15
        FCSeriesImages(15) = My.Resources.fcseries16
        FCSeriesImages(16) = My.Resources.fcseries17
        FCSeriesImages(17) = My.Resources.fcseries18


        ' The per-card label arrays are indexed by card, as ResetDisplays and DealEm expect.
        SpotsMarkedCards_Label(0) = SpotsMarkedCards_Label0
        SpotsMarkedCards_Label(1) = SpotsMarkedCards_Label1
        SpotsMarkedCards_Label(2) = SpotsMarkedCards_Label2
        SpotsMarkedCards_Label(3) = SpotsMarkedCards_Label3

        SpotsHitCards_Label(0) = SpotsHitCards_Label0
        SpotsHitCards_Label(1) = SpotsHitCards_Label1
        SpotsHitCards_Label(2) = SpotsHitCards_Label2
        SpotsHitCards_Label(3) = SpotsHitCards_Label3

        AmountBetCards_Label(0) = AmountBetCards_Label0
        AmountBetCards_Label(1) = AmountBetCards_Label1
        AmountBetCards_Label(2) = AmountBetCards_Label2
        AmountBetCards_Label(3) = AmountBetCards_Label3

        AmountWonCards_Label(0) = AmountWonCards_Label0
        AmountWonCards_Label(1) = AmountWonCards_Label1
        AmountWonCards_Label(2) = AmountWonCards_Label2
        AmountWonCards_Label(3) = AmountWonCards_Label3

        MarkCards_Button.SetBounds(364, 531, 56, 31)
        BetOne_Button.SetBounds(479, 526, 64, 26)
        BetMax_Button.SetBounds(557, 526, 84, 28)
        Start_Button.SetBounds(654, 524, 84, 28)
        CashOut_Button.SetBounds(292, 531, 38, 34)


        AutoPlay_Button.SetBounds(270, 20, 101, 23)
        AutoPlayFrame.SetBounds(259, 59, 515, 78)

        MarkEmOptionsImage(0).SetBounds(293, 73, 113, 21)
        MarkEmOptionsImage(1).SetBounds(461, 73, 113, 21)
        MarkEmOptionsImage(2).SetBounds(634, 73, 113, 21)
        MarkEmOptionsImage(3).SetBounds(373, 100, 113, 21)
        MarkEmOptionsImage(4).SetBounds(545, 100, 113, 21)

    End Sub
#End Region

    ''' <summary>
    ''' Generates a draw and shows all 80 numbers in draw order, using the image from
    ''' DrawnNumberImageList whose index is the number itself.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GenerateNumbers()

        For lpx = 0 To 79
            MainPicBox(iDrawNumbers(lpx)).Image = DrawnNumberImageList.Images(iDrawNumbers(lpx))
            delay(1)
        Next

    End Sub

    ''' <summary>
    ''' Clears the 80 board images in the order of the current draw.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        For lpx = 0 To 79
            MainPicBox(iDrawNumbers(lpx)).Image = Nothing
            delay(1)
        Next

    End Sub

    ''' <summary>
    ''' The player, BetMax_Button_Click and the auto-play loop all enter here. During auto play the
    ''' frame, jackpot and caption changes are skipped so the auto-play display stays up. The lower
    ''' buttons are disabled before RunGame so that clicks handled during its delays cannot start a
    ''' second round or change bets mid-deal. They are re-enabled afterwards only outside auto play,
    ''' where AutoPlay_Button_Click does it at the end.
    ''' </summary>
    Private Sub Start_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Start_Button.Click
        If bAutoPlayMode = False Then
            AutoPlayFrame.Visible = False
        End If

        ' Stops the background header cycle and hides the header for the rest of the session.
        FCHeaderThread.CancelAsync()
        FCSeriesHeader.Visible = False

        If bAutoPlayMode = False Then
            JackPotPic.Visible = False
        End If
        If bAutoPlayMode = False Then
            JackPotTimer.Enabled = False
        End If

        If bAutoPlayMode = False Then
            MarkingDisplayCaption.Text = "Dealing"
        End If
        bNewGame = True
        If bAutoPlayMode = False Then
            Me.Text = "Four Card Keno"
        End If
        bCheatReset = True
        bFoundOne = False
        iKeysPressed = 0
        bEnteringCheats = False
        bJustPlayed = True
        bLastPlay = True
        DisableBetClear()
        DisableLowerButtons()
        RunGame()
        If bAutoPlayMode = False Then
            EnableLowerButtons()
        End If
        ' bReset makes the next Mark Cards click call ResetBoard, which wipes this round's hit
        ' marks before marking resumes.
        bReset = True

        If bAutoPlayMode = False Then
            MarkingDisplayCaption.Text = "Game Over"
        End If

    End Sub

    ''' <summary>
    ''' Uncovers only cards holding at least two spots, the minimum needed to bet on them; other
    ''' cards stay covered and their light is hidden.
    ''' </summary>
    Private Sub CoverSwitch()
        For lpx = 0 To 3
            If iTotalSpotsPerCard(lpx) > 1 Then
                CoverPanel(lpx).Visible = False
                CardLight(lpx).Visible = True
            Else
                CoverPanel(lpx).Visible = True
                CardLight(lpx).Visible = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Plays one round. The order matters: GenerateNumbers must fill iDrawNumbers before DealEm
    ''' reads it, and ResetBoard must zero the hit counters and redraw the marks before the balls
    ''' are shown. The bet is recomputed from the per-card bets and charged before dealing. For
    ''' example, bets of 5, 0, 3 and 19 take 27 credits, and any win is added back inside DealEm.
    ''' </summary>
    Private Sub RunGame()
        bGameRunning = True
        bMarkingNumbers = False
        GenerateNumbers()
        CenterStatus_Label.Text = ""
        CoverSwitch()
        DisableBoard()
        DisableCards()
        ResetBoard()

        ' The total is recomputed here instead of trusting iTotalBet, because the per-card bets
        ' are the amounts DealEm pays on.
        iTotalBet = 0
        For lpx = 0 To 3
            iTotalBet += iAmountBetPerBoard(lpx)
        Next

        dCredits -= iTotalBet
        dTotalLost += iTotalBet
        dTotalKenoLost += iTotalBet
        AmountBet_Label.Text = iTotalBet
        Credits_Label.Text = Format(dCredits / 4, "$###,###,###,###,###,##0.00")

        ' One round adds one to the dealt counters, however many cards were played.
        dTotalDealt += 1
        dTotalKenoDealt += 1

        DealEm()
        bGameRunning = False

        UpdateStats()

    End Sub

    ''' <summary>
    ''' Refreshes the per-card labels from the current marks and bets. Cards with no spots or no bet
    ''' show blank rather than 0, and the hit counts go back to green until DealEm turns a paying
    ''' card red.
    ''' </summary>
    Private Sub ResetDisplays()

        TotalWon_Label.Text = ""
        For lpx = 0 To 3
            SpotsHitCards_Label(lpx).ForeColor = Color.Green
            If iTotalSpotsPerCard(lpx) > 0 Then
                SpotsMarkedCards_Label(lpx).Text = iTotalSpotsPerCard(lpx)
            Else
                SpotsMarkedCards_Label(lpx).Text = ""
            End If

            SpotsHitCards_Label(lpx).Text = ""

        Next

        ' Only a visible light is cleared; hidden lights keep their image until DisableCards or
        ' MarkCards_Button_Click clears them.
        For lpx = 0 To 3

            If CardLight(lpx).Visible = True Then
                CardLight(lpx).Image = Nothing
            End If

            AmountWonCards_Label(lpx).Text = ""
            If iAmountBetPerBoard(lpx) > 0 Then
                AmountBetCards_Label(lpx).Text = iAmountBetPerBoard(lpx)
            Else
                AmountBetCards_Label(lpx).Text = ""
            End If

            SpotsHitCards_Label(lpx).Text = ""

        Next

    End Sub

    ''' <summary>
    ''' Starts a fresh round's display. ReDim replaces the hit arrays with zeroed ones sized 79 and
    ''' 3. Each marked spot is then redrawn: the shared multi-mark image where several cards hold
    ''' it, otherwise the owning card's own check. Each owning card also gets a small check on its
    ''' mini-board.
    ''' </summary>
    Private Sub ResetBoard()

        iTotalHit = Nothing
        ReDim iTotalHit(79)
        dAmountWonPerBoard = Nothing
        ReDim dAmountWonPerBoard(3)
        iTotalSpotsHit = Nothing
        ReDim iTotalSpotsHit(79)

        ResetDisplays()
        DisableBoard()

        Dim picnum As Integer
        For lpx = 0 To 79

            ' Spots no card holds are cleared, which also erases drawn-ball images left from the
            ' previous round.
            If iMarkedTotal(lpx) > 0 Then
                If iMarkedTotal(lpx) > 1 Then
                    MainPicBox(lpx).Image = MultiMarkedCheck
                    For picnum = 0 To 3
                        If bSpotsMarked(picnum, lpx) = True Then
                            rBoxLocation.X = XHolder(picnum, lpx)
                            rBoxLocation.Y = YHolder(picnum, lpx)
                            ' The small checks are painted straight onto the form with
                            ' DrawSmallCheck rather than held in a control.
                            DrawSmallCheck(SmallMarkedCheck)
                        End If
                    Next

                Else
                    For picnum = 0 To 3
                        If bSpotsMarked(picnum, lpx) = True Then
                            MainPicBox(lpx).Image = MarkedCardsChecks(picnum)

                            rBoxLocation.X = XHolder(picnum, lpx)
                            rBoxLocation.Y = YHolder(picnum, lpx)
                            DrawSmallCheck(SmallMarkedCheck)
                        End If
                    Next
                End If
            Else
                MainPicBox(lpx).Image = Nothing

            End If

        Next
    End Sub

    Private Sub Start_Button_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Start_Button.MouseDown

        Start_Button.Image = My.Resources.fc_startdown
    End Sub

    ''' <summary>
    ''' Returns the win-to-bet ratio for keno play, or the marker value 0.23456 while nothing has
    ''' been bet or won yet. UpdateStats compares against that marker to show N/A. For example, 450
    ''' won on 500 bet returns 0.9, shown as 90%.
    ''' </summary>
    Private Function TotalReturn() As Double

        If dTotalKenoLost < 1 Then
            Return 0.23456
        ElseIf dTotalKenoWon < 1 Then
            Return 0.23456
        Else
            Return (dTotalKenoWon / dTotalKenoLost)
        End If
    End Function

    Private Sub UpdateStats()

        If TotalReturn() = 0.23456 Then
            MainReturnLabel.Text = "N/A"
        Else
            MainReturnLabel.Text = Format(TotalReturn(), "##%")
        End If

        TotalCardsDealt_label.Text = Format(dTotalKenoDealt, "###,###,###,##0")
        TotalCreditsBet_Label.Text = Format(dTotalKenoLost, "###,###,###,##0")
        TotalCreditsWon_Label.Text = Format(dTotalKenoWon, "###,###,###,##0")
    End Sub

#Region "Board, Cards and Buttons"
    ''' <summary>
    ''' The 80 spots take clicks only while a card is being marked.
    ''' </summary>
    Private Sub DisableBoard()
        ' Runs for every spot, so marking stays off until MarkCards_Button_Click enables all 80
        ' again.
        For lpx = 0 To 79
            MainPicBox(lpx).Enabled = False
        Next
    End Sub

    ''' <summary>
    ''' Ends marking mode: clears both marking flags, hides the five marking options and blanks all
    ''' four card lights.
    ''' </summary>
    Private Sub DisableCards()
        bMarkingCards = False
        bMarkingNumbers = False
        For lpx = 0 To 4
            MarkEmOptionsImage(lpx).Visible = False
        Next
        For lpx = 0 To 3
            CardLight(lpx).Image = Nothing
        Next
    End Sub

    ''' <summary>
    ''' Blanks the bet buttons' images as well as disabling them, so they look unlit.
    ''' </summary>
    Private Sub DisableBetClear()
        BetOne_Button.Enabled = False
        BetOne_Button.Image = Nothing
        BetMax_Button.Enabled = False
        BetMax_Button.Image = Nothing
        For lpx = 0 To 4
            MarkEmOptionsImage(lpx).Enabled = False
        Next
    End Sub

    ''' <summary>
    ''' Sets bLowerIsEnabled to False as a flag alongside the disabled buttons, and reuses
    ''' DisableBetClear for the bet buttons.
    ''' </summary>
    Private Sub DisableLowerButtons()
        bLowerIsEnabled = False
        DisableBetClear()
        MarkCards_Button.Enabled = False
        MarkCards_Button.Image = My.Resources.FC_markcardsdim
        Start_Button.Enabled = False
        Start_Button.Image = Nothing
        CashOut_Button.Enabled = False
        CashOut_Button.Image = Nothing
        AutoPlay_Button.Enabled = False
        AutoPlay_Button.Image = Nothing
    End Sub

    ''' <summary>
    ''' Betting needs a card with at least two spots and credit beyond the bet; Start and Auto Play
    ''' need a bet that the credits cover.
    ''' </summary>
    Private Sub EnableLowerButtons()
        ' Recomputes iTotalBet from the per-card bets, which RaiseBets then keeps up to date. Bet
        ' One needs spare credit strictly beyond the bet, while Start only needs the bet covered.
        ' For example, with 10 credits and a total bet of 10, Bet One and Bet Max go dark but
        ' Start and Auto Play stay lit.
        Dim bCanBet As Boolean
        bLowerIsEnabled = True
        iTotalBet = 0
        For lpx = 0 To 3
            iTotalBet += iAmountBetPerBoard(lpx)
            If iTotalSpotsPerCard(lpx) > 1 Then bCanBet = True
        Next
        AmountBet_Label.Text = iTotalBet
        MarkCards_Button.Enabled = True
        MarkCards_Button.Image = My.Resources.FC_markcardslit
        CashOut_Button.Enabled = True
        CashOut_Button.Image = My.Resources.FC_cashoutlit_copy
        BetOne_Button.Enabled = bCanBet And dCredits > iTotalBet
        BetOne_Button.Image = IIf(BetOne_Button.Enabled, My.Resources.FC_betonelit, Nothing)
        BetMax_Button.Enabled = BetOne_Button.Enabled
        BetMax_Button.Image = IIf(BetMax_Button.Enabled, My.Resources.FC_betmaxlit, Nothing)
        Start_Button.Enabled = iTotalBet > 0 And dCredits >= iTotalBet
        Start_Button.Image = IIf(Start_Button.Enabled, My.Resources.FC_startlit, Nothing)
        AutoPlay_Button.Enabled = Start_Button.Enabled
        AutoPlay_Button.Image = IIf(AutoPlay_Button.Enabled, My.Resources.FC_autoplaylit, Nothing)
        For lpx = 0 To 4
            MarkEmOptionsImage(lpx).Enabled = True
        Next
    End Sub

    ''' <summary>
    ''' Draws a small check at rBoxLocation on a card's mini-board.
    ''' </summary>
    Private Sub DrawSmallCheck(ByVal Check As Image)
        ' The Using block disposes the Graphics object after the single draw.
        ' DrawImageUnscaledAndClipped cuts the check image to the 11 by 7 rectangle.
        Using g As Graphics = Me.CreateGraphics
            g.DrawImageUnscaledAndClipped(Check, rBoxLocation)
        End Using
    End Sub

    ''' <summary>
    ''' Shows a spot's marks: on the main board the card's own check, or the shared check when
    ''' several cards hold it, and the small check on each card's mini-board.
    ''' </summary>
    Private Sub ShowSpot(ByVal Spot As Integer)
        ' Clears the main box first, so a spot that no card holds any more ends up empty. For each
        ' card, a marked spot gets its small check redrawn, and an unmarked one has its mini-board
        ' rectangle invalidated so the form repaints over any old check there.
        MainPicBox(Spot).Image = Nothing
        For picnum = 0 To 3
            rBoxLocation.X = XHolder(picnum, Spot)
            rBoxLocation.Y = YHolder(picnum, Spot)
            If bSpotsMarked(picnum, Spot) Then
                If iMarkedTotal(Spot) > 1 Then
                    MainPicBox(Spot).Image = MultiMarkedCheck
                Else
                    MainPicBox(Spot).Image = MarkedCardsChecks(picnum)
                End If
                DrawSmallCheck(SmallMarkedCheck)
            Else
                Invalidate(rBoxLocation)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Toggles a spot on a card. Marking stops at iMaxMarked spots, and a card left with fewer
    ''' than two spots loses its bet, unless the marking options are re-marking it.
    ''' </summary>
    Private Sub MarkSpot(ByVal Card As Integer, ByVal Spot As Integer)
        ' Unmarking and marking keep all four counters in step: the card flag, iAmountMarked, the
        ' card's spot count and the spot's card count. Other code relies on iMarkedTotal matching
        ' bSpotsMarked, for example ResetBoard and DealEm.
        If bSpotsMarked(Card, Spot) Then
            bSpotsMarked(Card, Spot) = False
            iAmountMarked(Card, Spot) = 0
            iTotalSpotsPerCard(Card) -= 1
            iMarkedTotal(Spot) -= 1
            ' For example, a card with 2 spots and a bet of 4 that loses one spot drops to 1 spot
            ' and its bet goes to 0. During bAutoMarking the bet is kept, because
            ' MarkEmOptionsImage_Click clears the card and then re-marks it, and checks the bet
            ' afterwards itself.
            If iTotalSpotsPerCard(Card) < 2 And Not bAutoMarking Then iAmountBetPerBoard(Card) = 0
        ElseIf iTotalSpotsPerCard(Card) < iMaxMarked Then
            bSpotsMarked(Card, Spot) = True
            iAmountMarked(Card, Spot) = 1
            iTotalSpotsPerCard(Card) += 1
            iMarkedTotal(Spot) += 1
        Else
            ' A card already holding iMaxMarked spots ignores new spots, and nothing is redrawn.
            Exit Sub
        End If
        ShowSpot(Spot)
    End Sub

    Private Sub MainPicBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPicBox0.Click, MainPicBox1.Click, MainPicBox2.Click, MainPicBox3.Click, MainPicBox4.Click, MainPicBox5.Click, MainPicBox6.Click, MainPicBox7.Click, MainPicBox8.Click, MainPicBox9.Click, _
            MainPicBox10.Click, MainPicBox11.Click, MainPicBox12.Click, MainPicBox13.Click, MainPicBox14.Click, MainPicBox15.Click, MainPicBox16.Click, MainPicBox17.Click, MainPicBox18.Click, MainPicBox19.Click, _
            MainPicBox20.Click, MainPicBox21.Click, MainPicBox22.Click, MainPicBox23.Click, MainPicBox24.Click, MainPicBox25.Click, MainPicBox26.Click, MainPicBox27.Click, MainPicBox28.Click, MainPicBox29.Click, _
            MainPicBox30.Click, MainPicBox31.Click, MainPicBox32.Click, MainPicBox33.Click, MainPicBox34.Click, MainPicBox35.Click, MainPicBox36.Click, MainPicBox37.Click, MainPicBox38.Click, MainPicBox39.Click, _
            MainPicBox40.Click, MainPicBox41.Click, MainPicBox42.Click, MainPicBox43.Click, MainPicBox44.Click, MainPicBox45.Click, MainPicBox46.Click, MainPicBox47.Click, MainPicBox48.Click, MainPicBox49.Click, _
            MainPicBox50.Click, MainPicBox51.Click, MainPicBox52.Click, MainPicBox53.Click, MainPicBox54.Click, MainPicBox55.Click, MainPicBox56.Click, MainPicBox57.Click, MainPicBox58.Click, MainPicBox59.Click, _
            MainPicBox60.Click, MainPicBox61.Click, MainPicBox62.Click, MainPicBox63.Click, MainPicBox64.Click, MainPicBox65.Click, MainPicBox66.Click, MainPicBox67.Click, MainPicBox68.Click, MainPicBox69.Click, _
            MainPicBox70.Click, MainPicBox71.Click, MainPicBox72.Click, MainPicBox73.Click, MainPicBox74.Click, MainPicBox75.Click, MainPicBox76.Click, MainPicBox77.Click, MainPicBox78.Click, MainPicBox79.Click
        ' The clicked box's array index is the spot number, and it is toggled on the card
        ' currently being marked.
        MarkSpot(iActiveCard, Array.IndexOf(MainPicBox, sender))
        ' The displays and buttons are refreshed after every click, so a card reaching two spots
        ' becomes bettable at once.
        ResetDisplays()
        EnableLowerButtons()
    End Sub

    ''' <summary>
    ''' Each click lights the next card in turn (red, blue, yellow, green), uncovers it and turns
    ''' the board and the five marking options on.
    ''' </summary>
    Private Sub MarkCards_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarkCards_Button.Click
        ' The first click after marking mode was off keeps the current card; each later click
        ' moves on through 0, 1, 2, 3 and back to 0.
        If bMarkingCards Then iActiveCard = (iActiveCard + 1) Mod 4
        ' Clears the previous round's hit marks only once per round, on the first Mark Cards click
        ' after a game.
        If bReset Then
            bReset = False
            ResetBoard()
        End If
        bMarkingCards = True
        bMarkingNumbers = True
        For lpx = 0 To 3
            CardLight(lpx).Image = Nothing
        Next
        ' Only the active card is uncovered here. Other covers are left as they are, so covered
        ' cards stay hidden until they are marked or CoverSwitch runs.
        CoverPanel(iActiveCard).Visible = False
        CardLight(iActiveCard).Visible = True
        CardLight(iActiveCard).Image = CardLightImage(iActiveCard)
        AutoPlayFrame.Visible = False
        JackPotPic.Visible = False
        JackPotTimer.Enabled = False
        For lpx = 0 To 4
            MarkEmOptionsImage(lpx).Visible = True
        Next
        MarkingDisplayCaption.Text = "Marking Card " & (iActiveCard + 1)
        For lpx = 0 To 79
            MainPicBox(lpx).Enabled = True
        Next
    End Sub

    Private Sub MarkCards_Button_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MarkCards_Button.MouseDown
        MarkCards_Button.Image = My.Resources.FC_markcardsdown
    End Sub

    Private Sub MarkCards_Button_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MarkCards_Button.MouseUp
        MarkCards_Button.Image = My.Resources.FC_markcardslit
    End Sub

    ''' <summary>
    ''' 0 Clear This Card, 1 Clear All Cards, 2 Mark All Same, 3 Random All, 4 Random This Board.
    ''' A card marked at random gets as many fresh spots as it held.
    ''' </summary>
    Private Sub MarkEmOptionsImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarkEmOptionsImage0.Click, MarkEmOptionsImage1.Click, MarkEmOptionsImage2.Click, MarkEmOptionsImage3.Click, MarkEmOptionsImage4.Click
        ' The option number comes from the array index. Options 0 and 4 touch only the active
        ' card, and option 2 touches every card but the active one, copying its spots onto them.
        ' Options 1, 3 and 4 clear each affected card, and 3 and 4 then re-mark it with as many
        ' spots from GenerateNumbersA as it held. For example, Mark All Same with card 0 holding 6
        ' spots leaves cards 1 to 3 with the same 6 spots.
        Dim iOption As Integer = Array.IndexOf(MarkEmOptionsImage, sender)
        Dim iCount As Integer
        ' Stops MarkSpot from zeroing bets while a card is emptied and refilled.
        bAutoMarking = True
        For card = 0 To 3
            If (iOption = 0 Or iOption = 4) And card <> iActiveCard Then Continue For
            If iOption = 2 And card = iActiveCard Then Continue For
            ' The spot count is saved before clearing, because the clearing loop brings
            ' iTotalSpotsPerCard(card) down to 0.
            iCount = iTotalSpotsPerCard(card)
            For lpx = 0 To 79
                ' Unmarking goes through MarkSpot so that iMarkedTotal and the board images stay
                ' in step with the card flags.
                If bSpotsMarked(card, lpx) Then MarkSpot(card, lpx)
            Next
            If iOption = 2 Then
                For lpx = 0 To 79
                    If bSpotsMarked(iActiveCard, lpx) Then MarkSpot(card, lpx)
                Next
            ElseIf iOption > 2 Then
                ' GenerateNumbersA is called once for each card being randomised. A card that held
                ' no spots has an iCount of 0 and gets none.
                GenerateNumbersA()
                For lpx = 0 To iCount - 1
                    MarkSpot(card, iDrawNumbersA(lpx))
                Next
            End If
            ' Once the flag-free marking is done, any card left with under two spots loses its
            ' bet, as MarkSpot would have done for a single click.
            If iTotalSpotsPerCard(card) < 2 Then iAmountBetPerBoard(card) = 0
        Next
        bAutoMarking = False
        ResetDisplays()
        EnableLowerButtons()
    End Sub

    ''' <summary>
    ''' Adds one credit to each card that has at least two spots, up to iMaxBet, while the credits
    ''' cover the whole bet. Returns False when no card could be raised.
    ''' </summary>
    Private Function RaiseBets() As Boolean
        ' Relies on iTotalBet having been set by EnableLowerButtons. The credit check is made
        ' again for each card, so the last credits can go to the earlier cards only. For example,
        ' with 10 credits, a total bet of 9 and two eligible cards, card order decides which one
        ' gets the tenth credit.
        Dim bRaised As Boolean
        For lpx = 0 To 3
            If iTotalSpotsPerCard(lpx) > 1 And iAmountBetPerBoard(lpx) < iMaxBet And iTotalBet < dCredits Then
                iAmountBetPerBoard(lpx) += 1
                iTotalBet += 1
                bRaised = True
            End If
        Next
        ResetDisplays()
        AmountBet_Label.Text = iTotalBet
        Return bRaised
    End Function

    ''' <summary>
    ''' A False result means no card could be raised. The message names the two-spot rule, though
    ''' the limits reached may also be iMaxBet or the credits.
    ''' </summary>
    Private Sub BetOne_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetOne_Button.Click
        If Not RaiseBets() Then CenterStatus_Label.Text = "Mark at least two spots on a card to bet"
        EnableLowerButtons()
    End Sub

    Private Sub BetOne_Button_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BetOne_Button.MouseDown
        BetOne_Button.Image = My.Resources.FC_betonedown
    End Sub

    Private Sub BetOne_Button_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BetOne_Button.MouseUp
        If BetOne_Button.Enabled Then BetOne_Button.Image = My.Resources.FC_betonelit
    End Sub

    ''' <summary>
    ''' Counts the bets up to the maximum, then plays, as ClassicKenoFrm's Bet Max does.
    ''' </summary>
    Private Sub BetMax_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetMax_Button.Click
        ' The buttons stay disabled while the bets count up one step per delay, so no click can
        ' change the cards mid-count. The loop ends once RaiseBets returns False, with every
        ' eligible card at iMaxBet or the credits spent. For example, two fresh cards reach 19
        ' after 19 passes, and the 20th pass raises nothing. The round then starts only if the
        ' credits cover the bet.
        DisableLowerButtons()
        Do While RaiseBets()
            delay(8)
        Loop
        EnableLowerButtons()
        If Start_Button.Enabled Then Start_Button_Click(Start_Button, e)
    End Sub

    Private Sub BetMax_Button_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BetMax_Button.MouseDown
        BetMax_Button.Image = My.Resources.FC_betmaxdown
    End Sub

    Private Sub BetMax_Button_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BetMax_Button.MouseUp
        If BetMax_Button.Enabled Then BetMax_Button.Image = My.Resources.FC_betmaxlit
    End Sub
#End Region

#Region "DealEm"
    ''' <summary>
    ''' Draws the 20 numbers from iDrawNumbers, marks the hits on each card and pays each card its
    ''' bet times dPay(spots - 1, hits - 1). In fast auto play the balls come without delay or
    ''' sound and the win is not counted up.
    ''' </summary>
    Private Sub DealEm()
        ' bQuiet holds only during fast auto play. bPayNow is reset here so that a Space press
        ' left over from the last round does not skip this round's count-up.
        Dim iNumber As Integer
        Dim dWon As Double
        Dim bQuiet As Boolean = bAutoPlayMode And bFastMode
        bPayNow = False
        ' iDrawAmount is 19, so the first 20 numbers of iDrawNumbers are drawn.
        For y = 0 To iDrawAmount
            iNumber = iDrawNumbers(y)
            ' iMarkedTotal lets an unmarked ball skip the four-card loop and just show the
            ' drawn-number image.
            If iMarkedTotal(iNumber) > 0 Then
                For card = 0 To 3
                    If bSpotsMarked(card, iNumber) Then
                        iTotalSpotsHit(card) += 1
                        ' A ball on a shared spot gets the shared hit image; otherwise it gets the
                        ' hit image of the one card holding it.
                        MainPicBox(iNumber).Image = IIf(iMarkedTotal(iNumber) > 1, MultiMarkedHit, HitChecks(card))
                        rBoxLocation.X = XHolder(card, iNumber)
                        rBoxLocation.Y = YHolder(card, iNumber)
                        DrawSmallCheck(SmallHitCheck)
                        SpotsHitCards_Label(card).Text = iTotalSpotsHit(card)
                    End If
                Next
                ' One hit sound plays per ball, however many cards caught it.
                If bSoundEnabled And Not bQuiet Then PlaySound("hit_sound.dat")
            Else
                MainPicBox(iNumber).Image = DrawnNumberImageList.Images(iNumber)
                If bSoundEnabled And Not bQuiet Then PlaySound("draw_sound.dat")
            End If
            If Not bQuiet Then delay(lGameSpeed)
        Next

        For card = 0 To 3
            ' Only cards with a bet and at least one hit are priced, so the hit index is never -1.
            ' For example, a six-spot card with 5 hits and a bet of 2 gets 2 * dPay(5, 4) = 2 * 95
            ' = 190.
            If iAmountBetPerBoard(card) > 0 And iTotalSpotsHit(card) > 0 Then
                dAmountWonPerBoard(card) = iAmountBetPerBoard(card) * dPay(iTotalSpotsPerCard(card) - 1, iTotalSpotsHit(card) - 1)
                If dAmountWonPerBoard(card) > 0 Then
                    AmountWonCards_Label(card).Text = dAmountWonPerBoard(card)
                    SpotsHitCards_Label(card).ForeColor = Color.Red
                    ' Catching every spot of five or more is a top prize.
                    If iTotalSpotsHit(card) = iTotalSpotsPerCard(card) And iTotalSpotsPerCard(card) > 4 Then
                        JackPotPic.Visible = True
                        JackPotTimer.Enabled = True
                    End If
                End If
                dWon += dAmountWonPerBoard(card)
            End If
        Next

        ' The win counts up into the credits; Space (bPayNow) skips the count.
        If dWon > 0 And Not bQuiet Then
            ' Counts the win up one credit per step with a short delay, updating the win and
            ' credit labels as it goes. Pressing Space sets bPayNow and ends the count early. The
            ' credits themselves are added after the loop either way, so skipping changes only the
            ' display.
            For iLoop = 0 To dWon
                If bSoundEnabled Then PlaySound("coins.dat")
                TotalWon_Label.Text = iLoop
                Credits_Label.Text = Format((dCredits + iLoop) / 4, "$###,###,###,###,###,##0.00")
                delay(10)
                If bPayNow Then Exit For
            Next
        End If
        dCredits += dWon
        dTotalWon += dWon
        dTotalKenoWon += dWon
        TotalWon_Label.Text = dWon
        Credits_Label.Text = Format(dCredits / 4, "$###,###,###,###,###,##0.00")
    End Sub

    Private Sub JackPotTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles JackPotTimer.Tick
        ' Static keeps the frame number between ticks, so the eight jackpot images loop 0 to 7.
        Static iFrame As Integer
        iFrame = (iFrame + 1) Mod 8
        JackPotPic.Image = JackPotImage(iFrame)
    End Sub
#End Region

#Region "Auto Play"
    ''' <summary>
    ''' Opens the auto-play dialog for the current bet and plays the chosen number of rounds.
    ''' </summary>
    Private Sub AutoPlay_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoPlay_Button.Click
        ' bAutoPlayMode is cleared before the dialog and read again afterwards, so closing the
        ' dialog without setting it cancels, as bAutoCancel does. The play count is read from
        ' dNumberOfPlays after the dialog is disposed.
        AutoPlayTotalBet = iTotalBet
        bAutoPlayMode = False
        FC_AutoPlayFrm.ShowDialog()
        FC_AutoPlayFrm.Dispose()
        If bAutoCancel Or Not bAutoPlayMode Then
            bAutoPlayMode = False
            EnableLowerButtons()
            Exit Sub
        End If

        DisableLowerButtons()
        AutoPlayFrame.Visible = True
        AutoPlayProgress.Minimum = 0
        AutoPlayProgress.Maximum = CInt(dNumberOfPlays)
        ' Each round goes through Start_Button_Click with bAutoPlayMode set, and the run stops
        ' early once the credits can no longer cover the bet. For example, with 30 credits and a
        ' bet of 8, rounds continue only while the credits stay at 8 or more.
        For iPlay = 1 To CInt(dNumberOfPlays)
            If dCredits < iTotalBet Then Exit For
            Start_Button_Click(Start_Button, e)
            AutoPlayProgress.Value = iPlay
            AutoStatsLabel.Text = "Game " & iPlay & " of " & CInt(dNumberOfPlays)
            ' Processes pending messages between rounds, so the progress bar repaints and key
            ' presses are handled.
            Application.DoEvents()
        Next
        ' Clearing the mode before EnableLowerButtons brings the normal display back for manual
        ' play.
        bAutoPlayMode = False
        EnableLowerButtons()
        MarkingDisplayCaption.Text = "Game Over"
    End Sub

    Private Sub AutoPlay_Button_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AutoPlay_Button.MouseDown
        AutoPlay_Button.Image = My.Resources.FC_autoplaydown
    End Sub
#End Region

#Region "Speed, Header, Keys and Cash Out"
    Private Sub SpeedControl_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeedControl.Scroll
        ' Inverts the slider into DealEm's delay per ball; for example, a slider at 500 gives a
        ' delay of 50.
        lGameSpeed = 550 - SpeedControl.Value
    End Sub

    ''' <summary>
    ''' Cycles the series header images until cancelled, setting the picture through Invoke.
    ''' </summary>
    Private Sub FCHeaderThread_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles FCHeaderThread.DoWork
        ' Runs on a background worker, so the picture is set on the UI thread through Invoke. Any
        ' exception, such as from Invoke once the form's handle is gone, ends the loop.
        ' Cancellation is checked once per 1.5-second pass, so Start and form disposal may see one
        ' more frame before it stops.
        Dim iImage As Integer
        Do Until FCHeaderThread.CancellationPending
            Try
                ' Invoke waits for the lambda to finish, so it reads iImage before the next line
                ' moves the index on.
                Invoke(New MethodInvoker(Sub() FCSeriesHeader.Image = FCSeriesImages(iImage)))
            Catch ex As Exception
                Exit Do
            End Try
            iImage = (iImage + 1) Mod 18
            System.Threading.Thread.Sleep(1500)
        Loop
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub FourCard_Frm_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Space sets bPayNow, which DealEm's count-up loop checks after each step.
        If e.KeyCode = Keys.Space Then bPayNow = True
    End Sub

    Private Sub CashOut_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CashOut_Button.Click
        ' Disposing the form raises Disposed, where the saving and the return to the launcher
        ' happen.
        Dispose()
    End Sub

    ''' <summary>
    ''' Cash Out and closing the window both end here: the cards and statistics are saved and the
    ''' launcher comes back with the credits.
    ''' </summary>
    Private Sub FourCard_Frm_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Cancels the header worker before saving, then shows LoaderFrm.
        FCHeaderThread.CancelAsync()
        SaveKenoSettings()
        LoaderFrm.Show()
    End Sub
#End Region
End Class
