' Runs a five-card draw video poker table for three variants chosen by GameNumber: two share a
' nine-row paytable and a wild card valued 40, and the third uses a ten-row deuces-wild table. Bet
' Up and Bet Down change PlayersBet and reprice the paytable. The first Deal press stakes the bet,
' feeds the progressive and deals five cards, and the next press replaces unheld cards from deck
' positions five to nine. TurnOver tells those two presses apart, and the hand lives in the shared
' PlayCards and PlaySuites arrays, which the evaluators sort and then restore. A settled winning
' hand is credited through PayMe and FinishPay.
Option Strict Off
Option Explicit On


Partial Public Class Classic_FrmPoker
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each button handler passes ButtonControl the index of its control in LowerControl: exit 0,
    ''' stand 2, deal/draw 3, bet up 4 and bet down 5.
    ''' </summary>
    Private Sub ExitGameButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitGameButton.Click
        ButtonControl(0)
    End Sub

    Private Sub BetDownButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetDownButton.Click
        ButtonControl(5)
    End Sub

    Private Sub StandButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StandButton.Click
        ButtonControl(2)
    End Sub

    Private Sub DealButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DealButton.Click
        ButtonControl(3)
    End Sub

    Private Sub BetUpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetUpButton.Click
        ButtonControl(4)
    End Sub

    ''' <summary>
    ''' SetUpControls fills this from the designer controls so the five card faces can be indexed by
    ''' slot 0 to 4, the same slots used by PlayCards, HoldPic and DrawHold.
    ''' </summary>
    Private ClassicPix(4) As PictureBox
    ''' <summary>
    ''' Slot order is the ButtonControl index: 0 exit, 1 lowerone, 2 stand, 3 deal/draw, 4 bet up, 5
    ''' bet down.
    ''' </summary>
    Private LowerControl(5) As PictureBox
    ''' <summary>
    ''' Nine paytable labels for the two wild-card variants, one per PayID 0 to 8. PayRowDeuces
    ''' holds ten for the deuces table, PayID 0 to 9.
    ''' </summary>
    Private PayRowSevens(8) As Label
    Private PayRowDeuces(9) As Label

    Private HoldPic(4) As PictureBox
    ''' <summary>
    ''' Copies of the first 62 CardList images. A deck number normally indexes its own image, while
    ''' the wild card and deuces-table ranks 7 and 2 use fixed images from 52 to 60, picked in
    ''' RotateCards and DrawnCards.
    ''' </summary>
    Private CardImages(61) As Object
    ''' <summary>
    ''' Balance in the game's internal units. For LSPoker and DWPoker it is taken from dCredits as
    ''' is and shown times 0.25. For LPoker it is dCredits divided by 4, shown times 1, and
    ''' multiplied back by 4 on exit.
    ''' </summary>
    Private dPokerCredits As Double

    Private LVolume As Long
    Private iTempMidiNumber As Integer

    Private DoublePlayCards(3) As Integer
    ''' <summary>
    ''' Running totals for this form's game. They are loaded from settings on open for LPoker and
    ''' DWPoker and saved on dispose. LPoker adds four times its bet and win, so all totals stay in
    ''' the same units.
    ''' </summary>
    Private TotalPokerWon As Double
    Private TotalPokerLost As Double
    Private TotalPokerDealt As Long

    ''' <summary>
    ''' Multiplier per PayID, sized on load to 9 or 10 entries. A payout in internal units is
    ''' PayScale(PayID) * PlayersBet.
    ''' </summary>
    Private PayScale() As Integer

    Private Classic As Boolean

    Private GameStarted As Boolean
    Private WildCardGame As Boolean

    Private CardBackNumber As Integer
    Private Won As Boolean
    ''' <summary>
    ''' CheckForRoyal sets this to 10 for a ten-to-ace straight flush. CheckForHands reads it once
    ''' and overwrites it, and PayMe and FinishPay reset it to 0 after each settled hand.
    ''' </summary>
    Private RoyalHigh As Integer
    ''' <summary>
    ''' WildCard and WildCount describe the value-40 cards in the current hand. CheckForFlush,
    ''' CheckForPairs and CheckForRoyal each recount them, so the most recent caller's count stands.
    ''' </summary>
    Private WildCard As Boolean
    Private WildCount As Integer
    ''' <summary>
    ''' Payout for the settled hand in internal units. FinishPay adds it to the balance and then
    ''' clears it.
    ''' </summary>
    Private AmountWon As Double
    Private DoubleBet As Double
    Private DoubleAmount As Double
    Private dLastAmountWon As Double
    Private bResetBack As Boolean

    ''' <summary>
    ''' Set when a settled sevens hand holds three or more cards of value 7 or 40. It triggers the
    ''' bonus dialog and makes PayMe add dLuckyBonusWon.
    ''' </summary>
    Private bLuckyBonus As Boolean
    Private NewGame As Boolean
    Private PlayerDoubled As Boolean
    ''' <summary>
    ''' Coins staked per hand, 0 until the first Bet Up. ButtonControl caps it at 20 for LSPoker and
    ''' DWPoker and at 5 for LPoker.
    ''' </summary>
    Private PlayersBet As Integer
    ''' <summary>
    ''' Paytable row of the hand found, read by DisplayHandValue and PayMe. The sevens evaluators
    ''' run in sequence and each match overwrites it, so the last assignment wins.
    ''' </summary>
    Private PayID As Integer
    ''' <summary>
    ''' Deck holds a shuffled permutation of 0 to DeckOption, and CardValues and CardSuites hold the
    ''' rank and suit for each deck position. Positions 0 to 4 are the deal and 5 to 9 the
    ''' replacements.
    ''' </summary>
    Private Deck() As Integer
    Private CardValues() As Integer
    Private CardSuites() As Integer
    ''' <summary>
    ''' The five visible cards by screen slot, copied from CardValues and CardSuites as each card is
    ''' shown. Ranks run from 2 to 14, or 40 for the wild card; suits run from 0 to 3, or 4 for the
    ''' wild card.
    ''' </summary>
    Private PlayCards(4) As Integer
    Private PlaySuites(4) As Integer
    ''' <summary>
    ''' Scratch copies used by the sevens evaluators to put PlayCards and PlaySuites back in screen
    ''' order after sorting them in place.
    ''' </summary>
    Private TempPlayCards(4) As Integer
    Private TempPlaySuites(4) As Integer
    Private Nextcard As Integer
    ''' <summary>
    ''' Highest deck number for the current game. A value of 52 gives 53 cards including the wild
    ''' one, and 51 gives a plain 52-card deck.
    ''' </summary>
    Private DeckOption As Integer
    ''' <summary>
    ''' True for a slot the player is holding. RemoteDeal replaces only the slots left False.
    ''' </summary>
    Private DrawHold(4) As Boolean
    ''' <summary>
    ''' True between hands, when the next Deal press starts a new hand. False after the first deal,
    ''' while holds are chosen. It decides payment, button states, paytable colors and whether card
    ''' clicks do anything.
    ''' </summary>
    Private TurnOver As Boolean
    Private IsFlush As Boolean
    ''' <summary>
    ''' Set by PayMe when the top row is hit with a large enough bet. FinishPay resets the
    ''' progressive while it is set, then clears it.
    ''' </summary>
    Private bPokerJackpot As Boolean
    Private iSpeedSetting As Integer
    Private blnWon As Boolean
    Private intResCard As Integer
    Private intDeal As Integer
    Private intdeck As Integer
    ''' <summary>
    ''' Loop counter shared by NewCheckStraight, Numof_Cards and the deuces evaluators. Each sets it
    ''' before use, so no caller can rely on its value across calls.
    ''' </summary>
    Private inthand As Integer
    Private blnWin As Boolean
    Private intValue(4) As Integer
    Private intValue1 As Integer
    Private intSuit As Integer
    Private intSuit1(4) As Integer
    ''' <summary>
    ''' Hand flags for the deuces evaluator chain. They are cleared at each new deuces hand and by
    ''' Flash after a match.
    ''' </summary>
    Private blnKind3 As Boolean
    Private blnDueces4 As Boolean
    Private blnFlush As Boolean
    Private blnStraight As Boolean
    Private blnKind5 As Boolean
    Private blnKind4 As Boolean
    Private blnRoyalFlush As Boolean
    Private blnRoyalDuece As Boolean
    Private blnFullHouse As Boolean
    Private blnStraightFlush As Boolean
    Private intFirst As Integer
    Private intSecond As Integer
    Private intFlashing As Integer
    Private intClick As Integer
    Private intSpeed As Integer
    ''' <summary>
    ''' Per-rank counts of the current hand, built by Numof_Cards. Numof_Cards only adds to them, so
    ''' CheckForHandsDW zeroes them after each evaluation to keep the next one correct.
    ''' </summary>
    Private ace As Integer
    Private two As Integer
    Private three As Integer
    Private four As Integer
    Private five As Integer
    Private six As Integer
    Private seven As Integer
    Private eight As Integer
    Private nine As Integer
    Private ten As Integer
    Private jack As Integer
    Private queen As Integer
    Private king As Integer

    Private Sub Initialize()
        Call SetUpControls()
    End Sub
    ''' <summary>
    ''' Rank values produced by CardValue: 2 to 10 as themselves, then jack 11, queen 12, king 13
    ''' and ace 14.
    ''' </summary>
    Const cstCard2 = 2
    Const cstCard3 = 3
    Const cstCard4 = 4
    Const cstCard5 = 5
    Const cstCard6 = 6
    Const cstCard7 = 7
    Const cstCard8 = 8
    Const cstCard9 = 9
    Const cstCard10 = 10
    Const cstCardJ = 11
    Const cstCardQ = 12
    Const cstCardK = 13
    Const cstCardA = 14

    ''' <summary>
    ''' Loads the control arrays from the designer's named controls, places the card boxes and lower
    ''' buttons, and caches the card images. The rest of the form indexes these arrays, so this must
    ''' run before DisableButtons or any deal.
    ''' </summary>
    Private Sub SetUpControls()
        HoldPic(0) = HoldPic0
        HoldPic(1) = HoldPic1
        HoldPic(2) = HoldPic2
        HoldPic(3) = HoldPic3
        HoldPic(4) = HoldPic4


        PayRowDeuces(0) = PayRowDeuces0
        PayRowDeuces(1) = PayRowDeuces1
        PayRowDeuces(2) = PayRowDeuces2
        PayRowDeuces(3) = PayRowDeuces3
        PayRowDeuces(4) = PayRowDeuces4
        PayRowDeuces(5) = PayRowDeuces5
        PayRowDeuces(6) = PayRowDeuces6
        PayRowDeuces(7) = PayRowDeuces7
        PayRowDeuces(8) = PayRowDeuces8
        PayRowDeuces(9) = PayRowDeuces9


        PayRowSevens(0) = PayRowSevens0
        PayRowSevens(1) = PayRowSevens1
        PayRowSevens(2) = PayRowSevens2
        PayRowSevens(3) = PayRowSevens3
        PayRowSevens(4) = PayRowSevens4
        PayRowSevens(5) = PayRowSevens5
        PayRowSevens(6) = PayRowSevens6
        PayRowSevens(7) = PayRowSevens7
        PayRowSevens(8) = PayRowSevens8

        ClassicPix(0) = ClassicPix0
        ClassicPix(1) = ClassicPix1
        ClassicPix(2) = ClassicPix2
        ClassicPix(3) = ClassicPix3
        ClassicPix(4) = ClassicPix4

        LowerJackpotImage(0) = My.Resources.Jackpot_1
        LowerJackpotImage(1) = My.Resources.Jackpot_2
        LowerJackpotImage(2) = My.Resources.Jackpot_3
        LowerJackpotImage(3) = My.Resources.Jackpot_4
        LowerJackpotImage(4) = My.Resources.Jackpot_5
        LowerJackpotImage(5) = My.Resources.Jackpot_6
        LowerJackpotImage(6) = My.Resources.Jackpot_7
        LowerJackpotImage(7) = My.Resources.Jackpot_8


        ' Card boxes are 130 wide with a 16-pixel gap, so each left edge is 146 past the previous
        ' one: 45, 191, 337, 483, 629.
        ClassicPix(0).SetBounds(45, 297, 130, 182)
        ClassicPix(1).SetBounds(191, 297, 130, 182)
        ClassicPix(2).SetBounds(337, 297, 130, 182)
        ClassicPix(3).SetBounds(483, 297, 130, 182)
        ClassicPix(4).SetBounds(629, 297, 130, 182)

        Dim cardtag As Integer
        For cardtag = 0 To 4
            ClassicPix(cardtag).Cursor = System.Windows.Forms.Cursors.Hand
            ' Cards stay disabled until RemoteDeal finishes a first deal, so holds cannot be
            ' toggled between hands.
            ClassicPix(cardtag).Enabled = False
        Next


        LowerControl(0) = ExitGameButton
        LowerControl(1) = lowerone
        LowerControl(2) = StandButton
        LowerControl(3) = DealButton
        LowerControl(4) = BetUpButton
        LowerControl(5) = BetDownButton
        LowerControl(0).SetBounds(590, 163, 95, 66)
        LowerControl(2).SetBounds(26, 502, 95, 66)
        LowerControl(3).SetBounds(564, 502, 216, 66)
        LowerControl(4).SetBounds(684, 95, 95, 66)
        LowerControl(5).SetBounds(684, 163, 95, 66)

        SpeedButton.Cursor = System.Windows.Forms.Cursors.Hand
        Dim CardTag1 As Integer
        For CardTag1 = 0 To 5
            LowerControl(CardTag1).Cursor = System.Windows.Forms.Cursors.Hand
        Next
        ' CardList must hold at least 62 images, or this loop fails with an index out of range.
        For cardtag = 0 To 61
            CardImages(cardtag) = CardList.Images.Item(cardtag)
        Next

    End Sub

    ''' <summary>
    ''' Binds a DirectSound device to the form, loads the saved totals, and sets up the paytable,
    ''' credit units and progressive label for GameNumber. It then shuffles and relights the
    ''' buttons. SetUpControls must precede DisableButtons, which indexes LowerControl.
    ''' </summary>
    Private Sub Classic_FrmPoker_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim intValue As Integer
        GlobalRoutines.mobjDevice = New Microsoft.DirectX.DirectSound.Device
        GlobalRoutines.mobjDevice.SetCooperativeLevel(Me, Microsoft.DirectX.DirectSound.CooperativeLevel.Normal)

        Icon = My.Resources.DrawPokerIcon

        ' The LSPoker case loads nothing here and saves nothing on dispose, so its totals start at
        ' zero each time the form opens.
        Select Case GameNumber
            Case LPoker
                TotalPokerWon = My.Settings.LTotalPokerWon
                TotalPokerLost = My.Settings.LTotalPokerLost
                TotalPokerDealt = My.Settings.LTotalPokerDealt
            Case DWPoker
                TotalPokerWon = My.Settings.DWTotalPokerWon
                TotalPokerLost = My.Settings.DWTotalPokerLost
                TotalPokerDealt = My.Settings.DWTotalPokerDealt
            Case LSPoker
        End Select
        SpeedButton.Image = My.Resources.cardspeed2_copy
        ' Speed 2 is the middle entry in the cycle used by SpeedButton_Click.
        iSpeedSetting = 2
        lCardSpeed = 150

        Call SetUpControls()
        Call DisableButtons()
        Select Case GameNumber
            Case LSPoker
                SevensBack.Visible = True
                ' With a multiplier of 0.25, each displayed value is internal units divided by
                ' four. Example: dCredits of 400 is shown as 100.00.
                iMultiplier = 0.25#
                dPokerCredits = dCredits
                bDoubleUpGame = False
                ReDim PayScale(8)
                PayScale(0) = 1
                PayScale(1) = 2
                PayScale(2) = 3
                PayScale(3) = 6
                PayScale(4) = 8
                PayScale(5) = 15
                PayScale(6) = 50
                PayScale(7) = 100
                PayScale(8) = 250
                For intValue = 0 To 8
                    PayRowSevens(intValue).BringToFront()
                    PayRowSevens(intValue).Visible = True
                    PayRowSevens(intValue).ForeColor = Color.Yellow
                    ' Base payout for one coin. Example: row 3 shows 6 * 0.25 = 1.50.
                    PayRowSevens(intValue).Text = Format((PayScale(intValue) * iMultiplier), "###,##0.00")
                Next
                DisplayPic.Image = My.Resources.adjustbet_copy
            Case LPoker
                SevensBack.Visible = True
                iMultiplier = 1.0#
                ' LPoker counts whole units with a multiplier of 1, so dCredits is divided by 4
                ' here and multiplied back in ButtonControl(0). Example: dCredits of 400 gives
                ' 100, shown as 100.00.
                dPokerCredits = dCredits / 4
                bDoubleUpGame = False
                GameTitlePic.Image = My.Resources.TripleSevenHeader
                ReDim PayScale(8)
                PayScale(0) = 1
                PayScale(1) = 2
                PayScale(2) = 3
                PayScale(3) = 6
                PayScale(4) = 8
                PayScale(5) = 15
                PayScale(6) = 50
                PayScale(7) = 100
                PayScale(8) = 250
                For intValue = 0 To 8
                    PayRowSevens(intValue).Visible = True
                    PayRowSevens(intValue).BringToFront()
                    PayRowSevens(intValue).ForeColor = Color.Yellow
                    PayRowSevens(intValue).Text = Format((PayScale(intValue) * iMultiplier), "###,##0.00")
                Next
                DisplayPic.Image = My.Resources.adjustbet_copy
            Case DWPoker
                DeuceBack.Visible = True
                iMultiplier = 0.25#
                dPokerCredits = dCredits
                bDoubleUpGame = False
                GameTitlePic.Image = My.Resources.DeucesWildHeader
                ' Ten rows for the deuces table, indexed by PayID from 0 (three of a kind) to 9
                ' (natural royal flush), as assigned by Winning_Hands.
                ReDim PayScale(9)
                PayScale(0) = 1
                PayScale(1) = 2
                PayScale(2) = 3
                PayScale(3) = 4
                PayScale(4) = 5
                PayScale(5) = 12
                PayScale(6) = 14
                PayScale(7) = 25
                PayScale(8) = 200
                PayScale(9) = 250
                For intValue = 0 To 9
                    PayRowDeuces(intValue).Visible = True
                    PayRowDeuces(intValue).BringToFront()
                    PayRowDeuces(intValue).ForeColor = Color.Yellow
                    PayRowDeuces(intValue).Text = Format((PayScale(intValue) * iMultiplier), "###,##0.00")
                Next
                DisplayPic.Image = My.Resources.adjustbet_copy
        End Select

        CardBackNumber = 18
        Classic = True

        GameTitlePic.Visible = True


        Select Case GameNumber
            Case LSPoker
                ' The balance is shown as internal units times iMultiplier, the same formula used
                ' after every stake.
                PlayersCashLabel.Text = Format((dPokerCredits * iMultiplier), "###,###,##0.00")
                AmountBetLabel.Text = "0.00"
                GameStarted = True
                MessageLabel.Text = "Bet Max Coins"
                WildCardGame = True
                DeckOption = 52

                Dim iProgressive As Double
                ' The progressive counter is divided by 4 and then by 100 for display. Example:
                ' 40000 becomes 10000, then $100.00.
                iProgressive = dLsPokerProgressiveCount / 4
                iProgressive *= 0.01
                ProgressiveLabel.Text = Format(iProgressive, "$###,###,##0.00")
            Case LPoker
                PlayersCashLabel.Text = Format((dPokerCredits * iMultiplier), "###,###,##0.00")
                AmountBetLabel.Text = "0.00"
                GameStarted = True
                MessageLabel.Text = "Bet Max Coins"
                WildCardGame = True
                DeckOption = 52

                Dim iProgressive As Double
                iProgressive = dLPokerProgressiveCount / 4
                iProgressive *= 0.01
                ProgressiveLabel.Text = Format(iProgressive, "$###,###,##0.00")
            Case DWPoker
                PlayersCashLabel.Text = Format((dPokerCredits * iMultiplier), "###,###,##0.00")
                AmountBetLabel.Text = "0.00"
                GameStarted = True
                MessageLabel.Text = "Bet Max Coins"
                WildCardGame = True
                ' A value of 51 leaves out the wild card, so the deuces deck has 52 cards.
                DeckOption = 51

                Dim iProgressive As Double
                iProgressive = dDWPokerProgressiveCount / 4
                iProgressive *= 0.01
                ProgressiveLabel.Text = Format(iProgressive, "$###,###,##0.00")
        End Select

        ' The deck is shuffled once on load, and RemoteDeal reshuffles at every new hand.
        Call Shuffle()
        NewGame = True
        Call EnableButtons()
    End Sub

    ''' <summary>
    ''' Blanks and disables all six lower buttons. EnableButtons or the bet handlers relight the
    ''' ones allowed next.
    ''' </summary>
    Private Sub DisableButtons()
        Dim temptag As Integer
        For temptag = 0 To 5
            LowerControl(temptag).Image = Nothing
            LowerControl(temptag).Enabled = False
        Next
    End Sub

    ''' <summary>
    ''' Relights the buttons for the betting phase from the balance and current bet. When the
    ''' balance covers the bet, exit and bet up are lit, along with deal and bet down when the bet
    ''' allows. When the balance is positive but short, bet down and exit are offered. With nothing
    ''' left, only exit remains. Help is enabled in every case.
    ''' </summary>
    Private Sub EnableButtons()
        If dPokerCredits >= PlayersBet Then
            LowerControl(0).Image = My.Resources.pkexitlit

            LowerControl(1).Enabled = False
            LowerControl(2).Enabled = False

            ' Deal needs a bet of at least 1. Bet down needs a bet above 1, so the bet cannot drop
            ' to 0.
            If PlayersBet > 0 Then
                LowerControl(3).Enabled = True
                LowerControl(3).Image = My.Resources.pkdeallit
            End If

            LowerControl(0).Enabled = True

            LowerControl(4).Image = My.Resources.pkbetuplit
            LowerControl(4).Enabled = True
            If PlayersBet > 1 Then
                LowerControl(5).Image = My.Resources.pkbetdownlit
                LowerControl(5).Enabled = True
            End If

        ElseIf dPokerCredits > 0 And dPokerCredits < PlayersBet Then

            ' The balance is positive but below the bet, so only lowering the bet or exiting can
            ' make progress.
            LowerControl(0).Image = My.Resources.pkexitlit
            LowerControl(1).Enabled = False
            LowerControl(2).Enabled = False
            If PlayersBet > 0 And dPokerCredits >= PlayersBet Then
                LowerControl(3).Enabled = True
                LowerControl(3).Image = My.Resources.pkdeallit
            End If
            LowerControl(5).Image = My.Resources.pkbetdownlit
            LowerControl(0).Enabled = True

            LowerControl(5).Enabled = True

        ElseIf dPokerCredits < 0.25 Then
            ' This branch is reached only when the balance is below the bet and not positive,
            ' because the earlier branches take every other case.
            Dim CardTag As Integer
            For CardTag = 0 To 5
                LowerControl(CardTag).Enabled = False
                LowerControl(CardTag).Image = Nothing
            Next
            LowerControl(0).Image = My.Resources.pkexitlit
            LowerControl(0).Enabled = True
        End If

        HelpButtonNew.Enabled = True
        HelpButtonNew.Image = My.Resources.pkhelplit
    End Sub

    ''' <summary>
    ''' Builds a new random deck: each number from 0 to DeckOption is drawn once without
    ''' replacement, then each deck number becomes a rank and suit. It also marks the hand as over
    ''' and clears bPayNow, so a space press during an earlier payout cannot cut the next count
    ''' short.
    ''' </summary>
    Private Sub Shuffle()

        TurnOver = True
        bPayNow = False
        Dim cardtag As Integer
        For cardtag = 0 To 4
            ClassicPix(cardtag).Visible = True
            TempPlayCards(cardtag) = 0
        Next
        'Set the deck array Create a master deck of shuffled cards
        ReDim Deck(DeckOption)
        ReDim CardValues(DeckOption)
        ReDim CardSuites(DeckOption)
        ' NumberArray starts as 0 to DeckOption in order. Its first i + 1 entries always hold the
        ' numbers not yet drawn.
        Dim NumberArray() As Integer
        Dim Temp As Integer
        Dim J As Integer
        Dim i As Integer
        Dim Count As Integer
        ReDim NumberArray(DeckOption)
        ' J is the highest index, so the deck holds DeckOption + 1 cards.
        J = DeckOption
        For Count = 0 To J
            NumberArray(Count) = Count
        Next Count
        Randomize()
        ' Temp picks one of the i + 1 numbers still available, which becomes the next deck
        ' position. Its slot then takes the last available number. Example with J = 2: Temp 1
        ' gives 1 and leaves [0,2]; Temp 0 gives 0 and leaves [2]; then 2. The deck is 1, 0, 2.
        For i = J To 0 Step -1
            Temp = CInt(Int((i + 1) * Rnd()))
            Deck(J - i) = NumberArray(Temp)
            NumberArray(Temp) = NumberArray(i)
        Next

        ' Each deck number maps to a card ID 102 higher. CardValue or CardValueDW turns IDs 102 to
        ' 153 into four suits of 13 ranks, and ID 154 into the wild card. Example: deck number 15
        ' is ID 117, which is rank 4 in suit 1.
        Select Case GameNumber
            Case LSPoker
                For Count = 0 To DeckOption
                    If Deck(Count) < 54 Then
                        Call CardValue((Deck(Count) + 102), Count)
                    End If
                Next
            Case LPoker
                For Count = 0 To DeckOption
                    If Deck(Count) < 54 Then
                        Call CardValue((Deck(Count) + 102), Count)
                    End If
                Next
            Case DWPoker
                For Count = 0 To DeckOption
                    If Deck(Count) < 54 Then
                        Call CardValueDW((Deck(Count) + 102), Count)
                    End If
                Next
        End Select

        Nextcard = 0
    End Sub

    ''' <summary>
    ''' Writes the rank and suit for deck position Arrayholder from a card ID. Each block of 13 IDs
    ''' is one suit, with rank equal to the ID minus the block start plus 2, so 102 is rank 2 and
    ''' 114 is rank 14 in suit 0. IDs 154 and 155 become rank 40 in suit 4 for the two sevens games;
    ''' suit 4 sorts after every real suit in the evaluators.
    ''' </summary>
    Private Function CardValue(ByVal ID As Integer, ByVal Arrayholder As Integer)
        On Error Resume Next
        Dim intValue As Integer
        Select Case ID
            Case 102 To 114
                intValue = ID - 100
                CardValues(Arrayholder) = intValue
                CardSuites(Arrayholder) = 0
            Case 115 To 127
                intValue = ID - 113
                CardValues(Arrayholder) = intValue
                CardSuites(Arrayholder) = 1
            Case 128 To 140
                intValue = ID - 126
                CardValues(Arrayholder) = intValue
                CardSuites(Arrayholder) = 2
            Case 141 To 153
                intValue = ID - 139
                CardValues(Arrayholder) = intValue
                CardSuites(Arrayholder) = 3
            Case 154 To 155
                If GameNumber = LSPoker Or GameNumber = LPoker Then
                    intValue = 40
                    CardValues(Arrayholder) = intValue
                    CardSuites(Arrayholder) = 4
                End If
        End Select
    End Function

    ''' <summary>
    ''' Uses the same rank and suit mapping as CardValue but has no wild case, so IDs 102 to 153 map
    ''' only to real cards.
    ''' </summary>
    Private Function CardValueDW(ByVal ID As Integer, ByVal Arrayholder As Integer)
        On Error Resume Next
        Dim intValue As Integer
        Select Case ID

            Case 102 To 114
                intValue = ID - 100
                CardValues(Arrayholder) = intValue
                CardSuites(Arrayholder) = 0
            Case 115 To 127
                intValue = ID - 113
                CardValues(Arrayholder) = intValue
                CardSuites(Arrayholder) = 1
            Case 128 To 140
                intValue = ID - 126
                CardValues(Arrayholder) = intValue
                CardSuites(Arrayholder) = 2
            Case 141 To 153
                intValue = ID - 139
                CardValues(Arrayholder) = intValue
                CardSuites(Arrayholder) = 3
        End Select
    End Function

    ''' <summary>
    ''' Central dispatcher for the lower buttons, keyed by LowerControl index. Exit converts the
    ''' balance back to dCredits and closes the form. Stand toggles every hold and draws. Deal/draw
    ''' stakes the bet on a new hand and hands off to RemoteDeal. Bet up and bet down move
    ''' PlayersBet within the game cap and reprice the paytable. Early exits jump to the
    ''' ErrorHandler label at the end.
    ''' </summary>
    Private Sub ButtonControl(ByVal Index As Integer)
        Dim Looper As Integer
        Dim cardtag As Integer
        Dim intValue As Integer
        Select Case Index
            Case 0
                Select Case GameNumber
                    Case LSPoker
                        ' Credits return to dCredits in the shared units, so LPoker multiplies by
                        ' 4 to undo the division done on load.
                        dCredits = dPokerCredits
                    Case LPoker
                        dCredits = dPokerCredits * 4
                    Case DWPoker
                        dCredits = dPokerCredits
                End Select

                ' Disposing raises Classic_FrmPoker_Disposed, which saves the totals and shows
                ' LoaderFrm.
                MyBase.Dispose()

            Case 1
                ' Slot 1 has no behavior of its own and acts as deal/draw.
                Call ButtonControl(3)
            Case 2 'Stand 
                ' All lower buttons go dark while the stand sequence runs, so nothing can be
                ' pressed partway through.
                For Looper = 0 To 5
                    LowerControl(Looper).Image = Nothing
                    LowerControl(Looper).Enabled = False
                Next Looper

                For Looper = 0 To 4
                    ' Each slot's hold flag is toggled through the same routine a card click uses,
                    ' with a short pause between slots so the changes appear one at a time.
                    ClassicPixClick(Looper)
                    Call GlobalRoutines.delay(80)
                Next

                ' Then draws with those holds, exactly as pressing draw would.
                Call ButtonControl(3)
            Case 3 'Deal/Draw/Double
                LowerJackpotPic.Visible = False
                PokerTimer.Enabled = False

                ' Before a new hand (TurnOver True), a balance below 1 or below the bet ends the
                ' handler. During the draw no coins are needed, so these checks are skipped.
                If dPokerCredits < 1 And TurnOver Then GoTo ErrorHandler
                If dPokerCredits < PlayersBet And TurnOver Then GoTo ErrorHandler

                LowerControl(Index).Enabled = False
                Call DisableButtons()


                ' Only a new hand (TurnOver True) is charged. The bet is subtracted, the totals
                ' and progressive grow, the paytable colors and card backs reset, and holds are
                ' cleared. The draw press charges nothing.
                Select Case GameNumber
                    Case DeuceMe 'deuces 
                        NewGame = False
                    Case LSPoker
                        If TurnOver Then
                            GameOverPic.Visible = False
                            If PlayersBet > dPokerCredits Then
                                Call EnableButtons()
                                Exit Sub
                            Else
                                dPokerCredits = dPokerCredits - PlayersBet
                                TotalPokerLost = TotalPokerLost + PlayersBet
                                TotalPokerDealt += 1
                                dTotalLost += PlayersBet
                                AdvanceProgressive(PlayersBet)
                                dTotalDealt += 1
                                PlayersCashLabel.Text = Format((dPokerCredits * iMultiplier), "###,###,##0.00")
                                LastAmountWonLabel.Text = Format((dLastAmountWon * iMultiplier), "###,###,##0.00")
                                AmountWonLabel.Text = "0.00"
                                For intValue = 0 To 8
                                    PayRowSevens(intValue).ForeColor = Color.Yellow
                                Next
                                DisplayPic.Image = My.Resources.TOUCHTOHOLD_copy
                                For cardtag = 0 To 4
                                    Call ResetBacks(cardtag)
                                Next
                                For cardtag = 0 To 4
                                    DrawHold(cardtag) = False
                                Next cardtag
                            End If
                        End If

                        NewGame = False
                    Case LPoker
                        If TurnOver Then
                            GameOverPic.Visible = False
                            If PlayersBet > dPokerCredits Then
                                Call EnableButtons()
                                Exit Sub
                            Else
                                dPokerCredits = dPokerCredits - (PlayersBet)
                                ' The LPoker balance is in whole units, while totals and the
                                ' progressive use units four times smaller, so the bet is
                                ' multiplied by 4 here. Example: a bet of 5 removes 5 from the
                                ' balance and adds 20 to the totals.
                                TotalPokerLost = TotalPokerLost + (PlayersBet * 4)
                                TotalPokerDealt += 1
                                dTotalLost += (PlayersBet * 4)
                                AdvanceProgressive(PlayersBet * 4)
                                dTotalDealt += 1
                                PlayersCashLabel.Text = Format((dPokerCredits * iMultiplier), "###,###,##0.00")
                                LastAmountWonLabel.Text = Format((dLastAmountWon * iMultiplier), "###,###,##0.00")
                                AmountWonLabel.Text = "0.00"
                                For intValue = 0 To 8
                                    PayRowSevens(intValue).ForeColor = Color.Yellow
                                Next
                                DisplayPic.Image = My.Resources.pkadjustbet_copy
                                For cardtag = 0 To 4
                                    Call ResetBacks(cardtag)
                                Next cardtag
                                For cardtag = 0 To 4
                                    DrawHold(cardtag) = False
                                Next cardtag
                            End If
                        End If
                        NewGame = False
                    Case DWPoker
                        If TurnOver Then
                            GameOverPic.Visible = False
                            LowerJackpotPic.Visible = False
                            PokerTimer.Enabled = False

                            ' The deuces table has no separate balance test at this point, because
                            ' the guards at the top of this case already stop a new hand when the
                            ' balance is below the bet.
                            dPokerCredits = dPokerCredits - PlayersBet
                            TotalPokerLost = TotalPokerLost + PlayersBet
                            TotalPokerDealt += 1
                            dTotalLost += PlayersBet
                            AdvanceProgressive(PlayersBet)
                            dTotalDealt += 1
                            ' The deuces hand flags are cleared so the evaluator chain starts
                            ' fresh for the new deal.
                            blnWin = False
                            blnKind3 = False
                            blnDueces4 = False
                            blnFlush = False
                            blnKind5 = False
                            blnStraight = False
                            blnKind4 = False
                            blnRoyalFlush = False
                            blnRoyalDuece = False
                            blnFullHouse = False
                            blnStraightFlush = False
                            PlayersCashLabel.Text = Format((dPokerCredits * iMultiplier), "###,###,##0.00")
                            LastAmountWonLabel.Text = Format((dLastAmountWon * iMultiplier), "###,###,##0.00")
                            AmountWonLabel.Text = "0.00"
                            For intValue = 0 To 9 ' take out highlight pay colors
                                PayRowDeuces(intValue).ForeColor = Color.Yellow
                            Next
                            DisplayPic.Image = My.Resources.pkadjustbet_copy

                            For cardtag = 0 To 4
                                Call ResetBacks(cardtag)
                            Next
                            For cardtag = 0 To 4
                                DrawHold(cardtag) = False
                            Next cardtag
                        End If
                        NewGame = False
                End Select


                ' Cards are disabled during the deal animation. RemoteDeal re-enables them only
                ' after a first deal.
                bResetBack = False
                For cardtag = 0 To 4
                    ClassicPix(cardtag).Enabled = False
                Next
                Call RemoteDeal()

                ' After the first deal every slot starts marked as a discard until it is clicked
                ' to hold.
                If TurnOver = False Then
                    For cardtag = 0 To 4
                        HoldPic(cardtag).Image = My.Resources.pkDISCARD
                    Next

                End If
            ' Bet up. With no bet yet, the first press sets the bet to 1 if the balance is above
            ' it. Later presses add 1 only while the balance exceeds the bet and the game cap (20,
            ' or 5 for LPoker) has not been reached, then reprice the paytable.
            Case 4
                LowerJackpotPic.Visible = False
                PokerTimer.Enabled = False
                If dPokerCredits < 1 Then
                    LowerControl(4).Enabled = False
                    LowerControl(4).Image = Nothing
                    Exit Sub
                End If
                GameOverPic.Image = My.Resources.GAMEOVER_copy
                GameOverPic.Visible = True
                MessageLabel.Text = "Press Deal When Finished."
                If PlayersBet > 0 Then
                    GameTitlePic.Visible = True
                    AmountWonLabel.Text = "0.00"
                    MessageLabel.Text = "Press Deal When Finished."
                    If dPokerCredits > PlayersBet Then
                        Select Case GameNumber
                            Case LSPoker
                                If PlayersBet < 20 Then PlayersBet += 1
                            Case LPoker
                                If PlayersBet < 5 Then PlayersBet += 1
                            Case DWPoker
                                If PlayersBet < 20 Then PlayersBet += 1
                        End Select
                    End If

                    Select Case GameNumber
                        Case LSPoker
                            For cardtag = 0 To 4
                                DrawHold(cardtag) = False
                                HoldPic(cardtag).Image = Nothing
                            Next cardtag
                            For intValue = 0 To 8
                                PayRowSevens(intValue).ForeColor = Color.Yellow
                                ' At 8 coins or more the top row pays the progressive, so it reads
                                ' JackPot instead of an amount. Example: at a bet of 4, row 8
                                ' shows 250 * 0.25 * 4 = 250.00.
                                If intValue = 8 And PlayersBet > 7 Then
                                    PayRowSevens(intValue).Text = "JackPot"
                                Else
                                    PayRowSevens(intValue).Text = Format((PayScale(intValue) * iMultiplier * PlayersBet), "###,##0.00")
                                End If
                            Next
                        Case LPoker

                            For cardtag = 0 To 4
                                DrawHold(cardtag) = False
                                HoldPic(cardtag).Image = Nothing
                            Next cardtag
                            For intValue = 0 To 8
                                PayRowSevens(intValue).ForeColor = Color.Yellow
                                ' LPoker reaches the jackpot row with any bet above 1.
                                If intValue = 8 And PlayersBet > 1 Then
                                    PayRowSevens(intValue).Text = "JackPot"
                                Else
                                    PayRowSevens(intValue).Text = Format((PayScale(intValue) * iMultiplier * PlayersBet), "###,##0.00")
                                End If
                            Next
                        Case DWPoker

                            For cardtag = 0 To 4
                                DrawHold(cardtag) = False
                                HoldPic(cardtag).Image = Nothing
                            Next cardtag
                            For intValue = 0 To 9
                                PayRowDeuces(intValue).ForeColor = Color.Yellow
                                ' The deuces top row is index 9, and it also needs more than 7
                                ' coins.
                                If intValue = 9 And PlayersBet > 7 Then
                                    PayRowDeuces(intValue).Text = "JackPot"
                                Else
                                    PayRowDeuces(intValue).Text = Format((PayScale(intValue) * iMultiplier * PlayersBet), "###,##0.00")
                                End If
                            Next
                    End Select

                Else
                    If dPokerCredits > PlayersBet Then PlayersBet += 1
                End If

                ' Clamps the bet to the game cap. At the cap, bet up is disabled and the handler
                ' returns before repainting.
                Select Case GameNumber
                    Case LSPoker
                        If PlayersBet > 20 Then PlayersBet = 20 : LowerControl(Index).Enabled = False : Exit Sub
                    Case LPoker
                        If PlayersBet > 5 Then PlayersBet = 5 : LowerControl(Index).Enabled = False : Exit Sub
                    Case DWPoker
                        If PlayersBet > 20 Then PlayersBet = 20 : LowerControl(Index).Enabled = False : Exit Sub
                End Select

                ' Once a bet is placed, exit and stand stay dark until the hand is settled and
                ' EnableButtons runs.
                LowerControl(0).Enabled = False
                LowerControl(2).Enabled = False
                LowerControl(0).Image = Nothing
                LowerControl(2).Image = Nothing
                If PlayersBet > 1 Then
                    LowerControl(5).Image = My.Resources.pkbetdownlit
                    LowerControl(5).Enabled = True
                End If

                ' Repaints the paytable for the final bet. This also covers the first press, which
                ' skipped the earlier repaint.
                Select Case GameNumber
                    Case LSPoker
                        For intValue = 0 To 8
                            PayRowSevens(intValue).ForeColor = Color.Yellow
                            If intValue = 8 And PlayersBet > 7 Then
                                PayRowSevens(intValue).Text = "JackPot"
                            Else
                                PayRowSevens(intValue).Text = Format((PayScale(intValue) * iMultiplier * PlayersBet), "###,##0.00")
                            End If
                        Next
                    Case LPoker
                        For intValue = 0 To 8
                            PayRowSevens(intValue).ForeColor = Color.Yellow
                            If intValue = 8 And PlayersBet > 1 Then
                                PayRowSevens(intValue).Text = "JackPot"
                            Else
                                PayRowSevens(intValue).Text = Format((PayScale(intValue) * iMultiplier * PlayersBet), "###,##0.00")
                            End If
                        Next
                    Case DWPoker
                        For intValue = 0 To 9
                            PayRowDeuces(intValue).ForeColor = Color.Yellow
                            If intValue = 9 And PlayersBet > 7 Then
                                PayRowDeuces(intValue).Text = "JackPot"
                            Else
                                PayRowDeuces(intValue).Text = Format((PayScale(intValue) * iMultiplier * PlayersBet), "###,##0.00")
                            End If
                        Next
                End Select

                ' Deal becomes available as soon as any bet is placed.
                LowerControl(3).Enabled = True
                LowerControl(Index).Enabled = True
                LowerControl(3).Image = My.Resources.pkdeallit
                ' The bet is shown in display units. Example: an LSPoker bet of 20 shows 5.00, and
                ' an LPoker bet of 5 shows 5.00.
                AmountBetLabel.Text = Format((PlayersBet * iMultiplier), "###,##0.00")

            ' Bet down does nothing at a bet of 1 or 0. Otherwise it lowers the bet by 1, reprices
            ' the rows and relights bet up below the cap.
            Case 5 '_Down
                LowerJackpotPic.Visible = False
                PokerTimer.Enabled = False
                If PlayersBet < 2 Then
                Else
                    GameOverPic.Image = My.Resources.PLAYMAXCOINS_copy
                    GameOverPic.Visible = True

                    PlayersBet -= 1
                    Select Case GameNumber
                        Case LSPoker
                            For intValue = 0 To 8
                                PayRowSevens(intValue).ForeColor = Color.Yellow
                                If intValue = 8 And PlayersBet > 7 Then
                                    PayRowSevens(intValue).Text = "JackPot"
                                Else
                                    PayRowSevens(intValue).Text = Format((PayScale(intValue) * iMultiplier * PlayersBet), "###,##0.00")
                                End If
                            Next
                            If PlayersBet < 5 Then
                                LowerControl(4).Image = My.Resources.pkbetuplit
                                LowerControl(4).Enabled = True
                            End If
                        Case LPoker
                            For intValue = 0 To 8
                                PayRowSevens(intValue).ForeColor = Color.Yellow
                                If intValue = 8 And PlayersBet > 1 Then
                                    PayRowSevens(intValue).Text = "JackPot"
                                Else
                                    PayRowSevens(intValue).Text = Format((PayScale(intValue) * iMultiplier * PlayersBet), "###,##0.00")
                                End If
                            Next
                            If PlayersBet < 5 Then
                                LowerControl(4).Image = My.Resources.pkbetuplit
                                LowerControl(4).Enabled = True
                            End If
                        Case DWPoker
                            For intValue = 0 To 9
                                PayRowDeuces(intValue).ForeColor = Color.Yellow
                                If intValue = 9 And PlayersBet > 7 Then
                                    PayRowDeuces(intValue).Text = "JackPot"
                                Else
                                    PayRowDeuces(intValue).Text = Format((PayScale(intValue) * iMultiplier * PlayersBet), "###,##0.00")
                                End If
                            Next
                            If PlayersBet < 20 Then
                                LowerControl(4).Image = My.Resources.pkbetuplit
                                LowerControl(4).Enabled = True
                            End If
                    End Select
                    AmountBetLabel.Text = Format((PlayersBet * iMultiplier), "###,##0.00")
                End If

        End Select
