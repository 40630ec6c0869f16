Partial Public Class Classic_frmStats
    Inherits System.Windows.Forms.Form


#Region " Total Bet Labels "

#End Region

#Region " Total Won Labels "

#End Region

#Region " Total Dealt Labels "

#End Region

#Region " Progressive Amount Labels "

#End Region

#Region " Input Min Labels "

#End Region

#Region " Input Max Labels "

#End Region

#Region " Return % Labels "

#End Region

    ''' <summary>
    ''' Runs on a click in the page area and refreshes row 1 from the same settings and progressive
    ''' as PopulateInfo case 2.
    ''' </summary>
    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

        ' TempLost, TempWon and TempDealt are not declared in this handler. Each tab handler
        ' overwrites all three before using them, so the values left by an earlier tab never reach
        ' this row's totals.
        TempLost = My.Settings.SBTotalKenoLost
        TempWon = My.Settings.SBTotalKenoWon
        TempDealt = My.Settings.SBTotalKenoDealt

        ' The counters hold credits worth 0.25 each, so 400 credits show as "$100.00".
        TotalBetLabel(1).Text = Format(TempLost * 0.25, "$###,###,##0.00")
        TotalWonLabel(1).Text = Format(TempWon * 0.25, "$###,###,##0.00")
        ' Dealt is shown without the 0.25 factor, as a whole number with grouping, so 1234567
        ' shows as "1,234,567".
        TotalDealtLabel(1).Text = Format(TempDealt, "###,###,##0")

        ' This reset is needed because the field keeps the previous tab's value, and a leftover
        ' 0.23456 would force "N/A" here.
        TempPercent = 0
        ' 0.23456 marks "no ratio". With nothing bet the division would be by zero, and with
        ' nothing won the row shows N/A rather than 0%.
        If TempLost < 1 Then TempPercent = 0.23456
        ' Both checks write the same marker, so either one alone sends the row to N/A. With 0 won
        ' and 500 bet, only this second line fires, and the row still shows N/A.
        If TempWon < 1 Then TempPercent = 0.23456

        ' When the marker is set, the jump skips the division. Otherwise both counters are at
        ' least 1, so the ratio below is finite and positive.
        If TempPercent = 0.23456 Then GoTo x
        ' Won and bet are in the same credit unit, so the 0.25 factor cancels: 920 won of 1000 bet
        ' gives 0.92.
        TempPercent = TempWon / TempLost

