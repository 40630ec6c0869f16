''' <summary>
''' Drives the four-card keno form the way a player would, starting from the launcher's SevenButton
''' with the speed set to its maximum. MarkCard marks spots on one card at a time, because each Mark
''' Cards click lights the next card. Expected rebuilds a round's net result from the form's own pay
''' table, marks, spot counts and bets, read against the first twenty entries of the shared
''' iDrawNumbers. The tests cover marking, paying, betting limits, auto play, the jackpot path and
''' cash out, and several check dCredits, which all forms share, against the credits label.
''' </summary>
Public Class FourCardTests
    Private Function OpenFourCard() As Global.MegaKenoPlus.FourCard_Frm
        Dim launcher = OpenLauncher()
        Click(launcher.SevenButton)
        Dim fc = Forms.FourCard_Frm
        Assert.True(fc.Visible)
        ' Setting Value from code does not raise the scroll event, so OnScroll is raised by hand
        ' for the form to take up the new speed.
        fc.SpeedControl.Value = fc.SpeedControl.Maximum
        Raise(fc.SpeedControl, "OnScroll")
        Return fc
    End Function

    ''' <summary>
    ''' Marks the spots on the card that Mark Cards lights next.
    ''' </summary>
    Private Sub MarkCard(ByVal fc As Global.MegaKenoPlus.FourCard_Frm, ByVal ParamArray spots() As Integer)
        ' The first MarkCard call in a test marks card 0 and the second marks card 1, as
        ' SpotsAreMarkedOnTwoCards checks.
        Click(fc.MarkCards_Button)
        For Each s In spots
            ' MainPicBox is the single 80-box board, indexed by number; the card receiving the
            ' marks is the one Mark Cards selected.
            ClickShown(DirectCast(Field(fc, "MainPicBox"), PictureBox())(s))
        Next
    End Sub

    ''' <summary>
    ''' Returns the net credit change of one round: each card's bet is subtracted, and a card with
    ''' at least one hit gets bet × pay(spots − 1, hits − 1) back. For example, a 5-spot card with 3
    ''' hits and a bet of 2 adds −2 + 2 × pay(4, 2).
    ''' </summary>
    Private Function Expected(ByVal fc As Form) As Double
        Dim pay = DirectCast(Field(fc, "dPay"), Double(,))
        Dim marked = DirectCast(Field(fc, "bSpotsMarked"), Boolean(,))
        Dim spots = DirectCast(Field(fc, "iTotalSpotsPerCard"), Integer())
        Dim bets = DirectCast(Field(fc, "iAmountBetPerBoard"), Integer())
        Dim total As Double
        For card = 0 To 3
            ' A round draws twenty numbers, so hits are counted only over the first twenty entries
            ' of the shuffled 80.
            Dim hits = Enumerable.Range(0, 20).Count(Function(y) marked(card, iDrawNumbers(y)))
            total -= bets(card)
            ' A card with no bet adds 0 either way, and with zero hits only the bet is lost.
            If hits > 0 Then total += bets(card) * pay(spots(card) - 1, hits - 1)
        Next
        Return total
    End Function

    <Fact>
    Public Sub SpotsAreMarkedOnTwoCards()
        Dim fc = OpenFourCard()
        MarkCard(fc, 1, 45, 3)
        MarkCard(fc, 3, 4)
        Dim marked = DirectCast(Field(fc, "bSpotsMarked"), Boolean(,))
        ' The same number, here 3, can be marked on two cards independently; marking it on card 1
        ' leaves card 0's mark alone.
        Assert.True(marked(0, 1) And marked(0, 45) And marked(0, 3) And marked(1, 3) And marked(1, 4))
        Assert.False(marked(1, 1))
        Assert.Equal(2, DirectCast(Field(fc, "iMarkedTotal"), Integer())(3))
        Assert.Equal("3", fc.SpotsMarkedCards_Label0.Text)
        Assert.Equal("2", fc.SpotsMarkedCards_Label1.Text)
        ' A plain click on a marked spot of the lit card unmarks it and lowers that card's count
        ' from 2 to 1.
        Click(DirectCast(Field(fc, "MainPicBox"), PictureBox())(4))
        Assert.False(marked(1, 4))
        Assert.Equal("1", fc.SpotsMarkedCards_Label1.Text)
    End Sub

    <Fact>
    Public Sub ARoundPaysEachCardByThePayTable()
        Dim fc = OpenFourCard()
        ' Card 0 gets five spots and card 1 two. Each Bet One click adds one to each card with at
        ' least two spots, so two clicks on two cards make the 4 that is shown.
        MarkCard(fc, 0, 1, 2, 3, 4)
        MarkCard(fc, 4, 5, 6)
        Click(fc.BetOne_Button)
        Click(fc.BetOne_Button)
        Assert.Equal(4, CInt(fc.AmountBet_Label.Text))
        Dim before = dCredits
        ' The round runs under PressingSpace, so the Space key, which the delay routine lets
        ' through via bPayNow, cuts the count-ups short.
        PressingSpace(fc, Sub() Click(fc.Start_Button))
        Assert.Equal(before + Expected(fc), dCredits)
        ' The label shows dollars: credits are counted in quarters, so dCredits is divided by 4.
        Assert.Equal(Format(dCredits / 4, "$###,###,###,###,###,##0.00"), fc.Credits_Label.Text)
    End Sub

    <Fact>
    Public Sub ACardWithOneSpotTakesNoBet()
        Dim fc = OpenFourCard()
        ' With only one spot on card 0 Bet One stays disabled; once card 1 has two spots, the bet
        ' goes to card 1 alone, giving {0, 1, 0, 0}.
        MarkCard(fc, 7)
        Assert.False(fc.BetOne_Button.Enabled)
        MarkCard(fc, 8, 9)
        Click(fc.BetOne_Button)
        Dim bets = DirectCast(Field(fc, "iAmountBetPerBoard"), Integer())
        Assert.Equal({0, 1, 0, 0}, bets)
    End Sub

    <Fact>
    Public Sub AutoPlayRunsTheRoundsShownAndLeavesTheCardsToBeMarked()
        Dim fc = OpenFourCard()
        MarkCard(fc, 10, 11, 12)
        Click(fc.BetOne_Button)
        ' Six credits at a bet of one leave five rounds; the dialog offers half of them.
        dCredits = 6
        Dim offered As String = Nothing
        ' One dialog is expected, and it is answered by reading the offered round count, turning
        ' fast mode on and running.
        Dim shown = AnswerDialogs(Sub() Click(fc.AutoPlay_Button),
                                  Sub(dialog)
                                      Dim auto = DirectCast(dialog, Global.MegaKenoPlus.FC_AutoPlayFrm)
                                      offered = auto.AmountOfAutoPlayLabel.Text
                                      Click(auto.FastModeONOFF0)
                                      Click(auto.RunAutoButton)
                                  End Sub)
        Assert.Single(shown)
        ' Only card 0 carries a bet, so each auto round adds one to dTotalKenoDealt, and the count
        ' equals the number of rounds offered.
        Assert.Equal(CDbl(offered), Field(fc, "dTotalKenoDealt"))
        Assert.Equal(CInt(offered), fc.AutoPlayProgress.Value)
        Assert.False(bAutoPlayMode)
        Assert.True(fc.Start_Button.Enabled)

        ' Random This Board re-marks the card with as many spots and keeps its bet.
        Click(fc.MarkCards_Button)
        ClickShown(fc.MarkEmOptionsImage4)
        Assert.Equal(3, DirectCast(Field(fc, "iTotalSpotsPerCard"), Integer())(0))
        Assert.Equal(1, DirectCast(Field(fc, "iAmountBetPerBoard"), Integer())(0))

        ' A cancelled auto play deals nothing: the dealt count keeps its earlier value and the
        ' form is enabled again.
        Dim cancelled = AnswerDialogs(Sub() Click(fc.AutoPlay_Button), Sub(dialog) Click(DirectCast(dialog, Global.MegaKenoPlus.FC_AutoPlayFrm).AutoCancelButton))
        Assert.Single(cancelled)
        Assert.Equal(CDbl(offered), Field(fc, "dTotalKenoDealt"))
        Assert.True(fc.Enabled)
        Click(fc.CashOut_Button)
        Assert.True(Forms.LoaderFrm.Enabled)
    End Sub

    <Fact>
    Public Sub AfterAJackpotMarkCardsOffersEveryMarkingOption()
        Dim fc = OpenFourCard()
        MarkCard(fc, 0, 1, 2, 3, 4)
        Click(fc.BetOne_Button)
        ' The first twenty numbers drawn are 0 to 19, so the card catches all five of its spots.
        Array.Copy(Enumerable.Range(0, 80).ToArray(), iDrawNumbers, 80)
        ' DealEm is run directly rather than through Start_Button, and the test relies on it
        ' dealing the numbers stacked above.
        PressingSpace(fc, Sub() Run(fc, "DealEm"))
        Assert.True(fc.JackPotPic.Visible)
        Click(fc.MarkCards_Button)
        ClickShown(fc.MarkEmOptionsImage1)
        ' After the jackpot, marking option 1 is offered and clears every card's bet to zero.
        Assert.Equal({0, 0, 0, 0}, DirectCast(Field(fc, "iAmountBetPerBoard"), Integer()))
    End Sub

    <Fact>
    Public Sub AutoPlayRefusedForTooFewCreditsLeavesTheGamePlayable()
        Dim fc = OpenFourCard()
        MarkCard(fc, 10, 11, 12)
        Click(fc.BetOne_Button)
        dCredits = 2
        Dim refused = AnswerDialogs(Sub() Click(fc.AutoPlay_Button))
        Assert.Contains(refused, Function(text) text.Contains("Not Have Enough Money"))
        ' The refusal happens before any round, so nothing is dealt and the form stays open and
        ' usable.
        Assert.Equal(0.0, Field(fc, "dTotalKenoDealt"))
        Assert.Contains(fc, Application.OpenForms.Cast(Of Form)())
        Assert.True(fc.Enabled)
        MarkCard(fc, 30, 31)
        Assert.Equal("2", fc.SpotsMarkedCards_Label1.Text)
        Click(fc.CashOut_Button)
        Assert.True(Forms.LoaderFrm.Enabled)
    End Sub

    <Fact>
    Public Sub CashOutSavesAndReturnsToTheLauncher()
        Dim fc = OpenFourCard()
        MarkCard(fc, 20, 21)
        Click(fc.BetOne_Button)
        PressingSpace(fc, Sub() Click(fc.Start_Button))
        Dim credits = dCredits
        Click(fc.CashOut_Button)
        Assert.True(fc.IsDisposed)
        Assert.True(Forms.LoaderFrm.Visible)
        ' The launcher uses a shorter dollar format than the game, but it still shows quarters
        ' divided by 4.
        Assert.Equal(Format(credits / 4.0, "$###,###,##0.00"), Forms.LoaderFrm.PlayerCash.Text)
        Assert.Equal(1.0, Global.MegaKenoPlus.My.MySettings.Default.FCTotalKenoDealt)
        Assert.Equal(credits, Global.MegaKenoPlus.My.MySettings.Default.dCredits)
        ' Reopening the form restores card 0's spots 20 and 21 and its bet of 1 from what cash out
        ' saved.
        Click(Forms.LoaderFrm.SevenButton)
        Dim marked = DirectCast(Field(Forms.FourCard_Frm, "bSpotsMarked"), Boolean(,))
        Assert.True(marked(0, 20) And marked(0, 21))
        Assert.Equal(1, DirectCast(Field(Forms.FourCard_Frm, "iAmountBetPerBoard"), Integer())(0))
    End Sub
End Class