' Target of the early exits in deal/draw. Reaching it ends the handler with no further change.
ErrorHandler:
    End Sub

    ''' <summary>
    ''' Toggles the hold on one card slot and swaps its HOLD or DISCARD image. It does nothing while
    ''' TurnOver is True, so holds change only between the first deal and the draw. Every call also
    ''' darkens stand.
    ''' </summary>
    Private Sub ClassicPixClick(ByVal Index As Integer)
        LowerControl(2).Image = Nothing
        LowerControl(2).Enabled = False

        MessageLabel.Text = "Press Draw When Finished"
        If TurnOver = True Then Exit Sub
        If DrawHold(Index) = False Then
            DrawHold(Index) = True
            HoldPic(Index).Image = My.Resources.pkHOLD_copy
        Else
            DrawHold(Index) = False
            HoldPic(Index).Image = My.Resources.pkDISCARD
        End If

    End Sub

    ''' <summary>
    ''' Adds Count, scaled by iCountMultiple, to the current game's progressive counter while the
    ''' counter is below its maximum. It then refreshes the dollar label and calls
    ''' BackupProgressive. Called with 0 after a jackpot, it only refreshes the label and backup.
    ''' </summary>
    Private Function AdvanceProgressive(ByVal Count As Integer)
        On Error Resume Next

        Count *= iCountMultiple

        Dim iProgressiveClean As Double
        Select Case GameNumber
            Case LSPoker
                If dLsPokerProgressiveCount < dProgressiveMaxLsPoker Then
                    dLsPokerProgressiveCount += Count
                End If

                Dim iProgressivePenny As Integer = dLsPokerProgressiveCount Mod 4
                iProgressiveClean = dLsPokerProgressiveCount / 4

            Case LPoker
                If dLPokerProgressiveCount < dProgressiveMaxLPoker Then
                    dLPokerProgressiveCount += Count
                End If

                Dim iProgressivePenny As Integer = dLPokerProgressiveCount Mod 4
                iProgressiveClean = dLPokerProgressiveCount / 4

            Case DWPoker
                If dDWPokerProgressiveCount < dProgressiveMaxDWPoker Then
                    dDWPokerProgressiveCount += Count
                End If

                Dim iProgressivePenny As Integer = dDWPokerProgressiveCount Mod 4
                iProgressiveClean = dDWPokerProgressiveCount / 4

        End Select
        ' The display value is the counter divided by 4 and then by 100. Example: 12345 gives
        ' 3086.25, which displays as $30.86.
        iProgressiveClean *= 0.01
        ProgressiveLabel.Text = Format(iProgressiveClean, "$###,###,##0.00")

        Call BackupProgressive()

    End Function

    ''' <summary>
    ''' Shows the card back in one slot and waits lCardSpeed before returning. This produces the
    ''' face-down step at the start of a hand and before each replacement.
    ''' </summary>
    Private Sub ResetBacks(ByVal card As Integer)
        On Error Resume Next
        Dim SaveWidth As Integer
        Dim SaveLeft As Integer
        Dim saveTop As Object
        Dim SaveHeight As Object
        SaveWidth = ClassicPix(card).Width
        SaveHeight = ClassicPix(card).Width
        SaveLeft = ClassicPix(card).Left
        saveTop = 190
        SaveHeight = 35
        ClassicPix(card).Image = My.Resources.pkCardBack1
        GlobalRoutines.delay(lCardSpeed)

        ClassicPix(card).Width = SaveWidth
    End Sub

    ''' <summary>
    ''' On a new hand (TurnOver True), reshuffles, reveals five cards, sets TurnOver False and
    ''' evaluates the deal only as a preview. Otherwise it replaces each unheld slot from deck
    ''' positions 5 to 9, sets TurnOver True and evaluates again, which settles and pays the hand.
    ''' TurnOver must change before the evaluators run, since they choose between preview and
    ''' payment by it.
    ''' </summary>
    Private Sub RemoteDeal()
        'Determines what deal is needed
        On Error Resume Next
        Dim card As Integer
        If TurnOver = True Then
            ' Thirteen full reshuffles run back to back. Each rebuilds the deck from scratch, so
            ' only the last result is used.
            For card = 0 To 12
                Shuffle()
            Next card
            For card = 0 To 4
                If bSoundEnabled = True Then
                    PlaySound("0_rcs.dat")
                End If
                Call RotateCards(card)
            Next card

            TurnOver = False
            Select Case GameNumber
                Case LSPoker
                    Call CheckForHands()
                Case LPoker
                    Call CheckForHands()
                Case DWPoker
                    Call CheckForHandsDW()
            End Select
            DisplayPic.Image = My.Resources.TOUCHTOHOLD_copy
            For card = 0 To 4
                ClassicPix(card).Enabled = True
            Next
        Else

            For card = 0 To 4
                ClassicPix(card).Enabled = False
                HoldPic(card).Image = Nothing
            Next

            For card = 0 To 4
                ClassicPix(card).Enabled = False
            Next card
            For card = 0 To 4
                ' Unheld slots flip to the back first, then are revealed in a second pass.
                If DrawHold(card) = False Then Call ResetBacks(card)
            Next

            For card = 0 To 4
                If DrawHold(card) = False Then
                    If bSoundEnabled = True Then PlaySound("0_rcs.dat")
                    ' Slot n is replaced by deck position n + 5. Those are different positions of
                    ' the permutation from the dealt ones, so a replacement never repeats a dealt
                    ' card.
                    DrawnCards(card)
                End If
            Next card
            TurnOver = True


            Select Case GameNumber
                Case LSPoker
                    Call CheckForHands()
                Case LPoker
                    Call CheckForHands()
                Case DWPoker
                    Call CheckForHandsDW()
            End Select
            For card = 0 To 4
                ClassicPix(card).Enabled = False
            Next

            DisplayPic.Image = My.Resources.adjustbet_copy
            GameOverPic.Image = My.Resources.GAMEOVER_copy
            GameOverPic.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Reveals the dealt card for slot card from deck position card, then copies its rank and suit
    ''' into PlayCards and PlaySuites. The wild card uses image 60. On the deuces table, ranks 7 and
    ''' 2 use per-suit images 52 to 55 and 56 to 59. All other cards use the image of their deck
    ''' number.
    ''' </summary>
    Private Sub RotateCards(ByVal card As Integer)
        On Error Resume Next
        Dim SaveWidth As Integer
        Dim SaveLeft As Integer
        Dim saveTop As Object
        Dim SaveHeight As Object
        SaveWidth = ClassicPix(card).Width
        SaveHeight = ClassicPix(card).Width
        SaveLeft = ClassicPix(card).Left
        saveTop = 190
        SaveHeight = 35
        Select Case GameNumber
            Case LSPoker
                If CardValues(card) = 40 Then
                    ClassicPix(card).Image = CardImages(60)
                Else
                    ClassicPix(card).Image = CardImages(Deck(card))

                End If
            Case LPoker
                If CardValues(card) = 40 Then
                    ClassicPix(card).Image = CardImages(60)
                Else
                    ClassicPix(card).Image = CardImages(Deck(card))

                End If
            Case DWPoker
                If CardValues(card) = 7 Then
                    Select Case (CardSuites(card))
                        Case 0
                            ClassicPix(card).Image = CardImages(52)
                        Case 1
                            ClassicPix(card).Image = CardImages(53)
                        Case 2
                            ClassicPix(card).Image = CardImages(54)
                        Case 3
                            ClassicPix(card).Image = CardImages(55)
                    End Select
                ElseIf CardValues(card) = 2 Then
                    Select Case (CardSuites(card))
                        Case 0
                            ClassicPix(card).Image = CardImages(56)
                        Case 1
                            ClassicPix(card).Image = CardImages(57)
                        Case 2
                            ClassicPix(card).Image = CardImages(58)
                        Case 3
                            ClassicPix(card).Image = CardImages(59)
                    End Select
                Else
                    ClassicPix(card).Image = CardImages(Deck(card))

                End If
        End Select

        ' The evaluators read only PlayCards and PlaySuites, so this copy is what puts the card
        ' into the hand.
        PlayCards(card) = CardValues(card)
        PlaySuites(card) = CardSuites(card)
        GlobalRoutines.delay(lCardSpeed)
        ClassicPix(card).Width = SaveWidth
    End Sub

    ''' <summary>
    ''' Evaluates the hand for the sevens tables with the flush, pairs, straight and royal checks,
    ''' in that order; each match sets Won and overwrites PayID. It then flags the lucky bonus from
    ''' the count of 7s and wild cards and highlights the paytable row. After a first deal it
    ''' enables the draw controls; on a settled hand it runs the bonus and PayMe.
    ''' </summary>
    Private Sub CheckForHands()
        On Error Resume Next

        IsFlush = False
        If CheckForFlush() Then
            MessageLabel.Text = "Flush"
            PayID = 3
            Won = True
            PayID = 3
            IsFlush = True
        End If

        ' CheckForPairs reads IsFlush to skip pair scoring on a wild flush, so it must follow
        ' CheckForFlush.
        CheckForPairs()
        If (NewCheckStraight()) Then
            MessageLabel.Text = "Found A Straight"
            PayID = 2
            Won = True
            PayID = 2

            ' A straight that is also a flush becomes a straight flush, and CheckForRoyal then
            ' tests whether it runs ten to ace.
            If IsFlush = True Then
                MessageLabel.Text = "Straight Flush"
                PayID = 6
                Won = True
                PayID = 6
                CheckForRoyal()
                If RoyalHigh = 10 Then
                    MessageLabel.Text = "Royal Flush"
                    RoyalHigh = cstCardJ
                    PayID = 7
                    Won = True
                    PayID = 7
                End If
            End If
        End If

        Dim ACount As Object
        ACount = 0
        Dim intValue As Integer
        For intValue = 0 To 4
            ' Counts cards of rank 7 plus wild cards. Example: 7, 7, wild, K, 3 gives 3, which
            ' sets the lucky bonus.
            If PlayCards(intValue) = 7 Or PlayCards(intValue) = 40 Then ACount = ACount + 1
        Next
        Select Case GameNumber
            Case LSPoker
                If PayID = 8 Then
                    If PlayersBet > 5 And Won = True Then

                    End If
                End If
            Case DWPoker
                If PayID = 8 Then
                    If PlayersBet > 1 And Won = True Then

                    End If
                End If
        End Select
        Select Case GameNumber
            Case LSPoker
                If ACount >= 3 Then
                    bLuckyBonus = True
                Else
                    bLuckyBonus = False
                End If

            Case LPoker
                If ACount >= 3 Then
                    bLuckyBonus = True
                Else
                    bLuckyBonus = False
                End If
            Case DWPoker
                bLuckyBonus = False
        End Select

        ' DisplayHandValue colors the row red for a settled hand and green for the preview after
        ' the first deal.
        If Won Then DisplayHandValue(PayID, GameNumber)

        If TurnOver = False Then
            LowerControl(1).Enabled = True
            LowerControl(2).Enabled = True
            LowerControl(3).Enabled = True
            LowerControl(2).Image = My.Resources.pkstandlit
            LowerControl(3).Image = My.Resources.pkdrawlit
            ' Won from the first-deal preview is dropped here, so only the evaluation after the
            ' draw can pay.
            Won = False
            MessageLabel.Text = "Click Cards To Hold"
        End If

        If TurnOver = True Then
            If bLuckyBonus = True Then
                GameOverPic.Image = My.Resources.tripleSEVENBONUS_copy
                GameOverPic.Visible = True
                ' The bonus banner stays up for a fixed pause before the dialog opens. gTempBet
                ' and iLuckyBet receive the bet first.
                delay(3000)
                gTempBet = PlayersBet
                LuckySevenBonus()

            End If

            ' PayMe runs for every settled hand. It pays when Won is set and otherwise relights
            ' the bet buttons.
            PayMe()

        End If

    End Sub
    ''' <summary>
    ''' Deuces-table counterpart of CheckForHands. Winning_Hands picks PayID and sets Won, then the
    ''' rank counters it filled are zeroed for the next evaluation. Button handling and the
    ''' settle-and-pay step match CheckForHands.
    ''' </summary>
    Private Sub CheckForHandsDW()
        On Error Resume Next
        Call Winning_Hands()
        intResCard = 0
        ' Numof_Cards only adds to these counters, so they must be zero before the next
        ' Winning_Hands call.
        ace = 0 : king = 0 : queen = 0 : jack = 0 : ten = 0 : nine = 0 : eight = 0 : seven = 0 : six = 0 : five = 0 : four = 0 : three = 0 : two = 0

        If Won Then
            DisplayHandValue(PayID, GameNumber)
        End If
        Dim intValue As Integer
        Dim ACount As Integer
        For intValue = 0 To 4
            If PlayCards(intValue) = 7 Or PlayCards(intValue) = 40 Then ACount = ACount + 1
        Next
        For intValue = 0 To 4
        Next
        ' RemoteDeal calls this routine only for DWPoker, so on that path the LPoker test is false
        ' and no lucky bonus is offered on the deuces table.
        If ACount >= 3 And GameNumber = LPoker Then
            bLuckyBonus = True
        Else
            bLuckyBonus = False
        End If

        If TurnOver = False Then
            LowerControl(1).Enabled = True
            LowerControl(2).Enabled = True
            LowerControl(3).Enabled = True
            LowerControl(2).Image = My.Resources.pkstandlit
            LowerControl(3).Image = My.Resources.pkdrawlit
            Won = False
            MessageLabel.Text = "Click Cards To Hold"
        End If
        If TurnOver = True Then
            If bLuckyBonus = True Then
                GameOverPic.Image = My.Resources.tripleSEVENBONUS_copy
                GameOverPic.Visible = True
                Timerseconds(3)
                LuckySevenBonus()
            End If
            PayMe()
        End If

    End Sub

    ''' <summary>
    ''' Replacement counterpart of RotateCards. Slot card takes deck position card + 5 with the same
    ''' wild and deuces-table image rules, and its rank and suit go into PlayCards and PlaySuites
    ''' for the final evaluation.
    ''' </summary>
    Private Sub DrawnCards(ByVal card As Integer)
        On Error Resume Next
        Dim SaveWidth As Integer
        Dim SaveLeft As Integer
        Dim saveTop As Object
        Dim SaveHeight As Object
        SaveWidth = ClassicPix(card).Width
        SaveHeight = ClassicPix(card).Width
        SaveLeft = ClassicPix(card).Left
        saveTop = 190
        SaveHeight = 35
        Select Case GameNumber
            Case LSPoker
                If CardValues(card + 5) = 40 Then
                    ClassicPix(card).Image = CardImages(60)
                Else
                    ClassicPix(card).Image = CardList.Images.Item(Deck(card + 5))
                End If

            Case LPoker

                If CardValues(card + 5) = 40 Then
                    ClassicPix(card).Image = CardImages(60)
                Else
                    ClassicPix(card).Image = CardList.Images.Item(Deck(card + 5))
                End If

            Case DWPoker
                If CardValues(card + 5) = 7 Then
                    Select Case (CardSuites(card + 5))
                        Case 0
                            ClassicPix(card).Image = CardList.Images(52)
                        Case 1
                            ClassicPix(card).Image = CardList.Images(53)
                        Case 2
                            ClassicPix(card).Image = CardList.Images(54)
                        Case 3
                            ClassicPix(card).Image = CardList.Images(55)
                    End Select
                ElseIf CardValues(card + 5) = 2 Then
                    Select Case (CardSuites(card + 5))
                        Case 0
                            ClassicPix(card).Image = CardList.Images(56)
                        Case 1
                            ClassicPix(card).Image = CardList.Images(57)
                        Case 2
                            ClassicPix(card).Image = CardList.Images(58)
                        Case 3
                            ClassicPix(card).Image = CardList.Images(59)
                    End Select
                Else
                    ClassicPix(card).Image = CardList.Images.Item(Deck(card + 5))
                End If
        End Select
        PlayCards(card) = CardValues(card + 5)
        PlaySuites(card) = CardSuites(card + 5)
        delay(lCardSpeed)
        ClassicPix(card).Width = SaveWidth
    End Sub

    ''' <summary>
    ''' Decides whether the hand is a flush, counting wild cards, without disturbing screen order.
    ''' Suits are copied, sorted ascending so the wild suit 4 lands at the end, tested, and restored
    ''' at ExitSub. Three matching suits plus two wilds, four plus one wild, or five matching suits
    ''' qualify. Example: suits 1, 4, 1, 1, 1 sort to 1, 1, 1, 1, 4, and with one wild they count as
    ''' a flush.
    ''' </summary>
    Private Function CheckForFlush() As Boolean
        Dim i As Integer
        Dim j As Integer
        ' The wild flags are reset here, and CheckForPairs and CheckForRoyal recount them on their
        ' own.
        WildCard = False
        WildCount = 0
        For i = 0 To 4
            TempPlaySuites(i) = PlaySuites(i)
            If PlayCards(i) = 40 Then
                WildCard = True
                WildCount = WildCount + 1
            End If
        Next i

        ' This swap loop compares every pair of positions in both orders and leaves the array in
        ' ascending order.
        For i = 0 To 4
            For j = 0 To 4
                If PlaySuites(i) < PlaySuites(j) Then
                    Dim t As Integer
                    t = PlaySuites(i)
                    PlaySuites(i) = PlaySuites(j)
                    PlaySuites(j) = t
                End If

            Next j
        Next i
        ' After sorting, real suits come before the wild suit 4, so with at most two wilds the
        ' first three positions are always real cards.
        If PlaySuites(0) = PlaySuites(1) And PlaySuites(1) = PlaySuites(2) Then
            If WildCount > 1 Then
                CheckForFlush = True
                GoTo ExitSub

            End If

            If PlaySuites(2) = PlaySuites(3) Then
                If WildCard Then
                    CheckForFlush = True
                    GoTo ExitSub
                Else
                    If PlaySuites(3) = PlaySuites(4) Then
                        CheckForFlush = True
                        GoTo ExitSub
                    End If
                End If
            End If
        End If
        CheckForFlush = False
