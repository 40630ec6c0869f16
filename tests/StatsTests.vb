''' <summary>
''' Checks the statistics dialog opened from the launcher: its totals and return percentage, its
''' resets, progressive updates, the multiplier choice, and what disposing the launcher saves for
''' the next start. Each test begins with OpenLauncher, which resets the settings store, and then
''' seeds settings or module variables before opening the dialog through WithStats. Message boxes
''' raised inside the dialog are collected by nested AnswerDialogs calls, and their texts are
''' asserted only after the dialog has closed.
''' </summary>
Public Class StatsTests
    Private ReadOnly Property Settings As Global.MegaKenoPlus.My.MySettings
        Get
            Return Global.MegaKenoPlus.My.MySettings.Default
        End Get
    End Property

    ''' <summary>
    ''' Opens the statistics dialog from the launcher and hands it to the given steps.
    ''' </summary>
    Private Function WithStats(ByVal launcher As Form, ByVal steps As Action(Of Global.MegaKenoPlus.Classic_frmStats)) As List(Of String)
        ' The launcher must be a LoaderFrm. AnswerDialogs hands the modal dialog that opens to
        ' steps, and every caller ends its steps with CloseStatsButton so that the modal call
        ' returns.
        Return AnswerDialogs(Sub() Click(DirectCast(launcher, Global.MegaKenoPlus.LoaderFrm).StatsButton),
                             Sub(f) steps(DirectCast(f, Global.MegaKenoPlus.Classic_frmStats)))
    End Function

    <Fact>
    Public Sub StatisticsResetAndProgressiveUpdate()
        Dim launcher = OpenLauncher()
        ' With 400 lost and 300 won, the expected figures match 400 − 300 = 100 and 300 / 400 =
        ' 75%.
        Settings.NKTotalKenoLost = 400
        Settings.NKTotalKenoWon = 300
        Dim refused As List(Of String) = Nothing
        Dim accepted As List(Of String) = Nothing
        WithStats(launcher, Sub(stats)
                                Assert.Equal("$100.00", stats.TotalBetLabel0.Text)
                                Assert.Equal("75%", stats.ReturnLabel0.Text)
                                stats.ResetStatsButton0.PerformClick()
                                Assert.Equal("$0.00", stats.TotalBetLabel0.Text)
                                ' The amounts the dialog fills in are taken as they stand.
                                accepted = AnswerDialogs(Sub()
                                                             ' The first click uses the values already in the
                                                             ' fields, and the second uses the minimum typed
                                                             ' here. Both must pass without a message box,
                                                             ' because accepted is later asserted empty.
                                                             stats.UpdateProgressiveButton0.PerformClick()
                                                             stats.InputMinProg0.Text = "$2,000.00"
                                                             stats.UpdateProgressiveButton0.PerformClick()
                                                         End Sub)
                                ' A non-numeric maximum must raise exactly one box whose text
                                ' contains "Numbers only".
                                stats.InputMaxProg0.Text = "lots"
                                refused = AnswerDialogs(Sub() stats.UpdateProgressiveButton0.PerformClick())
                                ' Resetting the Super Ball progressive redraws its own page.
                                stats.InputMinProg1.Text = "abc"
                                ' Click raises the mouse events as well as the click, rather than
                                ' going through PerformClick.
                                Click(stats.ResetProgressive1)
                                Assert.Equal("$1,500.00", stats.InputMinProg1.Text)
                                stats.CloseStatsButton.PerformClick()
                            End Sub)
        Assert.Empty(accepted)
        Assert.Contains("Numbers only", Assert.Single(refused))
        Assert.Equal(0.0, Settings.NKTotalKenoLost)
        ' Both stored values stay at 800000, while the launcher label shows the $2,000.00 typed
        ' into the dialog.
        Assert.Equal(800000.0, Settings.dNKenoProgressiveCount)
        Assert.Equal(800000.0, Settings.dProgressiveMinNormalKeno)
        Assert.Equal("$2,000.00", launcher.KenoProgLabel.Text)
        Assert.True(launcher.Enabled)
    End Sub

    <Fact>
    Public Sub ClassicKenoReturnStaysAfterAnotherGamesProgressiveReset()
        Dim launcher = OpenLauncher()
        Settings.NKTotalKenoLost = 400
        Settings.NKTotalKenoWon = 300
        WithStats(launcher, Sub(stats)
                                Click(stats.ResetProgressive1)
                                ' Resetting progressive 1 and then progressive 0 must leave the
                                ' 75% Classic Keno return untouched.
                                Click(stats.ResetProgressive0)
                                Assert.Equal("75%", stats.ReturnLabel0.Text)
                                stats.CloseStatsButton.PerformClick()
                            End Sub)
    End Sub

    <Fact>
    Public Sub TheMultiplierTickedIsSavedAndShownAgain()
        Dim launcher = OpenLauncher()
        WithStats(launcher, Sub(stats)
                                ' After Fresh, the first multiplier is the one ticked.
                                Assert.True(stats.PMulti_1.Checked)
                                Click(stats.PMulti_3)
                                stats.CloseStatsButton.PerformClick()
                            End Sub)
        ' The choice reaches both the module variable and the saved setting.
        Assert.Equal(3, iCountMultiple)
        Assert.Equal(3, Settings.iCountMultipier)
        WithStats(launcher, Sub(stats)
                                Assert.True(stats.PMulti_3.Checked)
                                Assert.False(stats.PMulti_1.Checked)
                                stats.CloseStatsButton.PerformClick()
                            End Sub)
    End Sub

    <Fact>
    Public Sub WhatCashOutSavesComesBackAtTheNextStart()
        Dim launcher = OpenLauncher()
        dCredits = 1234
        dTotalWon = 55
        dNKenoProgressiveCount = 700000
        dProgressiveMaxLPoker = 900000
        ' Cash Out disposes the launcher, which saves, and then ends the program.
        launcher.Dispose()
        ' Reload rereads the store that was saved on disposal. The next line zeroes the module
        ' values, so anything asserted afterwards can only come from what was saved.
        Settings.Reload()
        dCredits = 0 : dTotalWon = 0 : dNKenoProgressiveCount = 0 : dProgressiveMaxLPoker = 0 : NewMG = False
        ' The old form is disposed, so the default instance gives a new launcher.
        launcher = Forms.LoaderFrm
        launcher.Show()
        ' Cash and the keno progressive are asserted in their display form, not as the raw numbers
        ' that were set.
        Assert.Equal("$308.50", launcher.PlayerCash.Text)
        Assert.Equal("$1,750.00", launcher.KenoProgLabel.Text)
        Assert.Equal(55.0, dTotalWon)
        Assert.Equal(900000.0, dProgressiveMaxLPoker)
    End Sub
End Class