' Control reaches this label both from the jump and by falling through after the division, so the
' branch below handles both outcomes.
x:
        If TempPercent = 0.23456 Then
            ReturnLabel(1).Text = "N/A"
        Else
            ' "##%" scales by 100 and rounds to a whole percent, so 0.92 shows "92%" and 1.046
            ' shows "105%".
            ReturnLabel(1).Text = Format(TempPercent, "##%")
        End If

        ' The progressive count is divided by 4 and then by 100 to give dollars, so 10000 becomes
        ' 2500 and shows as "$25.00".
        Temp = dSBKenoProgressiveCount / 4
        ' In VB the / operator always divides in floating point, so an odd count keeps its
        ' fraction. 10001 / 4 = 2500.25, and times 0.01 that is 25.0025, which the two-decimal
        ' format rounds to "$25.00".
        Temp = Temp * 0.01

        ' The current amount goes to a label, while the minimum and maximum below go to text
        ' boxes. Any text already in those boxes is replaced each time this handler runs.
        ProgAmountLabel(1).Text = Format(Temp, "$###,###,##0.00")

        ' Minimum and maximum use the same conversion as the current amount, so the three figures
        ' compare directly.
        InputMinTextBox(1).Text = Format((dProgressiveMinSuperBallKeno / 4) * 0.01, "$###,###,##0.00")
        ' A maximum of 40000 gives 40000 / 4 * 0.01 = 100, shown as "$100.00".
        InputMaxTextBox(1).Text = Format((dProgressiveMaxSuperBallKeno / 4) * 0.01, "$###,###,##0.00")

    End Sub

    ''' <summary>
    ''' Refreshes row 2 from the same settings and progressive as PopulateInfo case 3.
    ''' </summary>
    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click

        ' This handler follows the same steps as TabPage2_Click with the L poker settings and row
        ' index 2. A change to a formula here must also be made in PopulateInfo case 3, or the two
        ' ways of filling row 2 will disagree.
        TempLost = My.Settings.LTotalPokerLost
        TempWon = My.Settings.LTotalPokerWon
        TempDealt = My.Settings.LTotalPokerDealt

        ' At 0.25 per credit, 1000 credits bet show as "$250.00".
        TotalBetLabel(2).Text = Format(TempLost * 0.25, "$###,###,##0.00")
        TotalWonLabel(2).Text = Format(TempWon * 0.25, "$###,###,##0.00")
        TotalDealtLabel(2).Text = Format(TempDealt, "###,###,##0")

        TempPercent = 0
        If TempLost < 1 Then TempPercent = 0.23456
        If TempWon < 1 Then TempPercent = 0.23456

        If TempPercent = 0.23456 Then GoTo x
        ' For example, 450 won of 500 bet gives 0.9, which the format below shows as "90%".
        TempPercent = TempWon / TempLost

x:
        If TempPercent = 0.23456 Then
            ReturnLabel(2).Text = "N/A"
        Else
            ReturnLabel(2).Text = Format(TempPercent, "##%")
        End If

        ' The L poker progressive uses the same conversion as the other rows, so a count of 2000
        ' becomes 500 and then 5, shown as "$5.00".
        Temp = dLPokerProgressiveCount / 4
        Temp = Temp * 0.01

        ProgAmountLabel(2).Text = Format(Temp, "$###,###,##0.00")

        ' The row 2 limits use the L poker minimum and maximum, the same values PopulateInfo case
        ' 3 writes into these boxes.
        InputMinTextBox(2).Text = Format((dProgressiveMinLPoker / 4) * 0.01, "$###,###,##0.00")
        InputMaxTextBox(2).Text = Format((dProgressiveMaxLPoker / 4) * 0.01, "$###,###,##0.00")

    End Sub

    ''' <summary>
    ''' Refreshes row 3 from the same settings and progressive as PopulateInfo case 4.
    ''' </summary>
    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Click

        TempLost = My.Settings.FCTotalKenoLost
        TempWon = My.Settings.FCTotalKenoWon
        TempDealt = My.Settings.FCTotalKenoDealt

        TotalBetLabel(3).Text = Format(TempLost * 0.25, "$###,###,##0.00")
        TotalWonLabel(3).Text = Format(TempWon * 0.25, "$###,###,##0.00")
        TotalDealtLabel(3).Text = Format(TempDealt, "###,###,##0")

        TempPercent = 0
        If TempLost < 1 Then TempPercent = 0.23456
        ' With 0 bet and 0 won, both lines fire. The marker is simply written twice, and the row
        ' shows N/A.
        If TempWon < 1 Then TempPercent = 0.23456

        If TempPercent = 0.23456 Then GoTo x
        ' Payback can pass 100%. 1200 won of 1000 bet gives 1.2, which shows as "120%".
        TempPercent = TempWon / TempLost