ExitSub:
        For i = 0 To 4
            PlaySuites(i) = TempPlaySuites(i)
        Next i
    End Function

    ''' <summary>
    ''' Scores two pair, three and four of a kind, full house and five of a kind on the sevens
    ''' tables, treating value-40 cards as wild. It sorts the ranks, counts matches per group, then
    ''' combines the group counts with the wild count to pick PayID. Screen order is restored at
    ''' ExitSub.
    ''' </summary>
    Private Sub CheckForPairs()
        On Error Resume Next

        ' A flush with a wild card keeps the score CheckForFlush gave it, and PlayCards is left
        ' untouched.
        If IsFlush = True And WildCard Then GoTo ErrorHandler


        WildCount = 0
        WildCard = False
        Dim i As Integer
        For i = 0 To 4
            TempPlayCards(i) = PlayCards(i)
            If PlayCards(i) = 40 Then
                WildCard = True
                WildCount = WildCount + 1
            End If
        Next i

        Dim j As Integer
        Dim HighCard As Integer
        Dim t As Integer
        ' Same ascending exchange sort as CheckForFlush, so wild cards (40) end up last.
        For i = 0 To 4
            For j = 0 To 4
                If PlayCards(i) < PlayCards(j) Then
                    t = PlayCards(i)
                    PlayCards(i) = PlayCards(j)
                    PlayCards(j) = t
                End If
            Next j
        Next i

        ' PairCount(i) counts how many later cards match card i: 1 is a pair, 2 is three of a
        ' kind, 3 is four of a kind. Each matched card is renamed 20 + j so it cannot start or
        ' join another group. Two wild cards pair with each other like any rank.
        Dim PairCount(4) As Integer
        For i = 0 To 4

            For j = i + 1 To 4
                If PlayCards(i) = PlayCards(j) Then
                    If PlayCards(i) > HighCard Then HighCard = PlayCards(i) 'Find the highestcard
                    PairCount(i) = PairCount(i) + 1
                    PlayCards(j) = 20 + j 'Change match so no more pairs with this card
                End If
            Next j
        Next i

        ' Kinds counts pairs, Cards counts groups, and Threes marks a natural three of a kind.
        ' Example: 4, 4, 4, 9, 9 gives PairCount 2 for the 4s and 1 for the 9s, so Kinds is 1,
        ' Cards is 2 and Threes is set, which later scores a full house.
        Dim Cards As Integer
        Dim Kinds As Integer
        Dim Threes As Boolean
        For i = 0 To 4
            If PairCount(i) > 0 Then
                Select Case (PairCount(i))
                    Case 1
                        Kinds = Kinds + 1
                        Cards = Cards + 1
                    Case 2
                        ' Three of a kind with one wild becomes four of a kind. With two wilds,
                        ' which also form their own pair, it becomes five of a kind.
                        If WildCard = True Then
                            If WildCount > 1 Then
                                MessageLabel.Text = "Five of a Kind"
                                PayID = 8
                                Won = True
                                PayID = 8
                                Cards = Cards + 1
                            Else 'We've got 4 of a kind
                                MessageLabel.Text = "Four of a Kind"
                                PayID = 5
                                Won = True
                                PayID = 5
                                Cards = Cards + 2
                            End If
                        Else
                            MessageLabel.Text = "Three of a Kind"
                            Won = True
                            PayID = 1
                            Threes = True
                            Cards = Cards + 1
                        End If
                    Case 3
                        If WildCard = True Then
                            MessageLabel.Text = "Five of a Kind"
                            PayID = 8
                            Won = True
                            PayID = 8
                            Cards = Cards + 1
                        Else
                            MessageLabel.Text = "Four of a Kind"
                            PayID = 5
                            Won = True
                            PayID = 5
                            Cards = Cards + 1
                        End If
                    Case 4

                        Cards = Cards + 1
                End Select

            End If
        Next ' i = 0 To 4


        If Cards > 1 Then
            If Kinds = 1 And Threes = True Then
                MessageLabel.Text = "Full House"
                PayID = 4
                Won = True
                PayID = 4
                GoTo ExitSub
            End If
        End If

        ' Pairs combined with wilds: with two wilds, a real pair plus the wild pair makes four of
        ' a kind. With one wild, two pairs make a full house and a single pair makes three of a
        ' kind. Example: 5, 5, 9, 9, wild gives Kinds 2 and one wild, so a full house.
        If Kinds > 0 Then
            If WildCard = True Then
                If Kinds > 1 Then
                    If WildCount > 1 Then
                        MessageLabel.Text = "Four of a Kind"
                        PayID = 5
                        Won = True
                        PayID = 5
                        Cards = Cards + 1
                        GoTo ExitSub
                    Else
                        MessageLabel.Text = "Full House"
                        PayID = 4
                        Won = True
                        PayID = 4
                        GoTo ExitSub
                    End If
                Else
                    If WildCount < 2 Then
                        MessageLabel.Text = "Three of a Kind"
                        Won = True
                        PayID = 1
                        Threes = True
                        Cards = Cards + 1
                    End If
                End If

            Else
                ' Without wilds, two pairs pay on row 0 and a single pair pays nothing.
                If Kinds > 1 Then
                    PayID = 0
                    Won = True
                    GoTo ExitSub
                End If
            End If
        End If

        ' A lone group made only of the two wild cards is not counted as a real group.
        If WildCount > 1 And Cards = 1 Then
            Cards = 0
        End If
        ' Two wilds with no other match make three of a kind. With one wild and no match, Won is
        ' cleared whenever any original card ranks 11 to 14.
        If WildCard = True And Cards = 0 Then
            If WildCount > 1 Then
                MessageLabel.Text = "Three of a Kind"
                Won = True
                PayID = 1
                Threes = True
                Cards = Cards + 1
            Else
                For i = 0 To 4
                    If TempPlayCards(i) > 10 And TempPlayCards(i) < 15 Then
                        Won = False
                        Exit For
                    End If
                Next

            End If
        End If

