' Runs a statistics and progressive-jackpot management window for several games. On load it maps
' the designer controls into indexed arrays and stacks the per-game frames and group boxes at
' shared bounds. It then reads the stored progressive values and limits, shows the overall
' won/lost totals with a return ratio, and fills the per-game panels. Reset buttons zero one
' game's counters or the overall totals, save them and redraw. Progressive buttons validate typed
' amounts, convert them to the internal count scale, raise the current count to a new minimum and
' persist both. Closing the window pushes credit and progressive figures back to labels on
' LoaderFrm.
Partial Public Class Classic_frmStats
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Copies the individually named designer controls into indexed arrays so later code can
    ''' address game slot N as element N. PMulti gets five entries (0-4) and the other arrays get
    ''' six (0-5). This must run before anything indexes these arrays, which is why Load calls it
    ''' first.
    ''' </summary>
    Private Sub InitiateValues()

        PMulti(0) = PMulti_1
        PMulti(1) = PMulti_2
        PMulti(2) = PMulti_3
        PMulti(3) = PMulti_4
        PMulti(4) = PMulti_5
        ProgAmountLabel(0) = ProgAmountLabel0
        ProgAmountLabel(1) = ProgAmountLabel1
        ProgAmountLabel(2) = ProgAmountLabel2
        ProgAmountLabel(3) = ProgAmountLabel3
        ProgAmountLabel(4) = ProgAmountLabel4
        ProgAmountLabel(5) = ProgAmountLabel5
        InputMinTextBox(0) = InputMinProg0
        InputMinTextBox(1) = InputMinProg1
        InputMinTextBox(2) = InputMinProg2
        InputMinTextBox(3) = InputMinProg3
        InputMinTextBox(4) = InputMinProg4
        InputMinTextBox(5) = InputMinProg5
        InputMaxTextBox(0) = InputMaxProg0
        InputMaxTextBox(1) = InputMaxProg1
        InputMaxTextBox(2) = InputMaxProg2
        InputMaxTextBox(3) = InputMaxProg3
        InputMaxTextBox(4) = InputMaxProg4
        InputMaxTextBox(5) = InputMaxProg5
        TotalBetLabel(0) = TotalBetLabel0
        TotalBetLabel(1) = TotalBetLabel1
        TotalBetLabel(2) = TotalBetLabel2
        TotalBetLabel(3) = TotalBetLabel3
        TotalBetLabel(4) = TotalBetLabel4
        TotalBetLabel(5) = TotalBetLabel5
        TotalWonLabel(0) = TotalWonLabel0
        TotalWonLabel(1) = TotalWonLabel1
        TotalWonLabel(2) = TotalWonLabel2
        TotalWonLabel(3) = TotalWonLabel3
        TotalWonLabel(4) = TotalWonLabel4
        TotalWonLabel(5) = TotalWonLabel5
        TotalDealtLabel(0) = TotalDealtLabel0
        TotalDealtLabel(1) = TotalDealtLabel1
        TotalDealtLabel(2) = TotalDealtLabel2
        TotalDealtLabel(3) = TotalDealtLabel3
        TotalDealtLabel(4) = TotalDealtLabel4
        TotalDealtLabel(5) = TotalDealtLabel5
        ReturnLabel(0) = ReturnLabel0
        ReturnLabel(1) = ReturnLabel1
        ReturnLabel(2) = ReturnLabel2
        ReturnLabel(3) = ReturnLabel3
        ReturnLabel(4) = ReturnLabel4
        ReturnLabel(5) = ReturnLabel5
        ' The six game frames get identical bounds, so they occupy the same area of the form. The
        ' stats and progressive groups below are stacked the same way.
        StatsFrame1T7s.SetBounds(11, 10, 615, 340)
        StatsFrame25T7s.SetBounds(11, 10, 615, 340)
        StatsFrameCK.SetBounds(11, 10, 615, 340)
        StatsFrameDW.SetBounds(11, 10, 615, 340)
        StatsFrameMHP.SetBounds(11, 10, 615, 340)
        StatsFramePK.SetBounds(11, 10, 615, 340)
        GameStatsGroup0.SetBounds(6, 64, 278, 211)
        GameStatsGroup1.SetBounds(6, 64, 278, 211)
        GameStatsGroup2.SetBounds(6, 64, 278, 211)
        GameStatsGroup3.SetBounds(6, 64, 278, 211)
        GameStatsGroup4.SetBounds(6, 64, 278, 211)
        GameStatsGroup5.SetBounds(6, 64, 278, 211)
        ProgManGroup0.SetBounds(313, 21, 290, 307)
        ProgManGroup1.SetBounds(313, 21, 290, 307)
        ProgManGroup2.SetBounds(313, 21, 290, 307)
        ProgManGroup3.SetBounds(313, 21, 290, 307)
        ProgManGroup4.SetBounds(313, 21, 290, 307)
        ProgManGroup5.SetBounds(313, 21, 290, 307)
    End Sub

    ''' <summary>
    ''' InitiateValues must come before PopulateInfo and SelectMultiplier, because both index the
    ''' control arrays. Progressive values and limits are loaded before the panels are filled, so
    ''' the later steps see the stored figures.
    ''' </summary>
    Private Sub Classic_frmStats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        InitiateValues()

        LoadProgressive()
        LoadProgressiveLimits()

        Dim tempLost, tempWon As Double

        tempLost = dTotalLost
        tempWon = dTotalWon
        Dim tempDealt = dTotalDealt
        Dim tempPercent As Double

        'Calculate overall returns
        SWon.Text = Format(tempWon * 0.25, "$###,###,###,##0.00")
        ' Stored totals are multiplied by 0.25 for display, so a stored 1,000 shows as $250.00.
        SLost.Text = Format(tempLost * 0.25, "$###,###,###,##0.00")


        ' The value 0.23456 serves as a marker. If either total is below 1, the ratio is skipped
        ' and the label shows N/A. This also avoids dividing by a zero loss total.
        If tempLost < 1 Then tempPercent = 0.23456

        If tempWon < 1 Then tempPercent = 0.23456

        ' With won 300 and lost 400, the marker is never set and tempPercent starts at 0. It
        ' becomes 0.75, which the "##%" format renders as 75%.
        If tempPercent <> 0.23456 Then tempPercent = tempWon / tempLost

        If tempPercent = 0.23456 Then
            TSReturnLabel.Text = "N/A"
        Else
            TSReturnLabel.Text = Format(tempPercent, "##%")
        End If

        PopulateInfo()

        ' iCountMultiple is 1-based while SelectMultiplier takes a 0-based index, hence the -1. A
        ' stored value of 3 checks PMulti(2).
        SelectMultiplier(iCountMultiple - 1)

    End Sub

    ''' <summary>
    ''' Checks exactly the matching multiplier box and unchecks the other four. It then stores
    ''' index+1 in iCountMultiple and saves it to My.Settings so the choice persists across runs. An
    ''' index outside 0-4 leaves every box unchecked, but that index+1 is still stored.
    ''' </summary>
    Private Sub SelectMultiplier(ByVal index As Integer)


        For count = 0 To 4
            If index = count Then
                PMulti(count).CheckState = CheckState.Checked
            Else
                PMulti(count).CheckState = CheckState.Unchecked
            End If
        Next


        iCountMultiple = index + 1


        My.Settings.iCountMultipier = iCountMultiple
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Zeroes one game's in-memory counters and copies them into My.Settings. It saves immediately
    ''' so a restart does not bring back the old figures, then redraws through PopulateInfo.
    ''' ResetStatsButton1 through 5 repeat this pattern for the other game records and setting keys.
    ''' </summary>
    Private Sub ResetStatsButton0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetStatsButton0.Click
        NKenoInfo.dTotalKenoLost = 0
        NKenoInfo.dTotalKenoWon = 0
        NKenoInfo.dTotalBoardsDealt = 0


        My.Settings.NKTotalKenoLost = NKenoInfo.dTotalKenoLost
        My.Settings.NKTotalKenoWon = NKenoInfo.dTotalKenoWon
        My.Settings.NKTotalKenoDealt = NKenoInfo.dTotalBoardsDealt
        My.Settings.Save()

        PopulateInfo()

    End Sub

    Private Sub ResetStatsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetStatsButton1.Click
        SBKenoInfo.dTotalKenoLost = 0
        SBKenoInfo.dTotalKenoWon = 0
        SBKenoInfo.dTotalBoardsDealt = 0


        My.Settings.SBTotalKenoLost = SBKenoInfo.dTotalKenoLost
        My.Settings.SBTotalKenoWon = SBKenoInfo.dTotalKenoWon
        My.Settings.SBTotalKenoDealt = SBKenoInfo.dTotalBoardsDealt
        My.Settings.Save()

        PopulateInfo()
    End Sub

    Private Sub ResetStatsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetStatsButton2.Click
        LPokerStats.dTotalPokerLost = 0
        LPokerStats.dTotalPokerWon = 0
        LPokerStats.dTotalBoardsDealt = 0


        My.Settings.LTotalPokerLost = LPokerStats.dTotalPokerLost
        My.Settings.LTotalPokerWon = LPokerStats.dTotalPokerWon
        My.Settings.LTotalPokerDealt = LPokerStats.dTotalBoardsDealt
        My.Settings.Save()

        PopulateInfo()
    End Sub

    Private Sub ResetStatsButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetStatsButton3.Click
        ' FCKenoStats fields carry Poker in their names, but they are written to the FC keno
        ' setting keys.
        FCKenoStats.dTotalPokerLost = 0
        FCKenoStats.dTotalPokerWon = 0
        FCKenoStats.dTotalBoardsDealt = 0


        My.Settings.FCTotalKenoLost = FCKenoStats.dTotalPokerLost
        My.Settings.FCTotalKenoWon = FCKenoStats.dTotalPokerWon
        My.Settings.FCTotalKenoDealt = FCKenoStats.dTotalBoardsDealt
        My.Settings.Save()

        PopulateInfo()
    End Sub

    Private Sub ResetStatsButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetStatsButton4.Click
        DWPokerStats.dTotalPokerLost = 0
        DWPokerStats.dTotalPokerWon = 0
        DWPokerStats.dTotalBoardsDealt = 0


        My.Settings.DWTotalPokerLost = DWPokerStats.dTotalPokerLost
        My.Settings.DWTotalPokerWon = DWPokerStats.dTotalPokerWon
        My.Settings.DWTotalPokerDealt = DWPokerStats.dTotalBoardsDealt
        My.Settings.Save()

        PopulateInfo()
    End Sub

    Private Sub ResetStatsButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetStatsButton5.Click
        MPPokerStats.dTotalPokerLost = 0
        MPPokerStats.dTotalPokerWon = 0
        MPPokerStats.dTotalBoardsDealt = 0


        My.Settings.MPTotalPokerLost = MPPokerStats.dTotalPokerLost
        My.Settings.MPTotalPokerWon = MPPokerStats.dTotalPokerWon
        My.Settings.MPTotalPokerDealt = MPPokerStats.dTotalBoardsDealt
        My.Settings.Save()

        PopulateInfo()
    End Sub

    ''' <summary>
    ''' Zeroes the overall totals and persists them through BackupTotals. It then writes the display
    ''' directly instead of recomputing, since zero totals would give N/A anyway. On Error Resume
    ''' Next makes any failing statement get skipped, so the remaining lines still run.
    ''' </summary>
    Private Sub ResetOverAllReturnButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetOverAllReturnButton.Click
        On Error Resume Next
        dTotalWon = 0
        dTotalLost = 0
        dTotalDealt = 0

        BackupTotals()

        SWon.Text = Format(0, "$###,###,###,##0.00")
        SLost.Text = Format(0, "$###,###,###,##0.00")

        TSReturnLabel.Text = "N/A"
    End Sub

    ''' <summary>
    ''' Refreshes the launcher's labels before closing. Credits are divided by 4, and progressive
    ''' counts are reloaded with LoadProgressive. Each count is shown as count / 4 * 0.01, so 40,000
    ''' becomes $100.00.
    ''' </summary>
    Private Sub CloseStatsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseStatsButton.Click

        LoaderFrm.PlayerCash.Text = Format(dCredits / 4, "$###,###,##0.00")

        LoadProgressive()
        Dim hTemp As Double = dLPokerProgressiveCount / 4
        hTemp = hTemp * 0.01
        LoaderFrm.BigSevenProgLabel.Text = Format(hTemp, "$###,###,##0.00")

        hTemp = dNKenoProgressiveCount / 4
        hTemp = hTemp * 0.01
        LoaderFrm.KenoProgLabel.Text = Format(hTemp, "$###,###,##0.00")

        hTemp = dSBKenoProgressiveCount / 4
        hTemp = hTemp * 0.01
        LoaderFrm.SuperBallProgLabel.Text = Format(hTemp, "$###,###,##0.00")

        hTemp = dLsPokerProgressiveCount / 4
        hTemp = hTemp * 0.01

        hTemp = dDWPokerProgressiveCount / 4
        hTemp = hTemp * 0.01
        LoaderFrm.DeuceProgLabel.Text = Format(hTemp, "$###,###,##0.00")

        ' Closing the form ends it; the launcher then disposes it, so it is created again to show it
        ' next time.
        Me.Close()

    End Sub


    ''' <summary>
    ''' Puts this game's count back to its configured minimum, saves it and updates its label. It
    ''' then reruns TabPage1_Click to refresh the whole tab. That handler does not read its sender,
    ''' so passing vbNull has no effect there.
    ''' </summary>
    Private Sub ResetProgressive0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetProgressive0.Click
        dNKenoProgressiveCount = dProgressiveMinNormalKeno
        BackupProgressive()
        ProgAmountLabel(0).Text = Format(dNKenoProgressiveCount / 4 * 0.01, "$###,###,##0.00")
        TabPage1_Click(vbNull, e)

    End Sub

    Private Sub ResetProgressive1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetProgressive1.Click
        dSBKenoProgressiveCount = dProgressiveMinSuperBallKeno
        BackupProgressive()
        ProgAmountLabel(1).Text = Format(dSBKenoProgressiveCount / 4 * 0.01, "$###,###,##0.00")
        TabPage2_Click(vbNull, e)
    End Sub

    Private Sub ResetProgressive2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetProgressive2.Click
        dLPokerProgressiveCount = dProgressiveMinLPoker
        BackupProgressive()
        ProgAmountLabel(2).Text = Format(dLPokerProgressiveCount / 4 * 0.01, "$###,###,##0.00")
        TabPage3_Click(vbNull, e)
    End Sub

    ''' <summary>
    ''' Slot numbers line up across the controls: ResetProgressive n and UpdateProgressiveButton n
    ''' use array slot n and refresh TabPage n+1. Slot 3 holds the Ls poker counters.
    ''' </summary>
    Private Sub ResetProgressive3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetProgressive3.Click
        dLsPokerProgressiveCount = dProgressiveMinLsPoker
        BackupProgressive()
        ProgAmountLabel(3).Text = Format(dLsPokerProgressiveCount / 4 * 0.01, "$###,###,##0.00")
        TabPage4_Click(vbNull, e)
    End Sub

    Private Sub ResetProgressive4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetProgressive4.Click
        dDWPokerProgressiveCount = dProgressiveMinDWPoker
        BackupProgressive()
        ProgAmountLabel(4).Text = Format(dDWPokerProgressiveCount / 4 * 0.01, "$###,###,##0.00")
        TabPage5_Click(vbNull, e)
    End Sub


    ''' <summary>
    ''' Both text boxes are checked before any value changes, so a bad max entry also leaves the old
    ''' min in place. The offending box is cleared. Entries are converted to the count scale with /
    ''' 0.01 * 4, the inverse of the display formula: typing 100 gives 40,000.
    ''' </summary>
    Private Sub UpdateProgressiveButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateProgressiveButton4.Click
        If Not IsNumeric(InputMinTextBox(4).Text) Then
            MsgBox("Numbers only allowed for progressive amounts.")
            InputMinTextBox(4).Text = ""
            Exit Sub
        End If

        If Not IsNumeric(InputMaxTextBox(4).Text) Then
            MsgBox("Numbers only allowed for progressive amounts.")
            InputMaxTextBox(4).Text = ""
            Exit Sub
        End If

        dProgressiveMinDWPoker = CDbl(InputMinTextBox(4).Text) / 0.01 * 4
        dProgressiveMaxDWPoker = CDbl(InputMaxTextBox(4).Text) / 0.01 * 4
        ' The current count is only ever raised here, and only when the new minimum exceeds it.
        ' The limits are saved whether or not the count changed.
        If (dProgressiveMinDWPoker > dDWPokerProgressiveCount) Then
            dDWPokerProgressiveCount = dProgressiveMinDWPoker
            BackupProgressive()
            ProgAmountLabel(4).Text = Format(dDWPokerProgressiveCount / 4 * 0.01, "###,###,##0.00")
        End If
        BackUpProgressiveLimits()
    End Sub

    ''' <summary>
    ''' Same flow as UpdateProgressiveButton4, but for slot 0. Here the label is set before the
    ''' count is saved rather than after.
    ''' </summary>
    Private Sub UpdateProgressiveButton0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateProgressiveButton0.Click
        If Not IsNumeric(InputMinTextBox(0).Text) Then
            MsgBox("Numbers only allowed for progressive amounts.")
            InputMinTextBox(0).Text = ""
            Exit Sub
        End If

        If Not IsNumeric(InputMaxTextBox(0).Text) Then
            MsgBox("Numbers only allowed for progressive amounts.")
            InputMaxTextBox(0).Text = ""
            Exit Sub
        End If

        dProgressiveMinNormalKeno = CDbl(InputMinTextBox(0).Text) / 0.01 * 4
        dProgressiveMaxNormalKeno = CDbl(InputMaxTextBox(0).Text) / 0.01 * 4
        If (dProgressiveMinNormalKeno > dNKenoProgressiveCount) Then
            dNKenoProgressiveCount = dProgressiveMinNormalKeno
            ProgAmountLabel(0).Text = Format(dNKenoProgressiveCount / 4 * 0.01, "###,###,##0.00")
            BackupProgressive()
        End If
        BackUpProgressiveLimits()
    End Sub


    Private Sub UpdateProgressiveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateProgressiveButton1.Click
        If Not IsNumeric(InputMinTextBox(1).Text) Then
            MsgBox("Numbers only allowed for progressive amounts.")
            InputMinTextBox(1).Text = ""
            Exit Sub
        End If

        If Not IsNumeric(InputMaxTextBox(1).Text) Then
            MsgBox("Numbers only allowed for progressive amounts.")
            InputMaxTextBox(1).Text = ""
            Exit Sub
        End If

        dProgressiveMinSuperBallKeno = CDbl(InputMinTextBox(1).Text) / 0.01 * 4
        dProgressiveMaxSuperBallKeno = CDbl(InputMaxTextBox(1).Text) / 0.01 * 4
        If (dProgressiveMinSuperBallKeno > dSBKenoProgressiveCount) Then
            dSBKenoProgressiveCount = dProgressiveMinSuperBallKeno
            BackupProgressive()
            ProgAmountLabel(1).Text = Format(dSBKenoProgressiveCount / 4 * 0.01, "###,###,##0.00")
        End If
        BackUpProgressiveLimits()
    End Sub

    Private Sub UpdateProgressiveButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateProgressiveButton2.Click
        If Not IsNumeric(InputMinTextBox(2).Text) Then
            MsgBox("Numbers only allowed for progressive amounts.")
            InputMinTextBox(2).Text = ""
            Exit Sub
        End If

        If Not IsNumeric(InputMaxTextBox(2).Text) Then
            MsgBox("Numbers only allowed for progressive amounts.")
            InputMaxTextBox(2).Text = ""
            Exit Sub
        End If

        dProgressiveMinLPoker = CDbl(InputMinTextBox(2).Text) / 0.01 * 4
        dProgressiveMaxLPoker = CDbl(InputMaxTextBox(2).Text) / 0.01 * 4
        If (dProgressiveMinLPoker > dLPokerProgressiveCount) Then
            dLPokerProgressiveCount = dProgressiveMinLPoker
            BackupProgressive()
            ProgAmountLabel(2).Text = Format(dLPokerProgressiveCount / 4 * 0.01, "###,###,##0.00")
        End If
        BackUpProgressiveLimits()
    End Sub

    Private Sub UpdateProgressiveButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateProgressiveButton3.Click
        If Not IsNumeric(InputMinTextBox(3).Text) Then
            MsgBox("Numbers only allowed for progressive amounts.")
            InputMinTextBox(3).Text = ""
            Exit Sub
        End If

        If Not IsNumeric(InputMaxTextBox(3).Text) Then
            MsgBox("Numbers only allowed for progressive amounts.")
            InputMaxTextBox(3).Text = ""
            Exit Sub
        End If

        dProgressiveMinLsPoker = CDbl(InputMinTextBox(3).Text) / 0.01 * 4
        dProgressiveMaxLsPoker = CDbl(InputMaxTextBox(3).Text) / 0.01 * 4
        If (dProgressiveMinLsPoker > dLsPokerProgressiveCount) Then
            dLsPokerProgressiveCount = dProgressiveMinLsPoker
            BackupProgressive()
            ProgAmountLabel(3).Text = Format(dLsPokerProgressiveCount / 4 * 0.01, "###,###,##0.00")
        End If
        BackUpProgressiveLimits()
    End Sub

    ''' <summary>
    ''' Reads this game's totals from My.Settings rather than from NKenoInfo, so it shows what was
    ''' last saved. That is why the reset handlers save before the panels are redrawn.
    ''' </summary>
    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click
        TempLost = My.Settings.NKTotalKenoLost
        TempWon = My.Settings.NKTotalKenoWon
        TempDealt = My.Settings.NKTotalKenoDealt
        TotalBetLabel(0).Text = Format(TempLost * 0.25, "$###,###,##0.00")
        TotalWonLabel(0).Text = Format(TempWon * 0.25, "$###,###,##0.00")
        ' The dealt count is shown unscaled, unlike the money totals above, which are multiplied
        ' by 0.25.
        TotalDealtLabel(0).Text = Format(TempDealt, "###,###,##0")

        ' TempPercent is not a local variable, so it is cleared first. Otherwise a 0.23456 left
        ' over from an earlier call would force N/A even for valid totals.
        TempPercent = 0
        If TempLost < 1 Then
            TempPercent = 0.23456
        End If
        If TempWon < 1 Then
            TempPercent = 0.23456
        End If

        ' With lost 800 and won 600, neither check sets the marker, so the ratio is 0.75 and the
        ' label shows 75%.
        If TempPercent <> 0.23456 Then
            TempPercent = TempWon / TempLost
        End If
        If TempPercent = 0.23456 Then
            ReturnLabel(0).Text = "N/A"
        Else
            ReturnLabel(0).Text = Format(TempPercent, "##%")
        End If
        ' Converts the progressive count to money: 40,000 / 4 = 10,000, then * 0.01 = $100.00. The
        ' min and max boxes use the same conversion, which the update buttons reverse when reading
        ' them back.
        Temp = dNKenoProgressiveCount / 4
        Temp = Temp * 0.01
        ProgAmountLabel(0).Text = Format(Temp, "$###,###,##0.00")
        InputMinTextBox(0).Text = Format(dProgressiveMinNormalKeno / 4 * 0.01, "$###,###,##0.00")
        InputMaxTextBox(0).Text = Format(dProgressiveMaxNormalKeno / 4 * 0.01, "$###,###,##0.00")

    End Sub

 End Class