x:
        If TempPercent = 0.23456 Then
            ReturnLabel(3).Text = "N/A"
        Else
            ReturnLabel(3).Text = Format(TempPercent, "##%")
        End If

        ' Row 3 reads dLsPokerProgressiveCount in both this handler and PopulateInfo case 4. If
        ' one changes the progressive it reads, the other must change as well.
        Temp = dLsPokerProgressiveCount / 4
        Temp = Temp * 0.01

        ProgAmountLabel(3).Text = Format(Temp, "$###,###,##0.00")

        ' The Ls poker minimum and maximum go through the same divide-by-4 and times-0.01 steps as
        ' the current amount above.
        InputMinTextBox(3).Text = Format((dProgressiveMinLsPoker / 4) * 0.01, "$###,###,##0.00")
        InputMaxTextBox(3).Text = Format((dProgressiveMaxLsPoker / 4) * 0.01, "$###,###,##0.00")

    End Sub

    ''' <summary>
    ''' Refreshes row 4 from the same settings and progressive as PopulateInfo case 5.
    ''' </summary>
    Private Sub TabPage5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Click

        ' This handler fills row 4 from the DW poker counters with the same steps as the handlers
        ' above it.
        TempLost = My.Settings.DWTotalPokerLost
        TempWon = My.Settings.DWTotalPokerWon
        TempDealt = My.Settings.DWTotalPokerDealt

        TotalBetLabel(4).Text = Format(TempLost * 0.25, "$###,###,##0.00")
        TotalWonLabel(4).Text = Format(TempWon * 0.25, "$###,###,##0.00")
        TotalDealtLabel(4).Text = Format(TempDealt, "###,###,##0")

        TempPercent = 0
        If TempLost < 1 Then TempPercent = 0.23456
        If TempWon < 1 Then TempPercent = 0.23456

        If TempPercent = 0.23456 Then GoTo x
        ' For example, 3000 won of 4000 bet gives 0.75, shown as "75%".
        TempPercent = TempWon / TempLost

x:
        If TempPercent = 0.23456 Then
            ReturnLabel(4).Text = "N/A"
        Else
            ReturnLabel(4).Text = Format(TempPercent, "##%")
        End If

        ' The DW poker progressive count becomes dollars the same way: 8000 / 4 = 2000, and 2000 *
        ' 0.01 = 20, shown as "$20.00".
        Temp = dDWPokerProgressiveCount / 4
        Temp = Temp * 0.01

        ProgAmountLabel(4).Text = Format(Temp, "$###,###,##0.00")

        ' These boxes match the values PopulateInfo case 5 writes into row 4.
        InputMinTextBox(4).Text = Format((dProgressiveMinDWPoker / 4) * 0.01, "$###,###,##0.00")
        InputMaxTextBox(4).Text = Format((dProgressiveMaxDWPoker / 4) * 0.01, "$###,###,##0.00")

    End Sub

    ''' <summary>
    ''' Row 5 gets only totals and payback. No progressive, minimum or maximum is written for it
    ''' here or in PopulateInfo.
    ''' </summary>
    Private Sub TabPage6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6.Click

        ' Won is read before Lost here, unlike the other handlers. The order has no effect,
        ' because nothing is computed until all three values are loaded.
        TempWon = My.Settings.MPTotalPokerWon
        TempLost = My.Settings.MPTotalPokerLost
        TempDealt = My.Settings.MPTotalPokerDealt

        TotalBetLabel(5).Text = Format(TempLost * 0.25, "$###,###,##0.00")
        TotalWonLabel(5).Text = Format(TempWon * 0.25, "$###,###,##0.00")
        TotalDealtLabel(5).Text = Format(TempDealt, "###,###,##0")

        ' This reset matters here too. Nothing else in this handler clears TempPercent before the
        ' marker checks, and the field may still hold the marker from another tab.
        TempPercent = 0
        If TempLost < 1 Then TempPercent = 0.23456
        If TempWon < 1 Then TempPercent = 0.23456

        If TempPercent = 0.23456 Then GoTo x

        ' For example, 980 won of 1000 bet gives 0.98, shown as "98%".
        TempPercent = TempWon / TempLost
x:

        If TempPercent = 0.23456 Then
            ReturnLabel(5).Text = "N/A"
        Else
            ' The handler ends after the payback label, so the progressive label and the two limit
            ' boxes at index 5 keep whatever they held before.
            ReturnLabel(5).Text = Format(TempPercent, "##%")
        End If
    End Sub

    ''' <summary>
    ''' Fills all six rows in one pass. The row index is j - 1, so rows 1 to 5 line up with the
    ''' indices the tab handlers use.
    ''' </summary>
    Private Sub PopulateInfo()
        ' j runs from 1 to 6, and each value has its own case, so one call writes every row once,
        ' in order from row 0 to row 5.
        Dim j As Integer
        Dim NSMemberNames(12) As String

        For j = 1 To 6
            ' Declared inside the loop with initializers, these locals restart at 0 on every pass
            ' and hide the class fields. That way the sentinel check starts clean for each game.
            Dim TempLost As Double = 0
            Dim TempWon As Double = 0
            Dim TempDealt As Double = 0
            Dim TempPercent As Double = 0
            Dim Temp As Double = 0
            ' j = 1 writes row 0, which only case 1 fills. j = 6 writes row 5, the row
            ' TabPage6_Click refreshes.
            Dim index As Integer = j - 1

            ' Cases 2 to 6 repeat the bodies of TabPage2_Click to TabPage6_Click, with index in
            ' place of a literal row number. A change to a setting or formula must be made in both
            ' places to keep the two displays consistent.
            Select Case j
                Case 1
                    ' Row 0 reads the NK keno counters, and further down it reads the normal keno
                    ' progressive and limits.
                    TempLost = My.Settings.NKTotalKenoLost
                    TempWon = My.Settings.NKTotalKenoWon
                    TempDealt = My.Settings.NKTotalKenoDealt

                    TotalBetLabel(index).Text = Format(TempLost * 0.25, "$###,###,##0.00")
                    TotalWonLabel(index).Text = Format(TempWon * 0.25, "$###,###,##0.00")
                    TotalDealtLabel(index).Text = Format(TempDealt, "###,###,##0")

                    If TempLost < 1 Then TempPercent = 0.23456
                    If TempWon < 1 Then TempPercent = 0.23456

                    ' Line labels must be unique within a method, so each case jumps to its own
                    ' target.
                    If TempPercent = 0.23456 Then GoTo Invald
                    ' Both counters are at least 1 here, so the division cannot be by zero. 500
                    ' won of 400 bet gives 1.25, shown as "125%".
                    TempPercent = TempWon / TempLost

Invald:
                    If TempPercent = 0.23456 Then
                        ReturnLabel(index).Text = "N/A"
                    Else
                        ReturnLabel(index).Text = Format(TempPercent, "##%")
                    End If

                    ' This conversion is the same as the other rows, so a normal keno count of
                    ' 6000 shows as "$15.00".
                    Temp = dNKenoProgressiveCount / 4
                    Temp = Temp * 0.01

                    ProgAmountLabel(index).Text = Format(Temp, "$###,###,##0.00")
                    ' The line continuation only splits the statement. The result matches the
                    ' one-line min and max writes in the later cases.
                    InputMinTextBox(index).Text = _
                        Format((dProgressiveMinNormalKeno / 4) * 0.01, "$###,###,##0.00")
                    InputMaxTextBox(index).Text = _
                        Format((dProgressiveMaxNormalKeno / 4) * 0.01, "$###,###,##0.00")

                Case 2
                    TempLost = My.Settings.SBTotalKenoLost
                    TempWon = My.Settings.SBTotalKenoWon
                    TempDealt = My.Settings.SBTotalKenoDealt

                    TotalBetLabel(index).Text = Format(TempLost * 0.25, "$###,###,##0.00")
                    TotalWonLabel(index).Text = Format(TempWon * 0.25, "$###,###,##0.00")
                    TotalDealtLabel(index).Text = Format(TempDealt, "###,###,##0")

                    If TempLost < 1 Then TempPercent = 0.23456
                    If TempWon < 1 Then TempPercent = 0.23456

                    ' InvaldSB is local to this method like every other label, so the jump cannot
                    ' reach the labels in other cases.
                    If TempPercent = 0.23456 Then GoTo InvaldSB
                    TempPercent = TempWon / TempLost

InvaldSB:
                    If TempPercent = 0.23456 Then
                        ReturnLabel(index).Text = "N/A"
                    Else
                        ReturnLabel(index).Text = Format(TempPercent, "##%")
                    End If

                    ' This is the same progressive the row 1 tab handler reads, which keeps both
                    ' paths showing the same amount.
                    Temp = dSBKenoProgressiveCount / 4
                    Temp = Temp * 0.01

                    ProgAmountLabel(index).Text = Format(Temp, "$###,###,##0.00")
                    InputMinTextBox(index).Text = Format((dProgressiveMinSuperBallKeno / 4) * 0.01, "$###,###,##0.00")
                    InputMaxTextBox(index).Text = Format((dProgressiveMaxSuperBallKeno / 4) * 0.01, "$###,###,##0.00")

                Case 3
                    TempLost = My.Settings.LTotalPokerLost
                    TempWon = My.Settings.LTotalPokerWon
                    TempDealt = My.Settings.LTotalPokerDealt

                    TotalBetLabel(index).Text = Format(TempLost * 0.25, "$###,###,##0.00")
                    TotalWonLabel(index).Text = Format(TempWon * 0.25, "$###,###,##0.00")
                    TotalDealtLabel(index).Text = Format(TempDealt, "###,###,##0")

                    If TempLost < 1 Then TempPercent = 0.23456
                    If TempWon < 1 Then TempPercent = 0.23456

                    ' The label name does not change what happens. The jump only skips the
                    ' division for row 2.
                    If TempPercent = 0.23456 Then GoTo InvaldLDW
                    TempPercent = TempWon / TempLost

InvaldLDW:
                    If TempPercent = 0.23456 Then
                        ReturnLabel(index).Text = "N/A"
                    Else
                        ReturnLabel(index).Text = Format(TempPercent, "##%")
                    End If

                    Temp = dLPokerProgressiveCount / 4
                    Temp = Temp * 0.01

                    ProgAmountLabel(index).Text = Format(Temp, "$###,###,##0.00")
                    InputMinTextBox(index).Text = Format((dProgressiveMinLPoker / 4) * 0.01, "$###,###,##0.00")
                    InputMaxTextBox(index).Text = Format((dProgressiveMaxLPoker / 4) * 0.01, "$###,###,##0.00")

                Case 4
                    TempLost = My.Settings.FCTotalKenoLost
                    TempWon = My.Settings.FCTotalKenoWon
                    TempDealt = My.Settings.FCTotalKenoDealt

                    TotalBetLabel(index).Text = Format(TempLost * 0.25, "$###,###,##0.00")
                    TotalWonLabel(index).Text = Format(TempWon * 0.25, "$###,###,##0.00")
                    TotalDealtLabel(index).Text = Format(TempDealt, "###,###,##0")

                    If TempLost < 1 Then TempPercent = 0.23456
                    If TempWon < 1 Then TempPercent = 0.23456

                    ' If the marker is set, the division is skipped, and the FC keno row shows N/A
                    ' without reading either counter again.
                    If TempPercent = 0.23456 Then GoTo InvaldFF
                    TempPercent = TempWon / TempLost

InvaldFF:
                    If TempPercent = 0.23456 Then
                        ReturnLabel(index).Text = "N/A"
                    Else
                        ReturnLabel(index).Text = Format(TempPercent, "##%")
                    End If

                    ' Row 3 pairs the FC keno totals with the Ls poker progressive, the same
                    ' pairing TabPage4 uses.
                    Temp = dLsPokerProgressiveCount / 4
                    Temp = Temp * 0.01

                    ProgAmountLabel(index).Text = Format(Temp, "$###,###,##0.00")
                    InputMinTextBox(index).Text = Format((dProgressiveMinLsPoker / 4) * 0.01, "$###,###,##0.00")
                    InputMaxTextBox(index).Text = Format((dProgressiveMaxLsPoker / 4) * 0.01, "$###,###,##0.00")

                Case 5
                    TempLost = My.Settings.DWTotalPokerLost
                    TempWon = My.Settings.DWTotalPokerWon
                    TempDealt = My.Settings.DWTotalPokerDealt

                    TotalBetLabel(index).Text = Format(TempLost * 0.25, "$###,###,##0.00")
                    TotalWonLabel(index).Text = Format(TempWon * 0.25, "$###,###,##0.00")
                    TotalDealtLabel(index).Text = Format(TempDealt, "###,###,##0")

                    If TempLost < 1 Then TempPercent = 0.23456
                    If TempWon < 1 Then TempPercent = 0.23456

                    If TempPercent = 0.23456 Then GoTo InvaldDW
                    ' For example, 2500 won of 2000 bet gives 1.25, shown as "125%".
                    TempPercent = TempWon / TempLost

InvaldDW:
                    If TempPercent = 0.23456 Then
                        ReturnLabel(index).Text = "N/A"
                    Else
                        ReturnLabel(index).Text = Format(TempPercent, "##%")
                    End If

                    ' The DW progressive and its limits fill row 4 here, as TabPage5_Click does.
                    Temp = dDWPokerProgressiveCount / 4
                    Temp = Temp * 0.01

                    ProgAmountLabel(index).Text = Format(Temp, "$###,###,##0.00")
                    InputMinTextBox(index).Text = Format((dProgressiveMinDWPoker / 4) * 0.01, "$###,###,##0.00")
                    InputMaxTextBox(index).Text = Format((dProgressiveMaxDWPoker / 4) * 0.01, "$###,###,##0.00")

                Case 6
                    ' Case 6 reads Lost before Won, the reverse of TabPage6_Click. Both read the
                    ' same three settings, so the row ends up the same.
                    TempLost = My.Settings.MPTotalPokerLost
                    TempWon = My.Settings.MPTotalPokerWon
                    TempDealt = My.Settings.MPTotalPokerDealt

                    TotalBetLabel(index).Text = Format(TempLost * 0.25, "$###,###,##0.00")
                    TotalWonLabel(index).Text = Format(TempWon * 0.25, "$###,###,##0.00")
                    TotalDealtLabel(index).Text = Format(TempDealt, "###,###,##0")

                    If TempLost < 1 Then TempPercent = 0.23456
                    If TempWon < 1 Then TempPercent = 0.23456

                    If TempPercent = 0.23456 Then GoTo InvaldMP
                    ' This is the last computed ratio. No progressive code follows in case 6, so
                    ' the loop ends after this row's payback label.
                    TempPercent = TempWon / TempLost

InvaldMP:
                    If TempPercent = 0.23456 Then
                        ReturnLabel(index).Text = "N/A"
                    Else
                        ReturnLabel(index).Text = Format(TempPercent, "##%")
                    End If

            End Select
        Next j
    End Sub

    ''' <summary>
    ''' Buttons numbered 1 to 5 pass zero-based choices 0 to 4 to SelectMultiplier.
    ''' </summary>
    Private Sub PMulti_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PMulti_1.Click
        SelectMultiplier(0)
    End Sub


    ''' <summary>
    ''' This handler and the three after it forward their button number minus one. The choice index
    ''' is the only value these handlers pass to SelectMultiplier.
    ''' </summary>
    Private Sub PMulti_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PMulti_2.Click
        SelectMultiplier(1)
    End Sub

    Private Sub PMulti_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PMulti_3.Click
        SelectMultiplier(2)
    End Sub

    Private Sub PMulti_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PMulti_4.Click
        SelectMultiplier(3)
    End Sub

    Private Sub PMulti_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PMulti_5.Click
        SelectMultiplier(4)
    End Sub

End Class
