''' <summary>
''' Exercises the single-hand poker form for Triple 7's and Deuces Wild. StackDraw plants the
''' replacement cards so a draw gives a known hand. Credits here are dollars, one quarter of
''' dCredits, and bets are in coins. The tests cover payouts, holds, the lucky bonus, the royal
''' jackpot row, hand evaluation, the shuffles, exiting, and deals refused for too few credits.
''' </summary>
Public Class PokerTests
    ''' <summary>
    ''' These copy the module's 5 and 6, which the InlineData attributes can use as constant
    ''' arguments.
    ''' </summary>
    Private Const LPoker = 5, DWPoker = 6

    Private Function OpenPoker(ByVal game As Integer) As Global.MegaKenoPlus.Classic_FrmPoker
        Dim launcher = OpenLauncher()
        Click(If(game = LPoker, launcher.BigSevenButton, launcher.DeucesWildButton))
        Dim poker = Forms.Classic_FrmPoker
        Assert.True(poker.Visible)
        Click(poker.SpeedButton)
        Return poker
    End Function

    Private Function Credits(ByVal poker As Form) As Double
        ' The form's credits are dollars: on exit they are multiplied by 4 back into dCredits.
        Return CDbl(Field(poker, "dPokerCredits"))
    End Function

    Private Function Arr(ByVal poker As Form, ByVal name As String) As Integer()
        Return DirectCast(Field(poker, name), Integer())
    End Function

    ''' <summary>
    ''' The replacements a draw takes come from deck places 5 to 9, one per screen position: these
    ''' are set to the given cards.
    ''' </summary>
    Private Sub StackDraw(ByVal poker As Form, ByVal values() As Integer, ByVal suits() As Integer)
        For i = 0 To 4
            Arr(poker, "CardValues")(i + 5) = values(i)
            Arr(poker, "CardSuites")(i + 5) = suits(i)
        Next
    End Sub

    <Theory>
    <InlineData(LPoker, 8)>
    <InlineData(DWPoker, 4)>
    Public Sub ADrawnHandPaysThePayTableLessTheBet(ByVal game As Integer, ByVal fullHouse As Integer)
        Dim poker = OpenPoker(game)
        Click(poker.BetUpButton)
        Click(poker.BetUpButton)
        Dim before = Credits(poker)
        Click(poker.DealButton)
        Assert.Equal(before - 2, Credits(poker))
        ' With no card held, all five places are replaced, giving three 13s and two 4s, a full
        ' house.
        StackDraw(poker, {13, 13, 13, 4, 4}, {0, 1, 2, 0, 1})
        PressingSpace(poker, Sub() Click(poker.DealButton))
        Assert.Equal(before - 2 + fullHouse * 2, Credits(poker))
        Assert.Equal({13, 13, 13, 4, 4}, Arr(poker, "PlayCards"))
    End Sub

    <Fact>
    Public Sub HeldCardsStayThroughTheDraw()
        Dim poker = OpenPoker(DWPoker)
        Click(poker.BetUpButton)
        Click(poker.DealButton)
        Dim dealt = Arr(poker, "PlayCards").ToArray()
        Dim pictures = {poker.ClassicPix0.Image, poker.ClassicPix2.Image}
        Click(poker.ClassicPix0)
        Click(poker.ClassicPix2)
        ' Positions 0 and 2 are held, so only positions 1, 3 and 4 take places 6, 8 and 9 (4, 6,
        ' 7). The stacked 3 and 5 go unused, and the held cards keep their very same image
        ' objects.
        StackDraw(poker, {3, 4, 5, 6, 7}, {0, 1, 2, 3, 0})
        PressingSpace(poker, Sub() Click(poker.DealButton))
        Assert.Equal({dealt(0), 4, dealt(2), 6, 7}, Arr(poker, "PlayCards"))
        Assert.Same(pictures(0), poker.ClassicPix0.Image)
        Assert.Same(pictures(1), poker.ClassicPix2.Image)
    End Sub

    <Fact>
    Public Sub ThreeSevensOpenTheLuckyBonusWhosePrizeIsAddedToTheWin()
        Dim poker = OpenPoker(LPoker)
        Click(poker.BetUpButton)
        Click(poker.DealButton)
        Dim before = Credits(poker)
        StackDraw(poker, {7, 7, 7, 13, 4}, {0, 1, 2, 3, 0})
        Dim prize As Double
        Dim shown = AnswerDialogs(Sub() PressingSpace(poker, Sub() Click(poker.DealButton)),
                                  Sub(dialog)
                                      Dim bonus = DirectCast(dialog, Global.MegaKenoPlus.Classic_FrmLuckyBonus)
                                      ' The pot value is divided by 4 to put it in the form's
                                      ' dollar credits.
                                      prize = DirectCast(Field(bonus, "PotValues"), Double())(0) / 4
                                      Click(bonus.Pots0)
                                      bonus.ExitButton.PerformClick()
                                  End Sub)
        Assert.Single(shown)
        Assert.True(prize > 0)
        ' The credits were read after the deal, so the three sevens' pay of 2 at one coin is added
        ' along with the chosen pot.
        Assert.Equal(before + 2 + prize, Credits(poker))
        Assert.True(poker.Enabled)
        Click(poker.ExitGameButton)
        Assert.True(Forms.LoaderFrm.Enabled)
    End Sub

    <Fact>
    Public Sub TheDeucesRoyalRowShowsTheJackpotFromEightCoins()
        Dim poker = OpenPoker(DWPoker)
        Dim royal = DirectCast(Field(poker, "PayRowDeuces"), Label())(9)
        ' The bet starts at 0, so nine clicks make 9 coins. One step down to 8 still shows
        ' JackPot, and a second step to 7 does not.
        For i = 1 To 9
            Click(poker.BetUpButton)
        Next
        Assert.Equal("JackPot", royal.Text)
        Click(poker.BetDownButton)
        Assert.Equal("JackPot", royal.Text)
        Click(poker.BetDownButton)
        Assert.NotEqual("JackPot", royal.Text)
    End Sub

    <Fact>
    Public Sub HandRulesOfTheSlips()
        Dim poker = OpenPoker(LPoker)
        Dim play = Arr(poker, "PlayCards")
        Dim suits = Arr(poker, "PlaySuites")
        ' A dealt straight flush keeps its cards in screen order for the holds and the draw.
        SetField(poker, "TurnOver", False)
        Array.Copy({9, 5, 8, 6, 7}, play, 5)
        Array.Copy({1, 1, 1, 1, 1}, suits, 5)
        Run(poker, "CheckForHands")
        Assert.Equal(6, Field(poker, "PayID"))
        Assert.Equal({9, 5, 8, 6, 7}, play)
        ' The joker stands for the 2 of an ace-low straight; without it there is no straight.
        Array.Copy({14, 3, 4, 5, 40}, play, 5)
        Assert.True(CBool(Run(poker, "NewCheckStraight")))
        ' With a 6 in place of the joker, ace, 3, 4, 5, 6 is not a straight; 3 to 7 is.
        Array.Copy({14, 3, 4, 5, 6}, play, 5)
        Assert.False(CBool(Run(poker, "NewCheckStraight")))
        Array.Copy({3, 4, 5, 6, 7}, play, 5)
        Assert.True(CBool(Run(poker, "NewCheckStraight")))
    End Sub

    <Fact>
    Public Sub DeucesMakeAnAceToFiveStraightFlush()
        Dim poker = OpenPoker(DWPoker)
        SetField(poker, "TurnOver", False)
        ' The three deuces are wild and fill in 2, 3 and 4 between the ace and the 5 of suit 3,
        ' giving an ace-to-five straight flush that the test expects as PayID 5.
        Array.Copy({14, 2, 5, 2, 2}, Arr(poker, "PlayCards"), 5)
        Array.Copy({3, 0, 3, 1, 2}, Arr(poker, "PlaySuites"), 5)
        Run(poker, "CheckForHandsDW")
        Assert.Equal(5, Field(poker, "PayID"))
    End Sub

    <Fact>
    Public Sub EveryCardCanComeFirstInTheShuffles()
        Dim poker = OpenPoker(LPoker)
        Dim joker = False
        Dim watch = Stopwatch.StartNew()
        ' Shuffles repeat for up to five seconds until the value 52 comes first in the deck.
        Do Until joker Or watch.ElapsedMilliseconds > 5000
            Run(poker, "Shuffle")
            joker = Arr(poker, "Deck")(0) = 52
            Threading.Thread.Sleep(2)
        Loop
        Assert.True(joker)
        Dim bonus As New Global.MegaKenoPlus.Classic_FrmLuckyBonus()
        Dim topPot = False
        ' Over 300 pot draws, LuckyNumbers(0) must be 7 at least once.
        For i = 1 To 300
            Run(bonus, "GeneratePots")
            topPot = topPot Or DirectCast(Field(bonus, "LuckyNumbers"), Integer())(0) = 7
        Next
        Assert.True(topPot)
    End Sub

    <Fact>
    Public Sub ExitSavesTheStatisticsAndReturnsToTheLauncher()
        Dim poker = OpenPoker(LPoker)
        Click(poker.BetUpButton)
        Click(poker.DealButton)
        ' 2, 5, 9, 11, 13 in mixed suits make no winning hand, so the one-coin bet is lost.
        StackDraw(poker, {2, 5, 9, 11, 13}, {0, 1, 2, 3, 0})
        PressingSpace(poker, Sub() Click(poker.DealButton))
        Dim left = Credits(poker)
        Click(poker.ExitGameButton)
        Assert.True(poker.IsDisposed)
        Assert.Equal(left * 4, dCredits)
        Assert.True(Forms.LoaderFrm.Visible)
        Assert.Equal(Format(left, "$###,###,##0.00"), Forms.LoaderFrm.PlayerCash.Text)
        Assert.Equal(1.0, Global.MegaKenoPlus.My.MySettings.Default.LTotalPokerDealt)
        ' The one-dollar loss is saved as 4, the same quarter units as dCredits.
        Assert.Equal(4.0, Global.MegaKenoPlus.My.MySettings.Default.LTotalPokerLost)
    End Sub

    <Fact>
    Public Sub ADealWithTheBetAboveTheCreditsIsRefused()
        Dim launcher = OpenLauncher()
        ' Twelve quarters are $3, so four Bet Up clicks stop at a bet of 3.
        dCredits = 12
        Click(launcher.BigSevenButton)
        Dim poker = Forms.Classic_FrmPoker
        For i = 1 To 4
            Click(poker.BetUpButton)
        Next
        Assert.Equal(3, Field(poker, "PlayersBet"))
        Click(poker.DealButton)
        StackDraw(poker, {2, 5, 9, 11, 13}, {0, 1, 2, 3, 0})
        ' The losing hand takes all $3; the next deal is refused, credits stay at 0 and only one
        ' hand is counted as dealt.
        PressingSpace(poker, Sub() Click(poker.DealButton))
        Assert.Equal(0.0, Credits(poker))
        Click(poker.DealButton)
        Assert.Equal(0.0, Credits(poker))
        Assert.Equal(1L, Field(poker, "TotalPokerDealt"))
    End Sub
End Class