' Every path that sorted PlayCards reaches this label, which puts the ranks back in screen order.
ExitSub:
        For i = 0 To 4
            PlayCards(i) = TempPlayCards(i)
        Next i
ErrorHandler:


    End Sub

    ''' <summary>
    ''' Returns True when the five ranks, with wild cards filling gaps, form a straight. It takes
    ''' the lowest rank, looks once for each of the next ranks, counts each wild as one more card,
    ''' and needs a total of 5. An ace beside a low 2 plays as the rank below, and the search then
    ''' stops at lowest + 3.
    ''' </summary>
    Private Function NewCheckStraight() As Boolean

        Dim HighCard As Integer
        Dim method As Integer
        Dim Count1 As Integer

        ' Starts at 14 so any card lowers it. The wild value 40 can never become the lowest.
        HighCard = 14
        For inthand = 0 To 4
            If PlayCards(inthand) < HighCard Then
                HighCard = PlayCards(inthand)
            End If
        Next inthand
        Count1 = 1
        ' With an ace and a lowest card of 3, a joker can stand for the 2: the search then starts
        ' from 2 without counting it, and the joker is counted below.
        If HighCard = 3 And Array.IndexOf(PlayCards, 14) >= 0 Then HighCard = 2 : Count1 = 0

        ' When 2 is the lowest card, an ace plays low. Example: 2, 3, 4, 5, A counts 1 for the 2,
        ' 1 for the ace and 3 for 3, 4 and 5, for a total of 5.
        If HighCard = 2 Then
            For inthand = 0 To 4
                If PlayCards(inthand) = 14 Then
                    Count1 = Count1 + 1
                    method = 1
                    GoTo 5
                End If
            Next inthand
        End If

