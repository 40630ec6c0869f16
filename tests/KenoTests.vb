''' <summary>
''' Plays classic and super ball keno through one ClassicKenoFrm opened from the launcher. The tests
''' mark spots by clicking the NumberBox boxes, whose index is the keno number. A round's credit
''' change is checked against the form's dPay row for five spots, with the super ball multiplier
''' applied when the last drawn number is marked. The tests also cover the ten-spot limit, a Bet Max
''' that cannot play, and cash out saving the statistics and the marks.
''' </summary>
Public Class KenoTests
    Private Function OpenKeno(ByVal superBall As Boolean) As Global.MegaKenoPlus.ClassicKenoFrm
        Dim launcher = OpenLauncher()
        If superBall Then Click(launcher.SuperBallButton) Else Click(launcher.NormalKenoButton)
        Dim keno = Forms.ClassicKenoFrm
        Assert.True(keno.Visible)
        Assert.False(launcher.Visible)
        Return keno
    End Function

    Private Function Box(ByVal keno As Form, ByVal i As Integer) As Control
        Return DirectCast(Field(keno, "NumberBox"), PictureBox())(i)
    End Function

    <Fact>
    Public Sub SpotsMarkAndUnmarkUpToTen()
        Dim keno = OpenKeno(False)
        Dim marked = DirectCast(Field(keno, "bSpotMarked"), Boolean())
        Click(Box(keno, 3))
        Assert.True(marked(3))
        Assert.Equal("1", keno.SpotsMarkedLabel.Text)
        Click(Box(keno, 3))
        Assert.False(marked(3))
        Assert.Equal("0", keno.SpotsMarkedLabel.Text)
        ' Eleven clicks on 10 to 20 mark only the first ten; the eleventh, on 20, is refused
        ' because a card holds at most ten spots.
        For i = 10 To 20
            Click(Box(keno, i))
        Next
        Assert.Equal("10", keno.SpotsMarkedLabel.Text)
        Assert.False(marked(20))
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub ARoundPaysThePayTableLessTheBet(ByVal superBall As Boolean)
        Dim keno = OpenKeno(superBall)
        Dim pay = DirectCast(Field(keno, "dPay"), Double(,))
        Dim marked = DirectCast(Field(keno, "bSpotMarked"), Boolean())
        For i = 0 To 4
            ' The spots 0, 7, 14, 21 and 28 make five marks, so the payout uses row 4 of dPay.
            Click(Box(keno, i * 7))
        Next
        Click(keno.BetOneButton)
        Click(keno.BetOneButton)
        For speed = 1 To 2
            Click(keno.SpeedButton)
        Next
        Dim before = dCredits
        Dim progressive = If(superBall, dSBKenoProgressiveCount, dNKenoProgressiveCount)
        PressingSpace(keno, Sub() Click(keno.StartButton))

        ' At a bet of 2, one hit or none pays 0, and two or more hits pay 2 × pay(4, hits − 1). In
        ' super ball mode the win is quadrupled when the twentieth drawn number is marked; with 3
        ' hits that gives 2 × pay(4, 2) × 4.
        Dim hits = Enumerable.Range(0, 20).Count(Function(y) marked(iDrawNumbers(y)))
        Dim won = If(hits > 1, 2 * pay(4, hits - 1), 0)
        If superBall AndAlso marked(iDrawNumbers(19)) Then won *= 4
        Assert.Equal(before - 2 + won, dCredits)
        Assert.Equal(Format(dCredits * 0.25, "$###,###,###,##0.00"), keno.CreditsLabel.Text)
        ' The progressive of the game played grows by the whole bet of 2.
        Assert.Equal(progressive + 2, If(superBall, dSBKenoProgressiveCount, dNKenoProgressiveCount))
    End Sub

    <Fact>
    Public Sub BetMaxWithTooFewSpotsPlaysNothingAndTheGameGoesOn()
        Dim keno = OpenKeno(False)
        For i = 5 To 7
            Click(Box(keno, i))
        Next
        Click(keno.BetOneButton)
        PressingSpace(keno, Sub() Click(keno.StartButton))
        ' Unmarking two of the three spots leaves one. Bet Max then charges nothing and deals
        ' nothing, and the dealt count stays at the earlier single round.
        Click(Box(keno, 6))
        Click(Box(keno, 7))
        Assert.True(keno.BetMaxButton.Enabled)
        Dim before = dCredits
        Click(keno.BetMaxButton)
        Assert.Equal(before, dCredits)
        Assert.Equal(1.0, Field(keno, "dTotalBoardsDealt"))
        Assert.True(keno.BetOneButton.Enabled)
        Assert.True(keno.CashOutButton.Enabled)
    End Sub

    <Fact>
    Public Sub CashOutSavesAndReturnsToTheLauncher()
        Dim keno = OpenKeno(True)
        For i = 0 To 2
            Click(Box(keno, i))
        Next
        Click(keno.BetOneButton)
        PressingSpace(keno, Sub() Click(keno.StartButton))
        Dim credits = dCredits
        Click(keno.CashOutButton)
        Dim launcher = Forms.LoaderFrm
        Assert.True(launcher.Visible)
        Assert.Equal(Format(credits / 4.0, "$###,###,##0.00"), launcher.PlayerCash.Text)
        Dim settings = Global.MegaKenoPlus.My.MySettings.Default
        ' One round at a bet of 1 is saved as one board dealt and 1 lost.
        Assert.Equal(1.0, settings.SBTotalKenoDealt)
        Assert.Equal(1.0, settings.SBTotalKenoLost)
        Assert.Equal(credits, settings.dCredits)
        Assert.Equal(dSBKenoProgressiveCount, settings.dSBKenoProgressiveCount)
        ' Opening classic keno after a super ball session shows the same three marks, because both
        ' modes use the same form.
        Click(launcher.NormalKenoButton)
        Dim marked = DirectCast(Field(Forms.ClassicKenoFrm, "bSpotMarked"), Boolean())
        Assert.True(marked(0) And marked(1) And marked(2))
    End Sub
End Class
