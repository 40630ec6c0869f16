''' <summary>
''' Tests the fifty-hand poker form opened at one of four coin sizes, where hand 49 is the main hand
''' the player sees and holds from. Holding a main card copies it into position 0 of every other
''' hand, and each hand then draws from its own deck. Payouts are checked by summing PayScale over
''' the hands that DecksWon marks. Other tests check that per-hand counts are cleared each deal,
''' that the shuffle can put the joker first, that bets are refused when fifty hands cannot be
''' covered, and that credits convert back to quarters on leaving.
''' </summary>
Public Class MultiPokerTests
    Private Function OpenMulti(ByVal coin As Integer) As Global.MegaKenoPlus.Classic_FrmMultiPoker
        Dim launcher = OpenLauncher()
        Select Case coin
            Case 1 : Click(launcher.MultiPenny)
            Case 5 : Click(launcher.MultiNickel)
            Case 25 : Click(launcher.MultiQuarter)
            Case 100 : Click(launcher.MultiDollar)
        End Select
        Dim multi = Forms.Classic_FrmMultiPoker
        Assert.True(multi.Visible)
        Click(multi.SpeedButton)
        Return multi
    End Function

    Private Function Credits(ByVal multi As Form) As Double
        ' dPokerCredits counts coins of the chosen size; at a penny, 100 credits make one dollar.
        Return CDbl(Field(multi, "dPokerCredits"))
    End Function

    Private Function Cards(ByVal multi As Form, ByVal name As String) As Integer(,)
        Return DirectCast(Field(multi, name), Integer(,))
    End Function

    ''' <summary>
    ''' The main hand draws its replacements from places 5 to 9 of its own deck.
    ''' </summary>
    Private Sub StackMainDraw(ByVal multi As Form, ByVal values() As Integer, ByVal suits() As Integer)
        ' Row 49 of the card arrays is the main hand's deck, and places 5 to 9 are its replacement
        ' cards.
        For i = 0 To 4
            Cards(multi, "CardValues")(49, i + 5) = values(i)
            Cards(multi, "CardSuites")(49, i + 5) = suits(i)
        Next
    End Sub

    <Theory>
    <InlineData(25)>
    <InlineData(1)>
    Public Sub ARoundPaysTheFiftyFinalHandsLessTheBet(ByVal coin As Integer)
        Dim multi = OpenMulti(coin)
        Click(multi.BetOneEachButton)
        Dim before = Credits(multi)
        Click(multi.DealDrawButton)
        ' One coin on each of fifty hands takes 50 credits at the deal, whatever the coin size.
        Assert.Equal(before - 50, Credits(multi))
        Click(multi.MainCard0)
        Click(multi.DealDrawButton)
        Dim won = DirectCast(Field(multi, "DecksWon"), Boolean())
        Dim value = DirectCast(Field(multi, "HandValue"), Integer())
        Dim pay = DirectCast(Field(multi, "PayScale"), Integer())
        ' The expected win is PayScale of each winning hand's HandValue, summed over the fifty
        ' hands at one coin each.
        Dim total = Enumerable.Range(0, 50).Where(Function(y) won(y)).Sum(Function(y) pay(value(y)))
        Assert.Equal(before - 50 + total, Credits(multi))
        Assert.Equal(CDbl(total), DirectCast(Field(multi, "dPerHandPay"), Double()).Sum())
        ' The held first card of the main hand must appear in position 0 of all 49 other hands.
        For y = 0 To 48
            Assert.Equal(Cards(multi, "PlayCards")(49, 0), Cards(multi, "PlayCards")(y, 0))
        Next
    End Sub

    <Fact>
    Public Sub EachRoundStartsFromItsOwnCardsAndCounts()
        Dim multi = OpenMulti(25)
        Click(multi.BetOneEachButton)
        ' A count left in the five-of-a-kind row is cleared by the next deal.
        DirectCast(Field(multi, "iCountPerHand"), Integer())(8) = 3
        DirectCast(Field(multi, "dPerHandPay"), Double())(8) = 600
        Click(multi.DealDrawButton)
        Assert.Equal(0, DirectCast(Field(multi, "iCountPerHand"), Integer())(8))
        Assert.Equal(0.0, DirectCast(Field(multi, "dPerHandPay"), Double())(8))
        ' A dealt straight flush keeps the main hand's cards in screen order.
        Dim play = Cards(multi, "PlayCards")
        Dim suits = Cards(multi, "PlaySuites")
        For i = 0 To 4
            ' A straight flush 9, 5, 8, 6, 7 all of suit 2; CheckForHands on hand 49 must leave
            ' that order unchanged.
            play(49, i) = {9, 5, 8, 6, 7}(i)
            suits(49, i) = 2
        Next
        Run(multi, "CheckForHands", 49)
        Assert.Equal({9, 5, 8, 6, 7}, Enumerable.Range(0, 5).Select(Function(i) play(49, i)).ToArray())
        ' The dealt winner is discarded whole: the nothing hand drawn is not paid.
        Click(multi.MainCard0)
        Dim held = Cards(multi, "CardValues")(49, 0)
        Dim heldSuit = Cards(multi, "CardSuites")(49, 0)
        ' The stacked replacements 0, 2, 5, 9, 13 in mixed suits make a hand that pays nothing, so
        ' hand 49 must not count as won.
        StackMainDraw(multi, {0, 2, 5, 9, 13}, {0, 1, 2, 3, 0})
        Click(multi.DealDrawButton)
        Assert.False(DirectCast(Field(multi, "DecksWon"), Boolean())(49))
        ' A card held in the last round does not hold up the next draw.
        Click(multi.DealDrawButton)
        ' Hand 0's first replacement is set to the card held last round. With nothing held now,
        ' position 0 takes place 5, which is that card, and position 1 takes place 6.
        Cards(multi, "CardValues")(0, 5) = held
        Cards(multi, "CardSuites")(0, 5) = heldSuit
        Click(multi.DealDrawButton)
        Assert.Equal(held, play(0, 0))
        Assert.Equal(Cards(multi, "CardValues")(0, 6), play(0, 1))
    End Sub

    <Fact>
    Public Sub EveryCardCanComeFirstInTheShuffle()
        Dim multi = OpenMulti(100)
        Dim joker = False
        For i = 1 To 20
            Run(multi, "Shuffle")
            Dim deck = Cards(multi, "Deck")
            ' The value 52 is checked in the first place of each of the fifty decks over twenty
            ' shuffles, and one sighting is enough.
            joker = joker Or Enumerable.Range(0, 50).Any(Function(y) deck(y, 0) = 52)
        Next
        Assert.True(joker)
    End Sub

    <Fact>
    Public Sub BetMaxAndDealAreRefusedWhenTheCreditsDoNotCoverFiftyHands()
        Dim launcher = OpenLauncher()
        ' 247 quarters fall short of the 250 needed for five coins on each of fifty hands at a
        ' quarter, so Bet Max is refused and the credits are unchanged.
        dCredits = 247
        Click(launcher.MultiQuarter)
        Dim multi = Forms.Classic_FrmMultiPoker
        Click(multi.BetMaxButton)
        Assert.Equal(247.0, Credits(multi))
        Assert.True(CBool(Field(multi, "TurnOver")))
        Assert.Equal(0, CInt(Field(multi, "PlayersBet")))
        Run(multi, "EnableButtons")
        Assert.False(multi.BetMaxButton.Enabled)
        ' A bet of 5 left standing from the last round is not dealt either.
        SetField(multi, "PlayersBet", 5)
        Click(multi.DealDrawButton)
        Assert.Equal(247.0, Credits(multi))
        Assert.True(CBool(Field(multi, "TurnOver")))
    End Sub

    <Fact>
    Public Sub MoreGamesConvertsTheCreditsBackToTheLauncher()
        Dim multi = OpenMulti(1)
        Click(multi.BetOneEachButton)
        Click(multi.DealDrawButton)
        Click(multi.DealDrawButton)
        Dim pennies = Credits(multi)
        Click(multi.MoreGamesButton)
        Assert.True(multi.IsDisposed)
        ' Penny credits return as quarters: pennies ÷ 100 × 4; for example, 4,950 pennies become
        ' 198.
        Assert.Equal(pennies / 100 * 4, dCredits)
        Assert.True(Forms.LoaderFrm.Visible)
        Assert.Equal(Format(pennies / 100, "$###,###,##0.00"), Forms.LoaderFrm.PlayerCash.Text)
        Assert.Equal(1.0, Global.MegaKenoPlus.My.MySettings.Default.MPTotalPokerDealt)
        ' The 50-penny stake is 2 quarters, the lost total saved for this round.
        Assert.Equal(2.0, Global.MegaKenoPlus.My.MySettings.Default.MPTotalPokerLost)
    End Sub
End Class