5:      For inthand = 0 To 4
            ' Each rank above the lowest counts at most once, so a pair cannot fill two places.
            ' Example: 9, 10, J, K, wild counts 9, 10, J and K, then the wild, for a total of 5.
            If PlayCards(inthand) = HighCard + 1 Then
                Count1 = Count1 + 1
                Exit For
            End If
        Next inthand

        For inthand = 0 To 4
            If PlayCards(inthand) = HighCard + 2 Then
                Count1 = Count1 + 1
                Exit For
            End If
        Next inthand
        For inthand = 0 To 4
            If PlayCards(inthand) = HighCard + 3 Then
                Count1 = Count1 + 1
                Exit For
            End If
        Next inthand

        ' When the ace played low it is already the fifth card, so lowest + 4 is not searched.
        If method = 0 Then
            For inthand = 0 To 4
                If PlayCards(inthand) = HighCard + 4 Then
                    Count1 = Count1 + 1
                    Exit For
                End If
            Next inthand
        End If
        For inthand = 0 To 4
            If PlayCards(inthand) = 40 Then
                Count1 = Count1 + 1
            End If
        Next inthand

        If Count1 = 5 Then
            For inthand = 0 To 4
            Next inthand
            NewCheckStraight = True
        Else
            NewCheckStraight = False
        End If

    End Function

    ''' <summary>
    ''' CheckForHands calls this only after finding a straight flush; it marks a ten-to-ace one by
    ''' setting RoyalHigh to 10. It sorts a copy of the ranks and requires the two lowest to be
    ''' adjacent, or one apart with a wild to fill the gap. A lowest 10, a lowest jack with a wild,
    ''' or a lowest queen with two wilds then counts as royal. Example: J, Q, K, A, wild has lowest
    ''' rank 11 and one wild, so RoyalHigh becomes 10.
    ''' </summary>
    Private Sub CheckForRoyal()

        Dim i As Integer
        Dim j As Integer
        WildCard = False
        WildCount = 0
        For i = 0 To 4
            TempPlayCards(i) = PlayCards(i)
            If PlayCards(i) < cstCard10 Then

            End If
            If PlayCards(i) = 40 Then
                WildCard = True
                WildCount = WildCount + 1
            End If
        Next i
        ' Ascending sort: wild values (40) go last, so positions 0 and 1 hold the two lowest real
        ' ranks.
        For i = 0 To 4
            For j = 0 To 4
                If PlayCards(i) < PlayCards(j) Then
                    Dim t As Integer
                    t = PlayCards(i)
                    PlayCards(i) = PlayCards(j)
                    PlayCards(j) = t
                End If
            Next j
        Next i
        Dim WlCount As Integer
        WlCount = WildCount ' Create Holder


        If WildCard = True Then
            ' A gap of 2 between the two lowest ranks is allowed only when a wild can fill it, and
            ' WlCount is reduced for that use.
            If PlayCards(1) = PlayCards(0) + 2 Then
                WlCount = WlCount - 1
            Else
                If PlayCards(1) <> PlayCards(0) + 1 Then
                    GoTo ExitSub
                End If
            End If
        Else
            If PlayCards(1) <> PlayCards(0) + 1 Then
                GoTo ExitSub
            End If
        End If
        If PlayCards(0) = cstCard10 Then
            RoyalHigh = cstCard10
        End If

        If WildCard = True Then
            If PlayCards(0) = cstCardJ Then
                RoyalHigh = cstCard10
            End If
            If WildCount > 1 And PlayCards(0) = cstCardQ Then
                RoyalHigh = cstCard10
            End If
        End If
' PlayCards is put back in screen order, as CheckForFlush and CheckForPairs do.
ExitSub:
        For i = 0 To 4
            PlayCards(i) = TempPlayCards(i)
        Next i
    End Sub

    ''' <summary>
    ''' Highlights the paytable row for PayID: red on a settled hand, green on the first-deal
    ''' preview. It rewrites the row's amount as PayScale(PayID) * PlayersBet * iMultiplier.
    ''' Example: a DWPoker flush (PayID 2) at a bet of 20 shows 3 * 20 * 0.25 = 15.00. A top row
    ''' that qualifies for the jackpot shows JackPot instead.
    ''' </summary>
    Private Sub DisplayHandValue(ByVal Index As Integer, ByVal n As Integer)
        On Error Resume Next
        Dim PayValue As Double
        Dim Bets As Integer
        Bets = PlayersBet
        PayValue = PayScale(PayID) * PlayersBet
        PayValue *= iMultiplier

        ' The table is chosen by n, and the row comes from the PayID field.
        Select Case n
            Case LSPoker


                Select Case PayID
                    Case 0
                        If TurnOver = True Then
                            PayRowSevens(PayID).ForeColor = Color.Red
                        Else
                            PayRowSevens(PayID).ForeColor = Color.Green
                        End If
                        PayRowSevens(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 1
                        If TurnOver = True Then
                            PayRowSevens(PayID).ForeColor = Color.Red
                        Else
                            PayRowSevens(PayID).ForeColor = Color.Green
                        End If
                        PayRowSevens(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 2
                        If TurnOver = True Then
                            PayRowSevens(PayID).ForeColor = Color.Red
                        Else
                            PayRowSevens(PayID).ForeColor = Color.Green
                        End If
                        PayRowSevens(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 3
                        If TurnOver = True Then
                            PayRowSevens(PayID).ForeColor = Color.Red
                        Else
                            PayRowSevens(PayID).ForeColor = Color.Green
                        End If
                        PayRowSevens(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 4
                        If TurnOver = True Then
                            PayRowSevens(PayID).ForeColor = Color.Red
                        Else
                            PayRowSevens(PayID).ForeColor = Color.Green
                        End If
                        PayRowSevens(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 5
                        If TurnOver = True Then
                            PayRowSevens(PayID).ForeColor = Color.Red
                        Else
                            PayRowSevens(PayID).ForeColor = Color.Green
                        End If
                        PayRowSevens(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 6
                        If TurnOver = True Then
                            PayRowSevens(PayID).ForeColor = Color.Red
                        Else
                            PayRowSevens(PayID).ForeColor = Color.Green
                        End If
                        PayRowSevens(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 7
                        If TurnOver = True Then
                            PayRowSevens(PayID).ForeColor = Color.Red
                        Else
                            PayRowSevens(PayID).ForeColor = Color.Green
                        End If
                        PayRowSevens(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 8
                        If TurnOver = True Then
                            PayRowSevens(PayID).ForeColor = Color.Red
                        Else
                            PayRowSevens(PayID).ForeColor = Color.Green
                        End If
                        If GameNumber = LPoker Then
                            If PlayersBet > 1 Then
                                PayRowSevens(PayID).Text = "JackPot"
                            Else
                                PayRowSevens(PayID).Text = Format(PayValue, "###,##0.00")
                            End If
                        End If
                        If GameNumber = DWPoker Then
                            If PlayersBet > 7 Then
                                PayRowSevens(PayID).Text = "JackPot"
                            Else
                                PayRowSevens(PayID).Text = Format(PayValue, "###,##0.00")
                            End If
                        End If
                End Select

            Case LPoker

                Select Case PayID
                    Case 0
                        If TurnOver = True Then
                            PayRowSevens(PayID).ForeColor = Color.Red
                        Else
                            PayRowSevens(PayID).ForeColor = Color.Green
                        End If
                        PayRowSevens(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 1
                        If TurnOver = True Then
                            PayRowSevens(PayID).ForeColor = Color.Red
                        Else
                            PayRowSevens(PayID).ForeColor = Color.Green
                        End If
                        PayRowSevens(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 2
                        If TurnOver = True Then
                            PayRowSevens(PayID).ForeColor = Color.Red
                        Else
                            PayRowSevens(PayID).ForeColor = Color.Green
                        End If
                        PayRowSevens(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 3
                        If TurnOver = True Then
                            PayRowSevens(PayID).ForeColor = Color.Red
                        Else
                            PayRowSevens(PayID).ForeColor = Color.Green
                        End If
                        PayRowSevens(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 4
                        If TurnOver = True Then
                            PayRowSevens(PayID).ForeColor = Color.Red
                        Else
                            PayRowSevens(PayID).ForeColor = Color.Green
                        End If
                        PayRowSevens(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 5
                        If TurnOver = True Then
                            PayRowSevens(PayID).ForeColor = Color.Red
                        Else
                            PayRowSevens(PayID).ForeColor = Color.Green
                        End If
                        PayRowSevens(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 6
                        If TurnOver = True Then
                            PayRowSevens(PayID).ForeColor = Color.Red
                        Else
                            PayRowSevens(PayID).ForeColor = Color.Green
                        End If
                        PayRowSevens(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 7
                        If TurnOver = True Then
                            PayRowSevens(PayID).ForeColor = Color.Red
                        Else
                            PayRowSevens(PayID).ForeColor = Color.Green
                        End If
                        PayRowSevens(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 8
                        If TurnOver = True Then
                            PayRowSevens(PayID).ForeColor = Color.Red
                        Else
                            PayRowSevens(PayID).ForeColor = Color.Green
                        End If
                        If GameNumber = LPoker Then
                            If PlayersBet > 1 Then
                                PayRowSevens(PayID).Text = "JackPot"
                            Else
                                PayRowSevens(PayID).Text = Format(PayValue, "###,##0.00")
                            End If
                        End If
                        If GameNumber = DWPoker Then
                            If PlayersBet > 7 Then
                                PayRowSevens(PayID).Text = "JackPot"
                            Else
                                PayRowSevens(PayID).Text = Format(PayValue, "###,##0.00")
                            End If
                        End If
                End Select
            Case DWPoker
                Select Case PayID
                    Case 0
                        If TurnOver = True Then
                            PayRowDeuces(PayID).ForeColor = Color.Red
                        Else
                            PayRowDeuces(PayID).ForeColor = Color.Green
                        End If
                        PayRowDeuces(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 1
                        If TurnOver = True Then
                            PayRowDeuces(PayID).ForeColor = Color.Red
                        Else
                            PayRowDeuces(PayID).ForeColor = Color.Green
                        End If
                        PayRowDeuces(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 2
                        If TurnOver = True Then
                            PayRowDeuces(PayID).ForeColor = Color.Red
                        Else
                            PayRowDeuces(PayID).ForeColor = Color.Green
                        End If
                        PayRowDeuces(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 3
                        If TurnOver = True Then
                            PayRowDeuces(PayID).ForeColor = Color.Red
                        Else
                            PayRowDeuces(PayID).ForeColor = Color.Green
                        End If
                        PayRowDeuces(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 4
                        If TurnOver = True Then
                            PayRowDeuces(PayID).ForeColor = Color.Red
                        Else
                            PayRowDeuces(PayID).ForeColor = Color.Green
                        End If
                        PayRowDeuces(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 5
                        If TurnOver = True Then
                            PayRowDeuces(PayID).ForeColor = Color.Red
                        Else
                            PayRowDeuces(PayID).ForeColor = Color.Green
                        End If
                        PayRowDeuces(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 6
                        If TurnOver = True Then
                            PayRowDeuces(PayID).ForeColor = Color.Red
                        Else
                            PayRowDeuces(PayID).ForeColor = Color.Green
                        End If
                        PayRowDeuces(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 7
                        If TurnOver = True Then
                            PayRowDeuces(PayID).ForeColor = Color.Red
                        Else
                            PayRowDeuces(PayID).ForeColor = Color.Green
                        End If
                        PayRowDeuces(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 8
                        If TurnOver = True Then
                            PayRowDeuces(PayID).ForeColor = Color.Red
                        Else
                            PayRowDeuces(PayID).ForeColor = Color.Green
                        End If
                        PayRowDeuces(PayID).Text = Format(PayValue, "###,##0.00")
                    Case 9
                        If TurnOver = True Then
                            PayRowDeuces(PayID).ForeColor = Color.Red
                        Else
                            PayRowDeuces(PayID).ForeColor = Color.Green
                        End If
                        If GameNumber = DWPoker Then
                            If PlayersBet > 7 Then
                                PayRowDeuces(PayID).Text = "JackPot"
                            Else
                                PayRowDeuces(PayID).Text = Format(PayValue, "###,##0.00")
                            End If
                        End If
                End Select

        End Select

    End Sub

    Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        PlayMidi("seg_0.mid")
    End Sub

    ''' <summary>
    ''' Settles a finished hand. For a win it computes AmountWon in internal units from the
    ''' paytable, or from the progressive counter when the top row is hit with a large enough bet.
    ''' It then adds any lucky bonus and hands off to FinishPay. For a loss it resets the hand state
    ''' and relights the bet buttons.
    ''' </summary>
    Private Sub PayMe()
        On Error Resume Next
        If Won Then
            Call delay(150)

            Select Case GameNumber
                Case LSPoker
                    If (PayID = 8) And (PlayersBet > 7) Then
                        If Won Then
                            bPokerJackpot = True
                        End If
                        LowerJackpotPic.Visible = True
                        PokerTimer.Enabled = True
                    Else
                        ' Example: an LSPoker full house (PayID 4) at a bet of 10 pays 8 * 10 = 80
                        ' units, shown as 20.00.
                        AmountWon = (PayScale(PayID) * PlayersBet)
                    End If
                Case LPoker
                    If (PayID = 8) And (PlayersBet > 1) Then
                        If Won Then
                            bPokerJackpot = True
                        End If
                        LowerJackpotPic.Visible = True
                        PokerTimer.Enabled = True
                    Else
                        AmountWon = (PayScale(PayID) * PlayersBet)
                    End If
                Case DWPoker
                    If (PayID = 9) And (PlayersBet > 7) Then
                        If Won Then
                            bPokerJackpot = True
                        End If
                        LowerJackpotPic.Visible = True
                        PokerTimer.Enabled = True
                    Else
                        AmountWon = (PayScale(PayID) * PlayersBet)
                    End If
            End Select
            ' The progressive counter converts to dollars as counter / 4 / 100. LSPoker and
            ' DWPoker then multiply by 4 to get their internal units, while LPoker already counts
            ' whole units. Example: a counter of 40000 is $100.00, paid as 400 units on LSPoker or
            ' 100 on LPoker.
            If bPokerJackpot Then
                Select Case GameNumber
                    Case LSPoker
                        AmountWon = dLsPokerProgressiveCount / 4 * 0.01
                        AmountWon *= 4
                        Call Timerseconds(3)
                    Case LPoker
                        Dim iProgressive As Double
                        iProgressive = dLPokerProgressiveCount / 4
                        iProgressive *= 0.01
                        AmountWon = dLPokerProgressiveCount / 4 * 0.01
                        Call Timerseconds(3)
                    Case DWPoker
                        Dim iProgressive As Double
                        iProgressive = dDWPokerProgressiveCount / 4
                        iProgressive *= 0.01
                        AmountWon = dDWPokerProgressiveCount / 4 * 0.01
                        AmountWon *= 4
                        Call Timerseconds(3)
                End Select
            End If
            If bLuckyBonus Then
                ' dLuckyBonusWon is added only when the bonus ran, and it is zeroed either way so
                ' it counts once.
                AmountWon = AmountWon + dLuckyBonusWon
            End If
            bLuckyBonus = False
            dLuckyBonusWon = 0
            Call FinishPay()
        Else
            dLastAmountWon = AmountWon
            AmountWon = 0
            Won = False
            RoyalHigh = 0
            MessageLabel.Text = "Bet Max Coins"
            Call EnableButtons()
        End If
    End Sub

    ''' <summary>
    ''' Each card slot click passes its slot index to ClassicPixClick.
    ''' </summary>
    Private Sub ClassicPix0_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ClassicPix0.Click
        Call ClassicPixClick(0)
    End Sub

    Private Sub ClassicPix1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ClassicPix1.Click
        Call ClassicPixClick(1)
    End Sub

    Private Sub ClassicPix2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ClassicPix2.Click
        Call ClassicPixClick(2)
    End Sub

    Private Sub ClassicPix3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ClassicPix3.Click
        Call ClassicPixClick(3)
    End Sub

    Private Sub ClassicPix4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ClassicPix4.Click
        Call ClassicPixClick(4)
    End Sub

    ''' <summary>
    ''' Counts the win into the labels one unit at a time, with a coin sound and a pause per unit.
    ''' It then credits AmountWon to the balance, updates the totals, resets the progressive after a
    ''' jackpot and returns to the betting state. A space press sets bPayNow and ends the count
    ''' early, but the final credit is the same either way.
    ''' </summary>
    Private Sub FinishPay()
        If AmountWon > 100 Then MessageLabel.Text = "Press The Space Bar to Bypass Visual Credit Counting"


        ' The count takes one step per unit, so a 40-unit win takes 40 steps of delay(40).
        ' Application.DoEvents lets KeyDown run between steps so the space bar can be seen.
        For i As Integer = 0 To AmountWon - 1

            If bSoundEnabled AndAlso bSoundEnabled = True Then
                PlaySound("coins.dat")


            End If
            Application.DoEvents()
            AmountWonLabel.Text = Format((i + 1) * iMultiplier, "###,###,##0.00")


            Select Case GameNumber
                Case LSPoker
                    If bPokerJackpot = True Then
                        ' Shows the balance plus the units counted so far in display terms. For
                        ' these tables, dividing by 4 equals multiplying by iMultiplier 0.25.
                        PlayersCashLabel.Text = Format(((dPokerCredits + (i + 1)) / 4), "###,###,##0.00")
                    Else
                        PlayersCashLabel.Text = Format(((dPokerCredits + (i + 1)) / 4), "###,###,##0.00")
                    End If
                Case LPoker
                    If bPokerJackpot = True Then
                        PlayersCashLabel.Text = Format((dPokerCredits + ((i + 1)) * iMultiplier), "###,###,##0.00")
                    Else
                        PlayersCashLabel.Text = Format((dPokerCredits + ((i + 1)) * iMultiplier), "###,###,##0.00")
                    End If
                Case DWPoker
                    If bPokerJackpot = True Then
                        PlayersCashLabel.Text = Format(((dPokerCredits + (i + 1)) / 4), "###,###,##0.00")
                    Else
                        PlayersCashLabel.Text = Format(((dPokerCredits + (i + 1)) / 4), "###,###,##0.00")
                    End If
            End Select
            Call delay(40)

            If bPayNow Then
                MessageLabel.Text = "Winner Paid " & Format(AmountWon, "###,###,###") & ". Please Play Again."
                Exit For
            End If
        Next
        If bPokerJackpot = True Then
            Select Case GameNumber
                Case LSPoker


                Case LPoker


                Case DWPoker

            End Select
        End If
        AmountWonLabel.Text = Format(AmountWon * iMultiplier, "###,###,##0.00")
        ' The balance itself changes only here, after the count, so stopping the count early still
        ' credits the full amount.
        dPokerCredits = dPokerCredits + AmountWon
        Select Case GameNumber
            Case LSPoker
                PlayersCashLabel.Text = Format((dPokerCredits / 4), "###,###,##0.00")
            Case LPoker
                PlayersCashLabel.Text = Format((dPokerCredits * iMultiplier), "###,###,##0.00")
            Case DWPoker
                PlayersCashLabel.Text = Format((dPokerCredits / 4), "###,###,##0.00")
        End Select

        Won = False
        dLastAmountWon = AmountWon
        Select Case GameNumber
            Case LSPoker
                ' A jackpot resets the counter to the game's minimum before the totals are
                ' updated.
                If bPokerJackpot Then dLsPokerProgressiveCount = dProgressiveMinLsPoker
                TotalPokerWon = TotalPokerWon + AmountWon
                dTotalWon += AmountWon
            Case LPoker
                If bPokerJackpot Then dLPokerProgressiveCount = dProgressiveMinLPoker
                ' LPoker totals are kept in units four times smaller than its balance, matching
                ' what ButtonControl adds when the bet is staked.
                TotalPokerWon = TotalPokerWon + AmountWon * 4
                dTotalWon += AmountWon * 4
            Case DWPoker
                If bPokerJackpot Then dDWPokerProgressiveCount = dProgressiveMinDWPoker
                TotalPokerWon = TotalPokerWon + AmountWon
                dTotalWon += AmountWon
        End Select

        ' AdvanceProgressive(0) adds nothing and only refreshes the label and backup with the
        ' reset value.
        If bPokerJackpot = True Then
            AdvanceProgressive(0)
            Timerseconds(3)

        End If

        bPokerJackpot = False
        AmountWon = 0
        RoyalHigh = 0
        MessageLabel.Text = "Bet Max Coins"
        Call EnableButtons()
    End Sub

    ''' <summary>
    ''' Passes the bet through iLuckyBet, shows the bonus form modally and disposes it after it
    ''' closes. PayMe then adds dLuckyBonusWon.
    ''' </summary>
    Private Sub LuckySevenBonus()
        iLuckyBet = PlayersBet
        Classic_FrmLuckyBonus.ShowDialog()
        Classic_FrmLuckyBonus.Dispose()
    End Sub

    ''' <summary>
    ''' Tries the deuces-table hands from best to worst and stops at the first match, setting PayID
    ''' from 9 (natural royal flush) down to 0 (three of a kind). Every check reads the rank
    ''' counters filled by the Numof_Cards call inside Winning_Royal, so Winning_Royal must run
    ''' first. With no match it returns with Won unchanged. With a match it sets Won, and while
    ''' blnWon is False, Flash clears the flags.
    ''' </summary>
    Private Sub Winning_Hands()
        On Error Resume Next
        Call Winning_Royal()
        If blnWin = True Then
            PayID = 9
        Else
            Call Winning_BlnDueces4()
            If blnWin = True Then
                PayID = 8
            Else
                Call Winning_BlnRoyalDuece()
                If blnWin = True Then
                    PayID = 7
                Else
                    Call Winning_BlnKind5()
                    If blnWin = True Then
                        PayID = 6
                    Else
                        Call Winning_StraightFlush()
                        If blnWin = True Then
                            PayID = 5
                        Else
                            Call Winning_BlnKind4()
                            If blnWin = True Then
                                PayID = 4
                            Else
                                Call Winning_Fullhouse()
                                If blnWin = True Then
                                    PayID = 3
                                Else
                                    Call Winning_BlnFlush()
                                    If blnWin = True Then
                                        PayID = 2
                                    Else
                                        Call Winning_Straight()
                                        If blnWin = True Then
                                            PayID = 1
                                        Else
                                            Call Winning_BlnKind3()
                                            If blnWin = True Then
                                                PayID = 0
                                            Else
                                                If blnWon = True Then
                                                    For inthand = 0 To 4
                                                    Next inthand
                                                End If
                                                Exit Sub
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If


        Won = True
        If blnWin = True Then
            If blnWon = True Then
            End If
        End If
        If blnWin = True And blnWon = False Then
            Call Flash()
        End If
        If blnWon = True Then
            For inthand = 0 To 4
            Next inthand
        End If
    End Sub

    ''' <summary>
    ''' Fills the rank counters, then checks for a natural royal flush: every suit must equal the
    ''' first card's suit, with exactly one each of ace, king, queen, jack and ten. A five-suit
    ''' match that is not royal still leaves blnFlush set.
    ''' </summary>
    Private Sub Winning_Royal()
        On Error Resume Next
        Call Numof_Cards()
        Dim intSuit1 As Integer
        ' This chain leaves intSuit1 equal to PlaySuites(0) for suits 0 to 4.
        If PlaySuites(0) = 1 Then intSuit1 = 1
        If PlaySuites(0) = 2 Then intSuit1 = 2
        If PlaySuites(0) = 3 Then intSuit1 = 3
        If PlaySuites(0) = 4 Then intSuit1 = 4
        Dim intint As Integer
        intint = 1
        For inthand = 1 To 4
            If PlaySuites(inthand) = intSuit1 Then intint = intint + 1
        Next inthand
        If intint = 5 Then blnFlush = True
        If blnFlush = True Then
            If ace = 1 And king = 1 And queen = 1 And jack = 1 _
                And ten = 1 Then
                blnRoyalFlush = True
                blnFlush = False
                blnWin = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Matches four deuces, whatever the fifth card is.
    ''' </summary>
    Private Sub Winning_BlnDueces4()
        On Error Resume Next

        Dim intCount As Integer
        If two >= 4 Then intCount = intCount + 1

        If intCount >= 1 Then
            blnDueces4 = True
            blnFlush = False
            blnWin = True
        End If
    End Sub

    ''' <summary>
    ''' Matches a straight flush whose five cards are all ten to ace or deuces, which is a royal
    ''' made with wild deuces. Otherwise it clears the straight, flush and win flags so the next
    ''' check starts clean. Example: 10, J, A, 2, 2 of one suit scores five.
    ''' </summary>
    Private Sub Winning_BlnRoyalDuece()
        On Error Resume Next
        Dim intCount As Integer
        Call Winning_StraightFlush()
        If blnStraightFlush = True Then

            For inthand = 0 To 4
                If PlayCards(inthand) = 14 Then intCount = intCount + 1
            Next inthand
            For inthand = 0 To 4
                If PlayCards(inthand) = 13 Then intCount = intCount + 1
            Next inthand
            For inthand = 0 To 4
                If PlayCards(inthand) = 12 Then intCount = intCount + 1
            Next inthand
            For inthand = 0 To 4
                If PlayCards(inthand) = 11 Then intCount = intCount + 1
            Next inthand
            For inthand = 0 To 4
                If PlayCards(inthand) = 10 Then intCount = intCount + 1
            Next inthand
            For inthand = 0 To 4
                If PlayCards(inthand) = 2 Then intCount = intCount + 1
            Next inthand
            If intCount = 5 Then
                blnRoyalDuece = True
                blnStraightFlush = False
                blnFlush = False
                blnStraight = False
                blnWin = True
                Exit Sub
            End If
        End If
        blnStraightFlush = False
        blnFlush = False
        blnStraight = False
        blnWin = False
    End Sub

    ''' <summary>
    ''' Matches five of a kind with deuces, where some non-deuce rank's count plus the deuce count
    ''' equals 5. Example: three kings and two deuces give 3 + 2 = 5.
    ''' </summary>
    Private Sub Winning_BlnKind5()
        On Error Resume Next
        Dim intCount As Integer
        If ace + two = 5 Then intCount = 1
        If king + two = 5 Then intCount = 1
        If queen + two = 5 Then intCount = 1
        If jack + two = 5 Then intCount = 1
        If ten + two = 5 Then intCount = 1
        If nine + two = 5 Then intCount = 1
        If eight + two = 5 Then intCount = 1
        If seven + two = 5 Then intCount = 1
        If six + two = 5 Then intCount = 1
        If five + two = 5 Then intCount = 1
        If four + two = 5 Then intCount = 1
        If three + two = 5 Then intCount = 1
        If intCount = 1 Then
            blnKind5 = True
            blnWin = True
        End If
    End Sub

    ''' <summary>
    ''' Cycles the speed setting through 2, 3, 1, 2 and sets lCardSpeed, the pause after each card
    ''' flip. A higher setting means a shorter pause: 275, 150 or 55.
    ''' </summary>
    Private Sub SpeedButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SpeedButton.Click
        iSpeedSetting += 1
        If iSpeedSetting >= 4 Then iSpeedSetting = 1
        Select Case iSpeedSetting
            Case 3
                lCardSpeed = 55
                SpeedButton.Image = My.Resources.cardspeed3
            Case 2
                lCardSpeed = 150
                SpeedButton.Image = My.Resources.cardspeed2_copy
            Case 1
                lCardSpeed = 275
                SpeedButton.Image = My.Resources.cardspeed1_copy
        End Select

    End Sub
    ''' <summary>
    ''' Matches a natural full house, with one rank three times and another twice, or two pairs plus
    ''' a deuce. A pair of deuces also counts in intPair. Example: K, K, 5, 5, 2 gives intPair 2
    ''' with one deuce.
    ''' </summary>
    Private Sub Winning_Fullhouse()
        On Error Resume Next
        Dim intThree As Integer
        Dim intPair As Integer
        If ace = 3 Then intThree = 1
        If ace = 2 Then intPair = intPair + 1
        If king = 3 Then intThree = 1
        If king = 2 Then intPair = intPair + 1
        If queen = 3 Then intThree = 1
        If queen = 2 Then intPair = intPair + 1
        If jack = 3 Then intThree = 1
        If jack = 2 Then intPair = intPair + 1
        If ten = 3 Then intThree = 1
        If ten = 2 Then intPair = intPair + 1
        If nine = 3 Then intThree = 1
        If nine = 2 Then intPair = intPair + 1
        If eight = 3 Then intThree = 1
        If eight = 2 Then intPair = intPair + 1
        If seven = 3 Then intThree = 1
        If seven = 2 Then intPair = intPair + 1
        If six = 3 Then intThree = 1
        If six = 2 Then intPair = intPair + 1
        If five = 3 Then intThree = 1
        If five = 2 Then intPair = intPair + 1
        If four = 3 Then intThree = 1
        If four = 2 Then intPair = intPair + 1
        If three = 3 Then intThree = 1
        If three = 2 Then intPair = intPair + 1
        If two = 2 Then intPair = intPair + 1
        If intPair = 2 And two >= 1 Then
            blnFullHouse = True
        End If
        If intPair = 1 And intThree = 1 Then
            blnFullHouse = True
        End If
        If blnFullHouse = True Then
            blnWin = True
            blnKind3 = False
        End If
    End Sub

    Private Sub HelpButtonNew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HelpButtonNew.Click
        HelpFrm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Matches a straight with deuces wild. HighCard is the lowest non-deuce rank; each of the next
    ''' four ranks found counts once, each deuce counts once, and a total of 5 wins. Example: 6, 7,
    ''' 9, 10, 2 counts 6, 7, 9 and 10 plus the deuce, for a total of 5.
    ''' </summary>
    Private Sub Winning_Straight()
        On Error Resume Next
        Dim intCount As Integer
        Dim intStraight As Integer
        Dim HighCard As Integer
        HighCard = 14
        For inthand = 0 To 4
            ' HighCard ends as the lowest non-deuce rank. When that is 3, 4 or 5 and an ace is
            ' present, the ace-low straight is counted instead. A,3,4,5,2 gives 1 + 1 + 1 + 1 + 1
            ' = 5.
            If PlayCards(inthand) < HighCard And PlayCards(inthand) > 2 Then
                HighCard = PlayCards(inthand)
            End If

        Next inthand
        intStraight = 1 ' find the lowest card in our hand

        ' In the ace-low case the ace counts for the lowest rank, then 3, 4, 5 and each deuce fill
        ' the rest. Example: A, 4, 5, 2, 2 gives 1 + 1 + 1 + 0 + 2 = 5.
        If HighCard = 3 Or HighCard = 4 Or HighCard = 5 Then
            For inthand = 0 To 4
                If PlayCards(inthand) = 2 Then
                    intCount = 1
                    Exit For
                End If
            Next inthand
            For inthand = 0 To 4
                If PlayCards(inthand) = 14 Then
                    intCount = 2
                    Exit For
                End If
            Next inthand
            If intCount = 2 Then
                intStraight = 1
                For inthand = 0 To 4
                    If PlayCards(inthand) = 4 Then
                        intStraight = intStraight + 1
                        Exit For
                    End If
                Next inthand
                For inthand = 0 To 4
                    If PlayCards(inthand) = 5 Then
                        intStraight = intStraight + 1
                        Exit For
                    End If
                Next inthand
                For inthand = 0 To 4
                    If PlayCards(inthand) = 3 Then
                        intStraight = intStraight + 1
                        Exit For
                    End If
                Next inthand
                For inthand = 0 To 4
                    If PlayCards(inthand) = 2 Then
                        intStraight = intStraight + 1
                    End If
                Next inthand
                GoTo 3
            End If
        End If

        intStraight = 1
        For inthand = 0 To 4
            If PlayCards(inthand) = HighCard + 1 Then
                intStraight = intStraight + 1
                Exit For
            End If
        Next inthand
        For inthand = 0 To 4
            If PlayCards(inthand) = HighCard + 2 Then
                intStraight = intStraight + 1
                Exit For
            End If
        Next inthand
        For inthand = 0 To 4
            If PlayCards(inthand) = HighCard + 3 Then
                intStraight = intStraight + 1
                Exit For
            End If
        Next inthand
        For inthand = 0 To 4
            If PlayCards(inthand) = HighCard + 4 Then
                intStraight = intStraight + 1
                Exit For
            End If
        Next inthand
        For inthand = 0 To 4
            If PlayCards(inthand) = 2 Then
                intStraight = intStraight + 1
            End If
        Next inthand
