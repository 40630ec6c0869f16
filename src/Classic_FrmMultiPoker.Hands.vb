' Plays a round of multi-hand draw poker with one main hand and a row of small hands, each dealt
' from its own shuffled deck; cards of value 40 are wild. DealDrawButton_Click drives two phases
' through the shared TurnOver flag. While it is True, a click charges one bet per hand and
' RemoteDeal shuffles and shows the main hand. While it is False, the player toggles holds with
' MainCard_ClickRemote, and the next click makes RemoteDeal draw, score every hand with
' CheckForHands and pay through PayMe and FinishPay. The scoring routines sort the shared
' PlayCards and PlaySuites rows in place and restore them, and results pass through shared fields
' (Won, PayID, IsFlush, WildCard, WildCount, RoyalHigh), so the call order CheckForFlush,
' CheckForPairs, NewCheckStraight, CheckForRoyal matters. The main hand is addressed as row
' iNumberOfDecks in some places and as row 49 in others, so the code relies on the two being
' equal.
Partial Public Class Classic_FrmMultiPoker
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A bet below 1 makes the click do nothing. When TurnOver is True a new round starts, and the
    ''' stake is one bet per hand, PlayersBet times (iNumberOfDecks + 1); a bet of 5 with
    ''' iNumberOfDecks 49 costs 250. If credits are short, the buttons are re-enabled and nothing is
    ''' dealt; a stake exactly equal to the credits is accepted. When TurnOver is False nothing is
    ''' charged and the click only makes RemoteDeal draw.
    ''' </summary>
    Private Sub DealDrawButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DealDrawButton.Click
        Dim D, F As Integer
        Dim AutoIncrement As Double
        If PlayersBet >= 1 Then
            DisableButtons()
            DisplayCaption.Text = ""
            If TurnOver = True Then
                ' Per-type counts and totals start from zero each round. The nine displays hidden
                ' below are indexed by PayID values 0 to 8, and PayME shows them again for each
                ' hand type it pays.
                Array.Clear(iCountPerHand, 0, iCountPerHand.Length)
                Array.Clear(dPerHandPay, 0, dPerHandPay.Length)
                BigDisplay.Image = Nothing
                For D = 0 To 8
                    HandDisplays(D).Visible = False
                    HandDisplayNumbers(D).Visible = False
                    HandDisplayAmount(D).Visible = False
                Next D
                DealDrawButton.Image = My.Resources.MP_draw_copy
                PlayersWinLabel.Text = ""
                If PlayersBet * (iNumberOfDecks + 1) > dPokerCredits Then
                    EnableButtons()
                    Exit Sub
                Else
                    dPokerCredits -= (PlayersBet * (iNumberOfDecks + 1))
                    ' The statistic totals scale the stake by game. Game 11 records it times 4,
                    ' game 12 as is, game 13 divided by 100 and then by 0.25 (times 0.04), and
                    ' game 14 divided by 20 and then by 0.25 (times 0.2). A stake of 250 records
                    ' 1000, 250, 10 or 50. dPokerCredits itself is charged unscaled, and PayMe
                    ' scales winnings by the same factors.
                    Select Case GameNumber
                        Case 11
                            TotalPokerLost += ((PlayersBet * (iNumberOfDecks + 1)) * 4)
                            TotalPokerDealt += 1
                            dTotalLost += ((PlayersBet * (iNumberOfDecks + 1)) * 4)
                        Case 12
                            TotalPokerLost += (PlayersBet * (iNumberOfDecks + 1))
                            TotalPokerDealt += 1
                            dTotalLost += (PlayersBet * (iNumberOfDecks + 1))
                        Case 13
                            AutoIncrement = PlayersBet * (iNumberOfDecks + 1)
                            AutoIncrement /= 100
                            AutoIncrement /= 0.25
                            TotalPokerLost += AutoIncrement
                            TotalPokerDealt += 1
                            dTotalLost += AutoIncrement
                        Case 14
                            AutoIncrement = PlayersBet * (iNumberOfDecks + 1)
                            AutoIncrement /= 20
                            AutoIncrement /= 0.25
                            TotalPokerLost += AutoIncrement
                            TotalPokerDealt += 1
                            dTotalLost += AutoIncrement
                    End Select
                    dTotalDealt += 1
                    PlayersCashLabel.Text = Format((dPokerCredits * iMultiplier), "$###,###,##0.00")
                End If
                ' Only the main hand's five cards are turned face down here; RemoteDeal covers the
                ' small hands.
                For D = 0 To 4
                    ResetBacks(D)
                Next D
                ' Holds are cleared for every hand so none carry over from the previous round.
                Array.Clear(DrawHold, 0, DrawHold.Length)
            End If
            NewGame = False
            RemoteDeal()
            WriteCurrentCredit()
            ' The label is refreshed after RemoteDeal because PayMe may have added winnings, and
            ' PayMe does not update this label for game 14.
            PlayersCashLabel.Text = Format((dPokerCredits * iMultiplier), "$###,###,##0.00")
        End If
    End Sub
    ''' <summary>
    ''' Each call pauses for lMultiSpeed, so the speed setting paces the card animation.
    ''' </summary>
    Private Sub ResetBacks(ByVal card As Integer)
        ImgCards(iNumberOfDecks, card).image = My.Resources.MP_CardBackBig
        delay(lMultiSpeed)
    End Sub
    ''' <summary>
    ''' With TurnOver True this deals: it shuffles every deck, shows the main hand face up and the
    ''' small hands face down, scores the main hand for display and returns to wait for holds.
    ''' Otherwise it draws: non-held cards of every hand are replaced from further down that hand's
    ''' own deck, every hand is rescored, PayMe pays, and the round is marked over.
    ''' </summary>
    Private Sub RemoteDeal()
        Dim Y As Integer
        Dim card As Integer
        If TurnOver = True Then
            Shuffle()
            ' Invalidate followed by Update repaints that region at once, before the cards change.
            Invalidate(rBackRedraw)
            Update()
            Array.Clear(HandValue, 0, HandValue.Length)
            Array.Clear(DecksWon, 0, DecksWon.Length)
            Dim HandArray(iNumberOfDecks, 4) As Object

            ' Rows below iNumberOfDecks are the small hands, and they stay face down until the
            ' draw.
            For Y = 0 To iNumberOfDecks - 1
                For card = 0 To 4
                    RotateCards(Y, card)
                Next card
            Next Y

            ' The main hand is dealt from positions 0 to 4 of its own deck.
            For card = 0 To 4
                RotateBigCards(49, card)
            Next card
            ' TurnOver goes False before scoring, so CheckForHands clears Won after the main hand
            ' and MainCard_ClickRemote starts accepting holds.
            TurnOver = False

            ' Scoring the main hand here only sets its BigDisplay image; HandValue and DecksWon
            ' are cleared again before any payment.
            CheckForHands(iNumberOfDecks)
            DisplayCaption.Text = "TOUCH TO HOLD CARDS THEN TOUCH DRAW"

            For card = 0 To 4
                MainCard(card).Enabled = True
            Next card
            DealDrawButton.Enabled = True


            Exit Sub
        End If

        Dim AA As Integer

        BigDisplay.Image = Nothing

        For card = 0 To 4
            If Not DrawHold(iNumberOfDecks, card) = True Then
                ResetBacks(card)
            End If
        Next card

        ' Positions 0 to 4 of each deck were the dealt cards, so replacements start at position 5.
        ' BaseAdvance is set once per draw, and DrawnCards raises it each time it skips a held
        ' duplicate.
        BaseAdvance = 5

        ' Held main-hand cards are collected so DrawnCards can skip them. Each small hand has its
        ' own shuffled deck, so a held card copied into it may also lie further down that deck.
        ' Cards held in an earlier round are cleared first.
        Array.Clear(HeldValue, 0, HeldValue.Length)
        Array.Clear(HeldSuite, 0, HeldSuite.Length)
        For card = 0 To 4
            If DrawHold(49, card) = True Then
                HeldValue(AA) = CardValues(49, card)
                HeldSuite(AA) = CardSuites(49, card)
                AA += 1
            End If
        Next card

        ' The loop runs through row iNumberOfDecks, so the main hand is drawn too; held slots keep
        ' the cards copied into them.
        For Y = 0 To iNumberOfDecks
            delay(lMultiSpeed)
            For card = 0 To 4
                If Not DrawHold(Y, card) Then
                    ' The dealt card is stored first, and DrawnCards then overwrites it with the
                    ' replacement.
                    PlayCards(Y, card) = CardValues(Y, card)
                    PlaySuites(Y, card) = CardSuites(Y, card)
                    DrawnCards(Y, card)
                    If Y = iNumberOfDecks Then
                        delay(lMultiSpeed)
                    End If
                End If
            Next card
        Next Y

        ' The dealt main hand's score is cleared, so only the final hands are paid.
        Array.Clear(HandValue, 0, HandValue.Length)
        Array.Clear(DecksWon, 0, DecksWon.Length)
        For Y = 0 To iNumberOfDecks
            CheckForHands(Y)
        Next Y
        ' TurnOver returns to True here, so the next click on DealDrawButton charges the stake and
        ' deals a new round.
        TurnOver = True
        If TurnOver Then PayMe()

        ' Holds are hidden and the main cards disabled until the next deal enables them.
        For card = 0 To 4
            HoldPic(card).Visible = False
            MainCard(card).Enabled = False
        Next card

        DealDrawButton.Image = My.Resources.MP_deal_copy
        EnableButtons()
        DisplayCaption.Text = "GAME OVER"
    End Sub
    ''' <summary>
    ''' Fills slot card of hand z from position card + BaseAdvance, skipping any card whose value
    ''' and suit both equal a held main card. Held cards were copied into the small hands and may
    ''' also lie lower in their decks. GoTo restarts the scan after each skip, so consecutive held
    ''' copies are all passed over. Cleared HeldValue slots hold 0, which CardValue never produces
    ''' (values are 2 to 14 or 40), so those slots match nothing. Example: slot 2 with BaseAdvance 5
    ''' reads position 7; if that card is held, position 8 is used instead.
    ''' </summary>
    Private Sub DrawnCards(ByVal z As Integer, ByVal card As Integer)
