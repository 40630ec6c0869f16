''' <summary>
''' Uses the options dialog to add credits, refuse text input, save the sound and tool-tip choices
''' and reset the settings, and checks each effect on the launcher and the saved settings. A second
''' test checks that the help page title follows the game the help was opened from.
''' </summary>
Public Class OptionsAndHelpTests
    <Fact>
    Public Sub CreditsAddedInTheOptionsDialogShowOnTheLauncher()
        Dim launcher = OpenLauncher()
        Dim refused As List(Of String) = Nothing
        Dim shown = AnswerDialogs(Sub() Click(launcher.CashButton),
                                  Sub(admin)
                                      Dim f = DirectCast(admin, Global.MegaKenoPlus.Classic_FrmAdmin)
                                      f.InputCredits.Text = "twenty"
                                      ' Text that is not a number is refused with a single
                                      ' "Numbers only" message, and no credits are added.
                                      refused = AnswerDialogs(Sub() f.AddCreditsButton.PerformClick())
                                      f.InputCredits.Text = "20"
                                      ' Twenty dollars raises $1,250.00 to $1,270.00, saved as
                                      ' 5,080 quarters (1,270 × 4).
                                      f.AddCreditsButton.PerformClick()
                                      f.SoundCheck.Checked = True
                                      f.ToolTipsCheck.Checked = False
                                      f.CloseAdminButton.PerformClick()
                                  End Sub)
        Assert.Single(shown)
        Assert.Contains("Numbers only", Assert.Single(refused))
        Assert.Equal("$1,270.00", launcher.PlayerCash.Text)
        Assert.Equal(5080.0, Global.MegaKenoPlus.My.MySettings.Default.dCredits)
        Assert.True(Global.MegaKenoPlus.My.MySettings.Default.bSoundEnabled)
        Assert.False(Global.MegaKenoPlus.My.MySettings.Default.bToolTips)
        Dim afterReset As String = Nothing
        AnswerDialogs(Sub() Click(launcher.CashButton),
                      Sub(admin)
                          DirectCast(admin, Global.MegaKenoPlus.Classic_FrmAdmin).ResetSettingsButton.PerformClick()
                          ' The label is read before the dialog closes, so the check shows the
                          ' reset acting at once: $1,250.00, or 5,000 quarters.
                          afterReset = launcher.PlayerCash.Text
                          DirectCast(admin, Global.MegaKenoPlus.Classic_FrmAdmin).CloseAdminButton.PerformClick()
                      End Sub)
        Assert.Equal("$1,250.00", afterReset)
        Assert.Equal(5000.0, Global.MegaKenoPlus.My.MySettings.Default.dCredits)
    End Sub

    <Fact>
    Public Sub HelpShowsThePageOfTheGameItWasOpenedFrom()
        Dim launcher = OpenLauncher()
        ' The page titles come from HelpFrm's choice on GameNumber: 8 from the launcher, 1 from
        ' classic keno.
        Assert.Contains("Help - Game Selection", Assert.Single(AnswerDialogs(Sub() Click(launcher.Help_Button))))
        Click(launcher.NormalKenoButton)
        Assert.Contains("Help - Classic Keno", Assert.Single(AnswerDialogs(Sub() Click(Forms.ClassicKenoFrm.Keno_Help_Button))))
    End Sub
End Class