3:      If intStraight = 5 Then
            blnStraight = True
            blnWin = True
        End If
    End Sub
    ''' <summary>
    ''' Shows a random one of the eight jackpot images on each tick, since Int(8 * Rnd()) gives 0 to
    ''' 7. PayMe starts the timer on a jackpot, and the deal and bet presses stop it.
    ''' </summary>
    Private Sub PokerTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles PokerTimer.Tick
        Dim iValue As Int32
        iValue = Int((8 * Rnd()) + 0)
        LowerJackpotPic.Image = LowerJackpotImage(iValue)
    End Sub


    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Button1_Click_1(ByVal sender As Object, ByVal e As EventArgs)
        If bSoundEnabled = True Then
            PlaySound("0_rcs.dat")

        End If
    End Sub
    ''' <summary>
    ''' Matches a flush that is also a straight and folds both flags into blnStraightFlush. A flush
    ''' without a straight clears the flush, straight and win flags, so later checks in
    ''' Winning_Hands start from scratch.
    ''' </summary>
    Private Sub Winning_StraightFlush()
        On Error Resume Next
        Call Winning_BlnFlush()
        If blnFlush = True Then
            Call Winning_Straight()
            If blnStraight = True Then
                blnStraightFlush = True
                blnWin = True
                blnFlush = False
                blnStraight = False
            Else
                blnFlush = False
                blnStraight = False
                blnWin = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears the win flag and every hand flag.
    ''' </summary>
    Private Sub Flash()
        On Error Resume Next
        blnWin = False
        blnKind3 = False
        blnFlush = False
        blnKind5 = False
        blnStraight = False
        blnKind4 = False
        blnRoyalFlush = False
        blnRoyalDuece = False
        blnFullHouse = False
        blnStraightFlush = False

    End Sub

    ''' <summary>
    ''' Matches a flush with deuces wild. The first non-deuce card sets the suit, and each card
    ''' counts if it has that suit or is a deuce. A deck has at most four deuces, so the skip loop
    ''' always stops on a real card.
    ''' </summary>
    Private Sub Winning_BlnFlush()
        On Error Resume Next
        inthand = 0
        Do While PlayCards(inthand) = 2
            inthand = inthand + 1
        Loop
        Dim intSuit1 As Integer
        If PlaySuites(inthand) = 1 Then intSuit1 = 1
        If PlaySuites(inthand) = 2 Then intSuit1 = 2
        If PlaySuites(inthand) = 3 Then intSuit1 = 3
        If PlaySuites(inthand) = 4 Then intSuit1 = 4
        Dim intCard As Integer
        Dim intCount As Integer
        For intCard = 0 To 4
            If PlaySuites(intCard) = intSuit1 Or PlayCards(intCard) = 2 Then intCount = intCount + 1
        Next intCard
        If intCount = 5 Then
            blnFlush = True
            blnWin = True
        End If
    End Sub
    ''' <summary>
    ''' Adds each of the five ranks to its counter field, from two to ace. The counters accumulate
    ''' across calls, which is why CheckForHandsDW zeroes them after each evaluation.
    ''' </summary>
    Private Sub Numof_Cards()
        On Error Resume Next
        Dim intResCard As Integer
        Dim intCard As Integer
        Dim intCardValue As Integer
        For inthand = 0 To 4
            Select Case PlayCards(inthand)
                Case 13
                    king = king + 1
                    If king = 2 Then intResCard = 13
                Case 12
                    queen = queen + 1
                    If queen = 2 Then intResCard = 12
                Case 11
                    jack = jack + 1
                    If jack = 2 Then intResCard = 11
                Case 10
                    ten = ten + 1
                    If ten = 2 Then intResCard = 10
                Case 9
                    nine = nine + 1
                    If nine = 2 Then intResCard = 9
                Case 8
                    eight = eight + 1
                    If eight = 2 Then intResCard = 8
                Case 7
                    seven = seven + 1
                    If seven = 2 Then intResCard = 7
                Case 6
                    six = six + 1
                    If six = 2 Then intResCard = 6
                Case 5
                    five = five + 1
                    If five = 2 Then intResCard = 5
                Case 4
                    four = four + 1
                    If four = 2 Then intResCard = 4
                Case 3
                    three = three + 1
                    If three = 2 Then intResCard = 3
                Case 2
                    two = two + 1
                    intResCard = 2
                Case 14
                    ace = ace + 1
                    If ace = 2 Then intResCard = 14
            End Select
            If intResCard >= 1 Then
                intCard = 0
                Do
                    intCardValue = PlayCards(intCard)
                    intCard = intCard + 1
                Loop Until intCard > 4
            End If
        Next inthand
    End Sub
    ''' <summary>
    ''' Matches four of a kind with deuces, where some rank's count plus the deuces reaches 4.
    ''' Example: two queens and two deuces.
    ''' </summary>
    Private Sub Winning_BlnKind4()
        On Error Resume Next
        Dim intCount As Integer
        If ace + two >= 4 Then intCount = intCount + 1
        If king + two >= 4 Then intCount = intCount + 1
        If queen + two >= 4 Then intCount = intCount + 1
        If jack + two >= 4 Then intCount = intCount + 1
        If ten + two >= 4 Then intCount = intCount + 1
        If nine + two >= 4 Then intCount = intCount + 1
        If eight + two >= 4 Then intCount = intCount + 1
        If seven + two >= 4 Then intCount = intCount + 1
        If six + two >= 4 Then intCount = intCount + 1
        If five + two >= 4 Then intCount = intCount + 1
        If four + two >= 4 Then intCount = intCount + 1
        If three + two >= 4 Then intCount = intCount + 1
        If intCount >= 1 Then
            blnKind4 = True
            blnWin = True
            blnFlush = False
        End If
    End Sub

    ''' <summary>
    ''' Matches three of a kind with deuces, where some rank's count plus the deuces reaches 3.
    ''' Example: 9, 9, 2 with two other cards.
    ''' </summary>
    Private Sub Winning_BlnKind3()
        On Error Resume Next
        Dim intCount As Integer
        If ace + two >= 3 Then intCount = intCount + 1
        If king + two >= 3 Then intCount = intCount + 1
        If queen + two >= 3 Then intCount = intCount + 1
        If jack + two >= 3 Then intCount = intCount + 1
        If ten + two >= 3 Then intCount = intCount + 1
        If nine + two >= 3 Then intCount = intCount + 1
        If eight + two >= 3 Then intCount = intCount + 1
        If seven + two >= 3 Then intCount = intCount + 1
        If six + two >= 3 Then intCount = intCount + 1
        If five + two >= 3 Then intCount = intCount + 1
        If four + two >= 3 Then intCount = intCount + 1
        If three + two >= 3 Then intCount = intCount + 1
        If intCount >= 1 Then
            blnKind3 = True
            blnFlush = False
            blnWin = True
        End If
    End Sub

    ''' <summary>
    ''' Shows the pressed draw image during a hand and the pressed deal image between hands.
    ''' </summary>
    Private Sub DealButton_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles DealButton.MouseDown
        If TurnOver = False Then
            DealButton.Image = My.Resources.pkdrawdon
        Else
            DealButton.Image = My.Resources.pkdealdown
        End If
    End Sub

    Private Sub BetUpButton_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BetUpButton.MouseDown
        BetUpButton.Image = My.Resources.pkbetupdown
    End Sub

    Private Sub BetUpButton_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BetUpButton.MouseUp
        ' Relights bet up if the next bet stays within 5, or within 20 on LSPoker and DWPoker.
        ' Example: an LSPoker bet of 20 gives 21, which fails both tests, so the image is cleared.
        If (PlayersBet + 1) < 6 Or ((GameNumber = LSPoker Or GameNumber = DWPoker) And (PlayersBet + 1) < 21) Then

            BetUpButton.Image = My.Resources.pkbetuplit
        Else
            BetUpButton.Image = Nothing
        End If
    End Sub

    Private Sub BetDownButton_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BetDownButton.MouseUp

        ' Relights bet down only while a bet of at least 1 would remain after lowering.
        If (PlayersBet - 1) >= 1 Then

            BetDownButton.Image = My.Resources.pkbetdownlit
        Else
            BetDownButton.Image = Nothing
        End If
    End Sub

    Private Sub BetDownButton_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BetDownButton.MouseDown
        BetDownButton.Image = My.Resources.pkbetdowndown
    End Sub

    Private Sub StandButton_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles StandButton.MouseDown
        StandButton.Image = My.Resources.pkstanddown
    End Sub

    Private Sub StandButton_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles StandButton.MouseUp
        StandButton.Image = Nothing
    End Sub
    ''' <summary>
    ''' For LPoker and DWPoker, copies the game totals into the stats object and the saved settings.
    ''' It then resets the round state and shows LoaderFrm. LSPoker totals are not saved.
    ''' </summary>
    Private Sub Classic_FrmPoker_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        Select Case GameNumber
            Case LPoker
                LPokerStats.dTotalPokerWon = TotalPokerWon
                LPokerStats.dTotalPokerLost = TotalPokerLost
                LPokerStats.dTotalBoardsDealt = TotalPokerDealt

                My.Settings.LTotalPokerWon = LPokerStats.dTotalPokerWon
                My.Settings.LTotalPokerLost = LPokerStats.dTotalPokerLost
                My.Settings.LTotalPokerDealt = LPokerStats.dTotalBoardsDealt
                My.Settings.Save()
            Case DWPoker
                DWPokerStats.dTotalPokerWon = TotalPokerWon
                DWPokerStats.dTotalPokerLost = TotalPokerLost
                DWPokerStats.dTotalBoardsDealt = TotalPokerDealt

                My.Settings.DWTotalPokerWon = DWPokerStats.dTotalPokerWon
                My.Settings.DWTotalPokerLost = DWPokerStats.dTotalPokerLost
                My.Settings.DWTotalPokerDealt = DWPokerStats.dTotalBoardsDealt
                My.Settings.Save()
            Case LSPoker

        End Select
        Classic = False
        TurnOver = True
        GameStarted = False
        NewGame = True
        PlayersBet = 0
        LoaderFrm.Show()
        LoaderFrm.Update()
    End Sub

    ''' <summary>
    ''' Space sets bPayNow, which FinishPay checks at each step to end the credit count early.
    ''' Shuffle clears it for the next hand.
    ''' </summary>
    Private Sub Classic_FrmPoker_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Space Then
            bPayNow = True
        End If
    End Sub

    Private Sub Classic_FrmPoker_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
    End Sub


End Class