START_LINE:
        For K1 As Integer = 0 To 4
            If CardValues(z, card + BaseAdvance) = HeldValue(K1) And CardSuites(z, card + BaseAdvance) = HeldSuite(K1) Then
                BaseAdvance += 1
                GoTo START_LINE
            End If
        Next K1
        ImgCards(z, card).image = Smalllist.Images(Deck(z, card + BaseAdvance))
        PlayCards(z, card) = CardValues(z, card + BaseAdvance)
        PlaySuites(z, card) = CardSuites(z, card + BaseAdvance)

        ' The main hand ignores BaseAdvance and takes position card + 5 with large images. Its
        ' held cards came from positions 0 to 4 of its own deck, so positions 5 to 9 supply its
        ' replacements.
        If z = 49 Then
            ImgCards(z, card).image = BigList.Images(Deck(z, card + 5))
            PlayCards(z, card) = CardValues(z, card + 5)
            PlaySuites(z, card) = CardSuites(z, card + 5)
        End If
    End Sub
    ''' <summary>
    ''' Pays every row from 0 to 49 that DecksWon flags, using HandValue (the PayID, 0 to 8) as the
    ''' index into PayScale and the per-type tallies. A win is PayScale(HandValue) times PlayersBet,
    ''' so an entry of 4 with a bet of 5 pays 20. PayID 8 with a bet above 7 instead sets
    ''' bPokerJackpot and leaves AmountWon at zero, so FinishPay counts nothing for that hand and
    ''' runs Timerseconds(3). Winnings are added to dPokerCredits once, after all hands are paid.
    ''' </summary>
    Private Sub PayMe()

        Dim Y As Integer
        For Y = 0 To 49
            If DecksWon(Y) = True Then
                Select Case GameNumber
                    Case 11
                        If HandValue(Y) = 8 And PlayersBet > 7 Then
                            If DecksWon(Y) = True Then
                                bPokerJackpot = True
                            End If
                        Else
                            AmountWon(Y) = PayScale(HandValue(Y)) * PlayersBet
                        End If
                        dPerHandPay(HandValue(Y)) += AmountWon(Y)
                        iCountPerHand(HandValue(Y)) += 1
                        HandDisplayNumbers(HandValue(Y)).Visible = True
                        HandDisplayNumbers(HandValue(Y)).Text = iCountPerHand(HandValue(Y))
                        ' Game 11 shows the per-type total without iMultiplier; games 12 to 14
                        ' multiply by it.
                        HandDisplayAmount(HandValue(Y)).Text = Format((dPerHandPay(HandValue(Y))), "$###,###,##0.00")
                        HandDisplayAmount(HandValue(Y)).Visible = True
                        HandDisplays(HandValue(Y)).Visible = True
                    Case 12
                        If HandValue(Y) = 8 And PlayersBet > 7 Then
                            If DecksWon(Y) = True Then
                                bPokerJackpot = True
                            End If
                        Else

                            AmountWon(Y) = PayScale(HandValue(Y)) * PlayersBet
                        End If
                        dPerHandPay(HandValue(Y)) += AmountWon(Y)
                        iCountPerHand(HandValue(Y)) += 1
                        HandDisplayNumbers(HandValue(Y)).Visible = True
                        HandDisplayNumbers(HandValue(Y)).Text = iCountPerHand(HandValue(Y))
                        HandDisplayAmount(HandValue(Y)).Text = Format((dPerHandPay(HandValue(Y)) * iMultiplier), "$###,###,##0.00")
                        HandDisplayAmount(HandValue(Y)).Visible = True
                        HandDisplays(HandValue(Y)).Visible = True
                    Case 13
                        If HandValue(Y) = 8 And PlayersBet > 7 Then
                            If DecksWon(Y) = True Then
                                bPokerJackpot = True
                            End If
                        Else
                            AmountWon(Y) = PayScale(HandValue(Y)) * PlayersBet
                        End If
                        dPerHandPay(HandValue(Y)) += AmountWon(Y)
                        iCountPerHand(HandValue(Y)) += 1
                        HandDisplayNumbers(HandValue(Y)).Visible = True
                        HandDisplayNumbers(HandValue(Y)).Text = iCountPerHand(HandValue(Y))
                        HandDisplayAmount(HandValue(Y)).Text = Format((dPerHandPay(HandValue(Y)) * iMultiplier), "$###,###,##0.00")
                        HandDisplayAmount(HandValue(Y)).Visible = True
                        HandDisplays(HandValue(Y)).Visible = True
                    Case 14
                        If HandValue(Y) = 8 And PlayersBet > 7 Then
                            If DecksWon(Y) = True Then
                                bPokerJackpot = True
                            End If
                        Else
                            AmountWon(Y) = PayScale(HandValue(Y)) * PlayersBet
                        End If
                        dPerHandPay(HandValue(Y)) += AmountWon(Y)
                        iCountPerHand(HandValue(Y)) += 1
                        HandDisplayNumbers(HandValue(Y)).Visible = True
                        HandDisplayNumbers(HandValue(Y)).Text = iCountPerHand(HandValue(Y))
                        HandDisplayAmount(HandValue(Y)).Text = Format((dPerHandPay(HandValue(Y)) * iMultiplier), "$###,###,##0.00")
                        HandDisplayAmount(HandValue(Y)).Visible = True
                        HandDisplays(HandValue(Y)).Visible = True
                End Select


                ' FinishPay adds this hand's win into dTotalPayout and animates the count.
                FinishPay(Y)
                delay(lMultiSpeed)
            End If
        Next Y
        dPokerCredits += dTotalPayout


        ' Game 14 is not refreshed here; DealDrawButton_Click updates the label after RemoteDeal
        ' returns.
        Select Case GameNumber
            Case 11
                PlayersCashLabel.Text = Format((dPokerCredits * iMultiplier), "$###,###,##0.00")
            Case 12
                PlayersCashLabel.Text = Format((dPokerCredits * iMultiplier), "$###,###,##0.00")
            Case 13
                PlayersCashLabel.Text = Format((dPokerCredits * iMultiplier), "$###,###,##0.00")
        End Select


        ' Winnings enter the statistics with the same per-game scaling that DealDrawButton_Click
        ' applies to the stake.
        Select Case GameNumber
            Case 11
                TotalPokerWon += (dTotalPayout * 4)
                dTotalWon += (dTotalPayout * 4)
            Case 12
                TotalPokerWon += dTotalPayout
                dTotalWon += dTotalPayout
            Case 13
                Dim ab As Double
                ab = dTotalPayout / 100
                ab /= 0.25
                TotalPokerWon += ab
                dTotalWon += ab
            Case 14
                Dim ba As Double
                ba = dTotalPayout / 20
                ba /= 0.25
                TotalPokerWon += ba
                dTotalWon += ba
        End Select
        ' Clearing these lets the next round start from zero, and resetting RoyalHigh gives the
        ' next round's CheckForRoyal a fresh start.
        Array.Clear(AmountWon, 0, AmountWon.Length)
        dTotalPayout = 0
        RoyalHigh = 0
    End Sub
    ''' <summary>
    ''' Each small hand (row below 49) gets a HighlightBox, chosen by its PayID, drawn at its
    ''' Xholder/YHolder position. The main hand's result is shown through BigDisplay instead.
    ''' </summary>
    Private Sub FinishPay(ByVal Y As Integer)
        Dim t As Integer
        If Y < 49 Then
            rBoxLocation.X = Xholder(Y)
            rBoxLocation.Y = YHolder(Y)
            CreateGraphics.DrawImageUnscaledAndClipped(HighlightBox(HandValue(Y)), rBoxLocation)
        End If
        ' The win is counted into dTotalPayout one unit per step, with delay(30) between steps and
        ' DoEvents letting the label repaint. An AmountWon of 20 takes 20 steps, and zero takes
        ' none.
        For t = 0 To AmountWon(Y) - 1
            Application.DoEvents()
            dTotalPayout += 1
            Select Case GameNumber
                Case 11
                    PlayersWinLabel.Text = Format((dTotalPayout * iMultiplier), "$###,###,##0.00")
                    delay(30)
                Case 12
                    PlayersWinLabel.Text = Format((dTotalPayout * iMultiplier), "$###,###,##0.00")
                    delay(30)
                Case 13
                    PlayersWinLabel.Text = Format((dTotalPayout * iMultiplier), "$###,###,##0.00")
                    delay(30)
                Case 14
                    PlayersWinLabel.Text = Format((dTotalPayout * iMultiplier), "$###,###,##0.00")
                    delay(30)
            End Select
        Next
        ' Won and the jackpot flag are cleared for each hand, so a jackpot on one hand does not
        ' trigger again on the next.
        Won = False
        If bPokerJackpot Then Timerseconds(3)
        bPokerJackpot = False
    End Sub
    ''' <summary>
    ''' Every row from 0 to iNumberOfDecks gets its own permutation of IDs 0 to DeckOption, and
    ''' CardValues and CardSuites are then filled from it. TurnOver is set True here, and RemoteDeal
    ''' sets it False after dealing.
    ''' </summary>
    Private Sub Shuffle()
        Dim A, L, S1, INCT As Integer
        TurnOver = True
        Dim ShuffleDeck(DeckOption) As Integer
        For INCT = 0 To iNumberOfDecks
            A = DeckOption
            For L = 0 To A
                ShuffleDeck(L) = L
            Next L
            ' This picks a random unplaced ID from the pool 0 to A and moves the last pool entry
            ' into the gap, so every ID is placed exactly once. Rnd() is below 1, so S1 ranges
            ' from 0 to A.
            Do While A >= 0
                S1 = Int((A + 1) * Rnd())
                ' Positions fill from 0 upward: the first pick, made while A equals DeckOption,
                ' lands in position 0.
                Deck(INCT, DeckOption - A) = ShuffleDeck(S1)
                ShuffleDeck(S1) = ShuffleDeck(A)
                A -= 1
            Loop

            For L = 0 To DeckOption
                ' Adding 102 lines deck ID 0 up with the start of CardValue's first range.
                CardValue(INCT, Deck(INCT, L) + 102, L)

            Next L

        Next INCT
    End Sub
    ''' <summary>
    ''' Maps an ID to a value and suit. IDs 102 to 153 give suits 0 to 3 with values 2 to 14, and
    ''' IDs 154 and 155 give wild cards with value 40 and suit 4. Example: deck ID 12 becomes 114,
    ''' which is value 14 in suit 0; deck ID 13 becomes 115, which is value 2 in suit 1. An ID
    ''' outside 102 to 155 leaves the slot unchanged, so a DeckOption of 53 includes both wild cards
    ''' and a DeckOption of 51 includes none.
    ''' </summary>
    Private Sub CardValue(ByVal Y As Integer, ByVal ID As Integer, ByVal Arrayholder As Integer)
        Dim K As Integer
        Select Case ID
            Case 102 To 114
                K = ID - 100
                CardValues(Y, Arrayholder) = K
                CardSuites(Y, Arrayholder) = 0
            Case 115 To 127
                K = ID - 113
                CardValues(Y, Arrayholder) = K
                CardSuites(Y, Arrayholder) = 1
            Case 128 To 140
                K = ID - 126
                CardValues(Y, Arrayholder) = K
                CardSuites(Y, Arrayholder) = 2
            Case 141 To 153
                K = ID - 139
                CardValues(Y, Arrayholder) = K
                CardSuites(Y, Arrayholder) = 3
            Case 154 To 155
                K = 40
                CardValues(Y, Arrayholder) = K
                CardSuites(Y, Arrayholder) = 4
        End Select
    End Sub
    ''' <summary>
    ''' Shows the small face-down back and leaves the card values untouched.
    ''' </summary>
    Private Sub RotateCards(ByVal Y As Integer, ByVal card As Integer)
        ImgCards(Y, card).image = My.Resources.MP_cardbacksmall_copy
    End Sub
    ''' <summary>
    ''' Copies the card at deck position card into the play arrays, so the dealt hand is the first
    ''' five positions of the deck.
    ''' </summary>
    Private Sub RotateBigCards(ByVal Y As Integer, ByVal card As Integer)
        ImgCards(Y, card).image = BigList.Images(Deck(Y, card))
        PlayCards(Y, card) = CardValues(Y, card)
        PlaySuites(Y, card) = CardSuites(Y, card)
    End Sub
    ''' <summary>
    ''' Also sets WildCard and WildCount, which CheckForPairs reads before resetting them. Wild suit
    ''' 4 is the highest, so wild cards sort to the end. Two wilds need three matching suits, one
    ''' wild needs four, and no wild needs all five. Example: suits 1,1,1,4,4 make a flush, but
    ''' 1,1,1,2,4 do not. The result stays False unless one of the branches sets it.
    ''' </summary>
    Private Function CheckForFlush(ByVal z As Integer) As Boolean
        Dim J, K, TempSuit As Integer
        WildCard = False
        WildCount = 0
        For J = 0 To 4
            TempPlaySuites(z, J) = PlaySuites(z, J)
            If PlayCards(z, J) = 40 Then
                WildCard = True
                WildCount += 1
            End If
        Next J
        ' Comparing every J with every K and swapping whenever PlaySuites(J) is lower leaves the
        ' five suits in ascending order.
        For J = 0 To 4
            For K = 0 To 4
                If PlaySuites(z, J) < PlaySuites(z, K) Then
                    TempSuit = PlaySuites(z, J)
                    PlaySuites(z, J) = PlaySuites(z, K)
                    PlaySuites(z, K) = TempSuit
                End If
            Next K
        Next J
        If PlaySuites(z, 0) = PlaySuites(z, 1) AndAlso PlaySuites(z, 1) = PlaySuites(z, 2) Then
            If WildCount > 1 Then
                CheckForFlush = True
            Else
                If PlaySuites(z, 2) = PlaySuites(z, 3) Then
                    If WildCard Then
                        CheckForFlush = True
                    Else
                        If PlaySuites(z, 3) = PlaySuites(z, 4) Then
                            CheckForFlush = True
                        End If
                    End If
                End If
            End If
        End If

        ' Screen order is restored so the later checks see the cards where they are displayed.
        For J = 0 To 4
            PlaySuites(z, J) = TempPlaySuites(z, J)
        Next J
    End Function
    ''' <summary>
    ''' Each check overwrites PayID: a flush sets 3, CheckForPairs may set 0, 1, 4, 5 or 8, a
    ''' straight then sets 2, a straight that is also a flush sets 6, and a royal sets 7. DecksWon
    ''' and HandValue are written only when some check has set Won.
    ''' </summary>
    Private Sub CheckForHands(ByVal Y As Integer)
        Dim LoopCounter As Object

        ' IsFlush is reset for each hand, because CheckForPairs reads it together with WildCard.
        IsFlush = False
        If CheckForFlush(Y) Then
            PayID = 3
            Won = True
            PayID = 3
            IsFlush = True
        End If


        CheckForPairs(Y)
        If NewCheckStraight(Y) Then
            PayID = 2
            Won = True
            PayID = 2
            If IsFlush Then
                PayID = 6
                Won = True
                PayID = 6
                ' CheckForRoyal only ever sets RoyalHigh to 10 and never lowers it.
                CheckForRoyal(Y)
                ' Changing 10 to 11 at once means a RoyalHigh left from an earlier hand in the
                ' same round never reads as 10, so only the current call can give PayID 7.
                If RoyalHigh = 10 Then
                    RoyalHigh = 11
                    PayID = 7
                    Won = True
                    PayID = 7
                End If
            End If
        End If

        LoopCounter = 0
        For K1 As Integer = 0 To 4
            If PlayCards(Y, K1) = 7 Or PlayCards(Y, K1) = 40 Then
                LoopCounter += 1
            End If
        Next K1

        If Won Then
            DecksWon(Y) = True
            HandValue(Y) = PayID
            ' Only the main hand updates BigDisplay.
            If Y = iNumberOfDecks Then
                BigDisplay.Image = BigDisplayImage(HandValue(Y))
            End If
        End If
        ' RemoteDeal calls this only while TurnOver is False, so Won starts False for the next
        ' hand.
        If Not TurnOver Then Won = False
    End Sub
    ''' <summary>
    ''' Called only for a straight flush, so the lowest sorted card decides. A lowest card of 10
    ''' counts as royal, as does a lowest of 11 with one wild (J, Q, K, A plus the wild). Before
    ''' that, the two lowest cards must be consecutive, or two apart when a wild can fill the gap;
    ''' otherwise it exits with RoyalHigh unchanged.
    ''' </summary>
    Private Sub CheckForRoyal(ByVal z As Integer)
        Dim i, J, Temp As Integer
        WildCard = False
        WildCount = 0
        For i = 0 To 4
            TempPlayCards(z, i) = PlayCards(z, i)
            If PlayCards(z, i) = 40 Then
                WildCard = True
                WildCount += 1
            End If
        Next i
        For i = 0 To 4
            For J = 0 To 4
                If PlayCards(z, i) < PlayCards(z, J) Then
                    Temp = PlayCards(z, i)
                    PlayCards(z, i) = PlayCards(z, J)
                    PlayCards(z, J) = Temp
                End If
            Next J
        Next i
        Dim W As Integer = WildCount
        ' Example: 10, Q, K, A plus a wild has 12 = 10 + 2, so the wild bridges the gap and the
        ' hand still counts.
        If WildCard AndAlso PlayCards(z, 1) = PlayCards(z, 0) + 2 Then
            W = W - 1
        ElseIf PlayCards(z, 1) <> PlayCards(z, 0) + 1 Then
            GoTo ExitSub
        End If
        If PlayCards(z, 0) = 10 Then
            RoyalHigh = 10
        End If
        If WildCard Then
            If PlayCards(z, 0) = 11 Then RoyalHigh = 10
            ' With two wilds, Q, K, A plus the two wilds also counts.
            If WildCount > 1 And PlayCards(z, 0) = 12 Then RoyalHigh = 10
        End If
        ' PlayCards is put back in screen order, as CheckForFlush and CheckForPairs do.
ExitSub:
        For i = 0 To 4
            PlayCards(z, i) = TempPlayCards(z, i)
        Next i
    End Sub
    ''' <summary>
    ''' Finds the lowest card, then adds one for each of the next four values present and one per
    ''' wild; a count of five is a straight. Wilds (40) never become the lowest card because the
    ''' search starts at 14. Example: 10, 11, 12, 13 plus a wild finds 11, 12 and 13 but not 14, and
    ''' the wild brings the count to 5. Example: 14, 2, 3, 4, 5 starts at 2, the ace counts as low
    ''' for 2, and 3, 4 and 5 bring the count to 5.
    ''' </summary>
    Private Function NewCheckStraight(ByVal z As Integer) As Boolean
        Dim J, OpeningCard1, SeqCnt, acefound As Integer

        OpeningCard1 = 14
        For J = 0 To 4
            If PlayCards(z, J) < OpeningCard1 Then OpeningCard1 = PlayCards(z, J)
        Next J

        SeqCnt = 1
        If OpeningCard1 = 2 Then
            For J = 0 To 4
                If PlayCards(z, J) = 14 Then
                    SeqCnt = 2
                    acefound = 1

                    Exit For
                End If
            Next J
        End If


        For J = 0 To 4
            If PlayCards(z, J) = OpeningCard1 + 1 Then
                SeqCnt += 1
                Exit For
            End If
        Next J
        For J = 0 To 4
            If PlayCards(z, J) = OpeningCard1 + 2 Then
                SeqCnt = SeqCnt + 1
                Exit For
            End If
        Next J
        For J = 0 To 4
            If PlayCards(z, J) = OpeningCard1 + 3 Then
                SeqCnt = SeqCnt + 1
                Exit For
            End If
        Next J
        ' When the ace serves as the low card, the fifth value above the start is not needed.
        If acefound = 0 Then
            For J = 0 To 4
                If PlayCards(z, J) = OpeningCard1 + 4 Then
                    SeqCnt = SeqCnt + 1
                    Exit For
                End If
            Next J
        End If
        For J = 0 To 4
            If PlayCards(z, J) = 40 Then
                SeqCnt = SeqCnt + 1
            End If
        Next J

        If SeqCnt = 5 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Scores equal values, with wild cards helping. Results: two pairs give PayID 0, three alike
    ''' give 1, three alike plus a pair give 4, four alike give 5, and cases built from wilds are
    ''' traced further down.
    ''' </summary>
    Private Sub CheckForPairs(ByVal z As Integer)
        Dim J As Integer
        Dim K As Integer
        Dim Temp As Integer
        Dim Num1 As Integer
        Dim twocnt As Integer
        Dim pairfound As Boolean
        Dim pairscount As Integer
        ' For a flush that uses a wild, the wild branches below would replace PayID 3 or clear
        ' Won, so the check is skipped. IsFlush and WildCard here are still the values
        ' CheckForFlush set, since this method resets WildCard only after this line.
        If IsFlush = True And WildCard = True Then Exit Sub
        WildCount = 0
        WildCard = False
        For J = 0 To 4
            TempPlayCards(z, J) = PlayCards(z, J)
            If PlayCards(z, J) = 40 Then
                WildCard = True
                WildCount += 1
            End If
        Next J
        For J = 0 To 4
            For K = 0 To 4
                If PlayCards(z, J) < PlayCards(z, K) Then
                    Temp = PlayCards(z, J)
                    PlayCards(z, J) = PlayCards(z, K)
                    PlayCards(z, K) = Temp
                End If
            Next K
        Next J
        ' After sorting, each card is compared with those after it. A match adds one to Dup at the
        ' first card and replaces the later copy with 20 + K, a value no real card has, so it is
        ' not counted again. Dup(J) is 1 for two alike, 2 for three and 3 for four, and two wilds
        ' (both 40) pair with each other.
        Dim Dup(4) As Integer

        For J = 0 To 4
            For K = 1 + J To 4
                If PlayCards(z, J) = PlayCards(z, K) Then
                    If PlayCards(z, J) > Num1 Then Num1 = PlayCards(z, J)
                    Dup(J) += 1
                    PlayCards(z, K) = 20 + K

                End If
            Next K
        Next J
        ' Examples: 5,5,5,9,40 gives Dup 2 with one wild, so PayID 5; 5,5,5,40,40 gives PayID 8;
        ' three alike with no wild gives PayID 1 and sets pairfound.
        For J = 0 To 4
            If Dup(J) > 0 Then
                Select Case Dup(J)
                    Case 1
                        twocnt += 1
                        pairscount += 1
                    Case 2
                        If WildCard = True Then
                            If WildCount > 1 Then
                                PayID = 8
                                Won = True
                                PayID = 8
                                pairscount += 1
                            Else
                                PayID = 5
                                Won = True
                                PayID = 5
                                pairscount += 2
                            End If
                        Else

                            Won = True
                            PayID = 1
                            pairfound = True
                            pairscount += 1
                        End If
                    Case 3
                        If WildCard Then
                            PayID = 8
                            Won = True
                            PayID = 8
                            pairscount += 1

                        Else
                            PayID = 5
                            Won = True
                            PayID = 5
                            pairscount += 1
                        End If
                    Case 4
                        pairscount += 1
                End Select
            End If
        Next J
        ' Three alike plus a separate pair (5,5,5,9,9) reaches pairscount 2 with twocnt 1 and
        ' pairfound, giving PayID 4.
        If pairscount > 1 And twocnt = 1 And pairfound Then
            PayID = 4
            Won = True
            PayID = 4
        Else
            ' Two pairs with no wild give 0. Two pairs with one wild (5,5,9,9,40) give 4. A pair
            ' plus two wilds (5,5,9,40,40) gives 5.
            If twocnt > 1 Then
                If WildCard Then
                    If WildCount > 1 Then
                        PayID = 5
                        Won = True
                        PayID = 5
                        pairscount += 1
                    Else
                        PayID = 4
                        Won = True
                        PayID = 4
                    End If
                Else
                    PayID = 0
                    Won = True
                End If
            Else
                ' A single pair plus one wild (5,5,9,12,40) gives PayID 1.
                If twocnt > 0 And WildCard Then
                    If WildCount < 2 Then
                        Won = True
                        PayID = 1
                        pairfound = True
                        pairscount += 1
                    End If
                End If
                ' With two wilds and nothing else alike (3,7,9,40,40), the wilds' own pair is
                ' discounted, and the hand then gets PayID 1.
                If WildCount > 1 And pairscount = 1 Then pairscount = 0
                If WildCard Then
                    If pairscount = 0 Then
                        If WildCount > 1 Then
                            Won = True
                            PayID = 1
                            pairfound = True
                            pairscount += 1
                        Else
                            ' With one wild and no match, Won is cleared if any original card is
                            ' from 11 to 14; otherwise Won keeps what earlier checks set.
                            For J = 0 To 4
                                If TempPlayCards(z, J) > 10 And TempPlayCards(z, J) < 15 Then
                                    Won = False
                                    Exit For
                                End If
                            Next J
                        End If
                    End If
                End If
            End If
        End If
        ' Restores screen order, undoing both the sort and the 20 + K marks.
        For J = 0 To 4
            PlayCards(z, J) = TempPlayCards(z, J)
        Next J
    End Sub
    Private Sub MainCard0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainCard0.Click
        MainCard_ClickRemote(0)
    End Sub
    ''' <summary>
    ''' Works only between deal and draw, while TurnOver is False. Holding a main card copies its
    ''' value, suit, deck ID and small image into the same slot of every small hand and marks those
    ''' slots held, so every hand keeps the card through the draw. RemoteDeal then gathers the held
    ''' cards into HeldValue/HeldSuite so DrawnCards can skip them.
    ''' </summary>
    Private Sub MainCard_ClickRemote(ByVal Index As Integer)
        Dim J As Integer
        If TurnOver = True Then Exit Sub
        If DrawHold(49, Index) = False Then
            DrawHold(49, Index) = True
            HoldPic(Index).Visible = True
            For J = 0 To iNumberOfDecks - 1
                DrawHold(J, Index) = True
                PlayCards(J, Index) = PlayCards(49, Index)
                CardValues(J, Index) = PlayCards(49, Index)
                PlaySuites(J, Index) = PlaySuites(49, Index)
                CardSuites(J, Index) = PlaySuites(49, Index)
                Deck(J, Index) = Deck(49, Index)
                ImgCards(J, Index).image = Smalllist.Images(Deck(49, Index))
            Next J
        Else
            ' Releasing marks the slot unheld and shows a back in each small hand. The copied
            ' CardValues and Deck entries stay, but the draw replaces every non-held slot anyway.
            DrawHold(49, Index) = False
            HoldPic(Index).Visible = False
            For J = 0 To iNumberOfDecks - 1
                DrawHold(J, Index) = False
                PlayCards(J, Index) = PlayCards(49, Index)
                PlaySuites(J, Index) = PlaySuites(49, Index)
                ImgCards(J, Index).image = My.Resources.MPsmallback
            Next J
        End If
    End Sub
    Private Sub MainCard1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainCard1.Click
        MainCard_ClickRemote(1)
    End Sub
    Private Sub MainCard2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainCard2.Click
        MainCard_ClickRemote(2)
    End Sub
    Private Sub MainCard3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainCard3.Click
        MainCard_ClickRemote(3)
    End Sub
    Private Sub MainCard4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainCard4.Click
        MainCard_ClickRemote(4)
    End Sub
    ''' <summary>
    ''' Draws HighlightBox(2) at each of the 49 small-hand positions taken from Xholder and YHolder.
    ''' Only the 109 by 40 size of rect matters, because the loop overwrites X and Y.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim X As Integer
        Dim rect As New Rectangle
        rect.Width = 109
        rect.Height = 40
        rect.X = 126
        rect.Y = 54
        BoxCoor.X = 55
        BoxCoor.Y = 55
        BoxCoor.W = 109
        BoxCoor.H = 40
        For X = 0 To 48
            rect.X = Xholder(X)
            rect.Y = YHolder(X)
            CreateGraphics.DrawImageUnscaledAndClipped(HighlightBox(2), rect)
        Next X

    End Sub
    ''' <summary>
    ''' Cycles the setting through 1, 2, 3 and back to 1; an initial 0 becomes 1. lMultiSpeed is the
    ''' pause passed to delay while dealing and drawing, so setting 3 (5) is the fastest and setting
    ''' 1 (180) the slowest.
    ''' </summary>
    Private Sub SpeedButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpeedButton.Click
        iSpeedSetting += 1
        If iSpeedSetting >= 4 Then iSpeedSetting = 1
        Select Case iSpeedSetting
            Case 3
                lMultiSpeed = 5
                SpeedButton.Image = My.Resources.MP_speed3_copy
            Case 2
                lMultiSpeed = 125
                SpeedButton.Image = My.Resources.MP_speed2_copy
            Case 1
                lMultiSpeed = 180
                SpeedButton.Image = My.Resources.MP_speed1_copy
        End Select
    End Sub
End Class
