' Runs the button and keyboard handling of the keno form: marking up to ten of the board's number
' boxes, building a bet, quick picks, starting a draw, speed selection, cash out and the pay
' preview. The handlers share form-wide state such as iTotalMarked, iAmountBet, dCredits,
' bSpotMarked and bNewDraw, so the state one button leaves behind decides what the next button
' does. MarkSpot and the bet buttons refresh the pay preview through Payline after each change. A
' draw runs through StartButton_Click, which switches every action button off with DisableAll,
' runs RunGame, and then turns buttons back on with EnableButtons. Cash Out stores the running
' totals under the current mode's settings and returns to LoaderFrm.
Partial Public Class ClassicKenoFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Image that MarkSpot places on a number box when that spot is marked.
    ''' </summary>
    Dim Check As Object

    ''' <summary>
    ''' Each number box handler passes its box's own index to MarkSpot.
    ''' </summary>
    Private Sub NumberBox67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox67.Click
        MarkSpot(67)
    End Sub
    Private Sub NumberBox68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox68.Click
        MarkSpot(68)
    End Sub
    Private Sub NumberBox69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox69.Click
        MarkSpot(69)
    End Sub
    Private Sub NumberBox70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox70.Click
        MarkSpot(70)
    End Sub
    Private Sub NumberBox71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox71.Click
        MarkSpot(71)
    End Sub
    Private Sub NumberBox72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox72.Click
        MarkSpot(72)
    End Sub
    Private Sub NumberBox73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox73.Click
        MarkSpot(73)
    End Sub
    Private Sub NumberBox74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox74.Click
        MarkSpot(74)
    End Sub
    Private Sub NumberBox75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox75.Click
        MarkSpot(75)
    End Sub
    Private Sub NumberBox76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox76.Click
        MarkSpot(76)
    End Sub
    Private Sub NumberBox77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox77.Click
        MarkSpot(77)
    End Sub
    Private Sub NumberBox78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox78.Click
        MarkSpot(78)
    End Sub
    Private Sub NumberBox79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberBox79.Click
        MarkSpot(79)
    End Sub
    ''' <summary>
    ''' The DirectSound device is given this form as its cooperative window. EnableButtons reads
    ''' iTotalMarked, iAmountBet and dCredits, so it runs after the setup calls.
    ''' </summary>
    Private Sub ClassicKenoFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mobjDevice = New Microsoft.DirectX.DirectSound.Device
        mobjDevice.SetCooperativeLevel(Me, Microsoft.DirectX.DirectSound.CooperativeLevel.Normal)
        PopulateCoor()
        InitiateValues()
        SetControlProperties()
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Only switches buttons on and never off, so a button that is already off stays dark until its
    ''' own condition holds. Start needs three or more marked spots, a bet and credit. Bet Max needs
    ''' at least ten credits and three marks. For example, with two spots marked, a bet of 1 and 5
    ''' credits, Bet One and Quick Pick light up while Start and Bet Max are left as they were.
    ''' </summary>
    Public Sub EnableButtons()
        If iTotalMarked > 2 And iAmountBet > 0 And dCredits > 0 Then
            StartButton.Enabled = True
            StartButton.Image = My.Resources.CKSTARTLIT
        End If
        If dCredits > 0 Then
            BetOneButton.Enabled = True
            BetOneButton.Image = My.Resources.CKBETONELIT
        End If
        If dCredits > 9 And iTotalMarked > 2 Then
            BetMaxButton.Enabled = True
            BetMaxButton.Image = My.Resources.CKBETMAXLIT
        End If
        If iAmountBet > 0 Then
            QuickPickButton.Enabled = True
            QuickPickButton.Image = My.Resources.CKQUICKPICKLIT
        End If
        CashOutButton.Enabled = True
        CashOutButton.Image = My.Resources.CKCASHOUTLIT
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so nothing in this file attaches it to an event.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SaveNormalKenoSettings()
    End Sub

    Private Sub SetBallPosition()
    End Sub
    ''' <summary>
    ''' The board is cleared once the form is on screen, using game number 1.
    ''' </summary>
    Private Sub ClassicKenoFrm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ClearBoard(1)
    End Sub


    ''' <summary>
    ''' Toggles one spot. An unmarked spot can be marked only while nine or fewer are marked, which
    ''' caps the card at ten. With ten marked, clicking a new spot exits with nothing changed, while
    ''' clicking a marked spot unmarks it and drops the count to nine.
    ''' </summary>
    Private Sub MarkSpot(ByVal Spot As Integer)
        If bSpotMarked(Spot) = True Then
            iTotalMarked = iTotalMarked - 1
            bSpotMarked(Spot) = False
            NumberBox(Spot).Image = Nothing
        ElseIf iTotalMarked <= 9 Then
            bSpotMarked(Spot) = True
            NumberBox(Spot).Image = Check
            iTotalMarked = iTotalMarked + 1
        Else
            Exit Sub
        End If
        SpotsMarkedLabel.Text = CStr(iTotalMarked)
        ' Lets the spot image and count label repaint before the pay preview is rebuilt.
        Application.DoEvents()
        Payline(iAmountBet, iTotalMarked)
    End Sub


    ''' <summary>
    ''' Rebuilds the pay preview for t marked spots at the given bet. dPay is indexed as (spots - 1,
    ''' hits - 1), and the loop runs from the most hits down. It fills rows top to bottom and skips
    ''' hit counts that pay nothing, with c counting the rows used. For example, with t = 4, if only
    ''' 4 and 3 hits pay, row 0 shows 4 and row 1 shows 3. When t is 0 the loop does not run, so the
    ''' rows are simply left blank. When t is over 10 the old text stays.
    ''' </summary>
    Private Sub Payline(ByVal Bet As Integer, ByVal t As Integer)
        Dim a As Integer
        If t > 10 Then Exit Sub
        For a = 0 To 6
            NHitsPay(a).Text = ""
            GonnaPay(a).Text = ""
        Next
        Dim c As Integer = 0
        ' Each shown amount is Bet times iMultiplier times the table entry. For example, a bet of
        ' 2 with a multiplier of 1 and an entry of 5 shows $10.00.
        For a = t - 1 To 0 Step -1
            If Bet * dPay(t - 1, a) > 0 Then
                NHitsPay(c).Text = CStr(a + 1)
                ' For 6 to 10 spots, the top hit counts show "JackPot" instead of an amount once
                ' the bet passes a threshold. Here a is hits minus 1. For 8 spots, 7 hits (a = 6)
                ' becomes a jackpot when Bet > 19, and 8 hits (a = 7) when Bet > 5.
                Select Case t
                    Case 6
                        ' a > 4 means all six spots hit.
                        If a > 4 And Bet > 19 Then
                            GonnaPay(c).Text = "JackPot"
                        Else
                            GonnaPay(c).Text = Format(Bet * iMultiplier * dPay(t - 1, a), "$###,##0.00")
                        End If

                    Case 7
                        If a > 5 And Bet > 9 Then
                            GonnaPay(c).Text = "JackPot"
                        Else
                            GonnaPay(c).Text = Format(Bet * iMultiplier * dPay(t - 1, a), "$###,##0.00")
                        End If
                    Case 8
                        Select Case a
                            Case Is < 6
                                GonnaPay(c).Text = Format(Bet * iMultiplier * dPay(t - 1, a), "$###,##0.00")
                            Case 6
                                If Bet > 19 Then
                                    GonnaPay(c).Text = "JackPot"
                                Else
                                    GonnaPay(c).Text = Format(Bet * iMultiplier * dPay(t - 1, a), "$###,##0.00")
                                End If
                            Case 7
                                If Bet > 5 Then
                                    GonnaPay(c).Text = "JackPot"
                                Else
                                    GonnaPay(c).Text = Format(Bet * iMultiplier * dPay(t - 1, a), "$###,##0.00")
                                End If
                        End Select
                    Case 9
                        Select Case a
                            Case Is < 7
                                GonnaPay(c).Text = Format(Bet * iMultiplier * dPay(t - 1, a), "$###,##0.00")
                            Case 7
                                If Bet > 9 Then
                                    GonnaPay(c).Text = "JackPot"
                                Else
                                    GonnaPay(c).Text = Format(Bet * iMultiplier * dPay(t - 1, a), "$###,##0.00")
                                End If
                            Case 8
                                If Bet > 5 Then
                                    GonnaPay(c).Text = "JackPot"
                                Else
                                    GonnaPay(c).Text = Format(Bet * iMultiplier * dPay(t - 1, a), "$###,##0.00")
                                End If
                        End Select
                    Case 10
                        Select Case a
                            Case Is < 7
                                GonnaPay(c).Text = Format(Bet * iMultiplier * dPay(t - 1, a), "$###,##0.00")
                            Case 7
                                If Bet > 19 Then
                                    GonnaPay(c).Text = "JackPot"
                                Else
                                    GonnaPay(c).Text = Format(Bet * iMultiplier * dPay(t - 1, a), "$###,##0.00")
                                End If
                            Case 8
                                If Bet > 5 Then
                                    GonnaPay(c).Text = "JackPot"
                                Else
                                    GonnaPay(c).Text = Format(Bet * iMultiplier * dPay(t - 1, a), "$###,##0.00")
                                End If
                            Case 9
                                If Bet > 5 Then
                                    GonnaPay(c).Text = "JackPot"
                                Else
                                    GonnaPay(c).Text = Format(Bet * iMultiplier * dPay(t - 1, a), "$###,##0.00")
                                End If
                        End Select

                    Case Else
                        GonnaPay(c).Text = Format(Bet * iMultiplier * dPay(t - 1, a), "$###,##0.00")
                End Select
                c = c + 1
            End If
        Next a
    End Sub

    ''' <summary>
    ''' Once a draw has finished (bNewDraw), the bet restarts from zero, so each game's bet is built
    ''' up fresh. The bet rises by one unit while it is below iMaxBet and not equal to dCredits.
    ''' With iMaxBet 10 and 3 credits, presses give 1, 2, 3 and then stop.
    ''' </summary>
    Private Sub BetOneButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetOneButton.Click
        If bSoundEnabled Then My.Computer.Audio.Stop()
        StopMidi()
        bMarkingCards = True
        If bNewDraw = True Then
            iAmountBet = 0
        End If
        If iAmountBet < iMaxBet AndAlso iAmountBet <> dCredits Then
            iAmountBet = iAmountBet + 1
            If iTotalMarked > 1 Then Payline(iAmountBet, iTotalMarked)
            ' Here two marked spots are enough to light Start, provided the credits cover the bet.
            If iTotalMarked > 1 And iAmountBet > 0 Then
                If dCredits >= iAmountBet Then
                    StartButton.Enabled = True
                    StartButton.Image = My.Resources.CKSTARTLIT
                Else
                    StartButton.Enabled = False
                    StartButton.Image = Nothing
                End If
            Else
                StartButton.Enabled = False
                StartButton.Image = Nothing
            End If
            ' iAmountBet counts units, and the label shows the units times iMultiplier.
            AmountBetLabel.Text = Format(iMultiplier * iAmountBet, "###,##0.00")
            bNewDraw = False
            bMarkingCards = True
            ClearBoard(GameNumber)
        End If
    End Sub

    ''' <summary>
    ''' The won, lost and dealt totals are saved under the Super Ball keys or the normal keys,
    ''' depending on the mode being played. bSuperBallMode is cleared only after that choice is
    ''' made, before returning to the loader.
    ''' </summary>
    Private Sub CashOutButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CashOutButton.Click
        StopMidi()
        SaveNormalKenoSettings()
        If bSuperBallMode Then
            My.Settings.SBTotalKenoLost = dTotalKenoLost
            My.Settings.SBTotalKenoWon = dTotalKenoWon
            My.Settings.SBTotalKenoDealt = dTotalBoardsDealt
            My.Settings.Save()
        Else
            My.Settings.NKTotalKenoLost = dTotalKenoLost
            My.Settings.NKTotalKenoWon = dTotalKenoWon
            My.Settings.NKTotalKenoDealt = dTotalBoardsDealt
            My.Settings.Save()
        End If
        BackupProgressive()
        bSuperBallMode = False
        LoaderFrm.Show()
        Dispose()
    End Sub

    ''' <summary>
    ''' Clears the board-reset flag as the form closes.
    ''' </summary>
    Private Sub ClassicKenoFrm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        bBoardReset = False
    End Sub



    ''' <summary>
    ''' The pressed image is shown only while another unit can still be bet.
    ''' </summary>
    Private Sub BetOneButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BetOneButton.MouseDown
        If iAmountBet < iMaxBet Then
            BetOneButton.Image = My.Resources.CKBETONEDOWN
        End If
    End Sub

    ''' <summary>
    ''' Once the bet reaches the maximum the image is cleared. With iMaxBet 10, a bet of 10 passes
    ''' the "&gt; 9" test. Any bet above zero also lights Quick Pick.
    ''' </summary>
    Private Sub BetOneButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BetOneButton.MouseUp
        If iAmountBet > iMaxBet - 1 Then
            BetOneButton.Image = Nothing
        Else
            BetOneButton.Image = My.Resources.CKBETONELIT
        End If
        If iAmountBet > 0 Then
            QuickPickButton.Image = My.Resources.CKQUICKPICKLIT
            QuickPickButton.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Cycles the setting 1, 2, 3, 4, then back to 1, since reaching 5 wraps to 1. WinForms raises
    ''' Click before MouseUp, so SpeedButton_MouseUp applies the new setting.
    ''' </summary>
    Private Sub SpeedButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeedButton.Click
        iSpeedSetting = iSpeedSetting + 1
        If iSpeedSetting >= 5 Then iSpeedSetting = 1
    End Sub

    ''' <summary>
    ''' Shows the image for the setting in force when the button is pressed.
    ''' </summary>
    Private Sub SpeedButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SpeedButton.MouseDown
        Select Case iSpeedSetting
            Case 1
                SpeedButton.Image = My.Resources.CKSPEED1
            Case 2
                SpeedButton.Image = My.Resources.CKSPEED2
            Case 3
                SpeedButton.Image = My.Resources.CKSPEED3
            Case 4
                SpeedButton.Image = My.Resources.CKSPEED4
        End Select

    End Sub

    ''' <summary>
    ''' Higher settings give a smaller lGameSpeed, from 350 at setting 1 down to 50 at setting 4.
    ''' </summary>
    Private Sub SpeedButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SpeedButton.MouseUp
        Select Case iSpeedSetting
            Case 1
                lGameSpeed = 350
                SpeedButton.Image = My.Resources.CKSPEED1
            Case 2
                lGameSpeed = 200
                SpeedButton.Image = My.Resources.CKSPEED2
            Case 3
                lGameSpeed = 100
                SpeedButton.Image = My.Resources.CKSPEED3
            Case 4
                lGameSpeed = 50
                SpeedButton.Image = My.Resources.CKSPEED4
        End Select
    End Sub

    ''' <summary>
    ''' Switches off and blanks every action button except Speed, so no bet or start can be pressed
    ''' while a draw, Bet Max or Quick Pick is under way.
    ''' </summary>
    Private Sub DisableAll()
        StartButton.Enabled = False
        StartButton.Image = Nothing
        BetOneButton.Enabled = False
        BetOneButton.Image = Nothing
        QuickPickButton.Enabled = False
        QuickPickButton.Image = Nothing
        CashOutButton.Enabled = False
        CashOutButton.Image = Nothing
        BetMaxButton.Enabled = False
        BetMaxButton.Image = Nothing
        QuickPickButton.Enabled = False
        QuickPickButton.Image = Nothing
    End Sub

    ''' <summary>
    ''' bMarkingCards is cleared first, and the early return below handles a Bet Max press made with
    ''' too few spots marked.
    ''' </summary>
    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        StopMidi()
        bMarkingCards = False
        If iTotalMarked < 2 And iAmountBet > 0 Then
            ' Bet Max switched every button off before calling here.
            EnableButtons()
            Exit Sub
        End If
        WinnerPic.Visible = False
        TouchToPlay.Visible = False
        bSuperPay = False
        DisableAll()
        ' bGameRunning stays true for the whole RunGame call.
        bGameRunning = True
        bBoardReset = False
        RunGame()
        ' Marks the draw as finished, so the next Bet One press starts the bet again from zero.
        bNewDraw = True
        bBoardReset = False
        bGameRunning = False
        EnableButtons()
    End Sub


    ''' <summary>
    ''' Count is scaled by iCountMultiple and added only while the current mode's counter is below
    ''' its maximum, so the last step can carry it past that maximum. The display shows the counter
    ''' divided by 4, in cents. For example, a count of 1000 gives 250 cents, shown as $2.50. The
    ''' value is then backed up.
    ''' </summary>
    Private Sub AdvanceProgressive(ByVal Count As Integer)
        Dim t As Double
        Count = Count * iCountMultiple
        If bSuperBallMode Then
            If dSBKenoProgressiveCount < dProgressiveMaxSuperBallKeno Then
                dSBKenoProgressiveCount = dSBKenoProgressiveCount + Count
            End If
            t = CDbl(dSBKenoProgressiveCount / 4)
        Else
            If dNKenoProgressiveCount < dProgressiveMaxNormalKeno Then
                dNKenoProgressiveCount = dNKenoProgressiveCount + Count
            End If
            t = CDbl(dNKenoProgressiveCount / 4)
        End If
        t = t * 0.01
        ProgressiveLabel.Text = Format(t, "$###,###,##0.00")
        BackupProgressive()
    End Sub

    Private Sub StartButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles StartButton.MouseDown
        StartButton.Image = My.Resources.CKSTARTDOWN
    End Sub

    ''' <summary>
    ''' Steps the bet from 1 up to iMaxBet with a short delay between steps, so the label visibly
    ''' counts up. It then refreshes the preview and starts the draw straight away.
    ''' </summary>
    Private Sub BetMaxButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetMaxButton.Click
        StopMidi()
        Dim a As Integer
        DisableAll()
        For a = 0 To iMaxBet - 1
            iAmountBet = a + 1
            AmountBetLabel.Text = Format(iMultiplier * iAmountBet, "###,##0.00")
            delay(8)
        Next
        If iTotalMarked > 1 Then Payline(iAmountBet, iTotalMarked)
        StartButton_Click(StartButton, e)
    End Sub

    Private Sub BetMaxButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BetMaxButton.MouseDown
        BetMaxButton.Image = My.Resources.CKbetmaxdown
    End Sub

    ''' <summary>
    ''' Remembers how many spots were marked and clears the board. It then unmarks every marked
    ''' spot, since MarkSpot toggles, and marks that many generated numbers from iDrawNumbersA. With
    ''' five spots marked, five new spots appear one after another. With none marked, nothing is
    ''' picked.
    ''' </summary>
    Private Sub QuickPickButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuickPickButton.Click
        StopMidi()
        Dim a As Integer
        Dim sm As Integer
        bAutoMarking = True
        DisableAll()
        sm = iTotalMarked
        ClearBoard(1)
        GenerateNumbersA()
        For a = 0 To 79
            If bSpotMarked(a) Then MarkSpot(a)
        Next
        For a = 0 To sm - 1
            MarkSpot(iDrawNumbersA(a))
            delay(10)
        Next
        EnableButtons()
        bAutoMarking = False
    End Sub

    Private Sub QuickPickButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles QuickPickButton.MouseDown
        QuickPickButton.Image = My.Resources.CKQUICKPICKDOWN
    End Sub

    Private Sub QuickPickButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles QuickPickButton.MouseUp
        If iAmountBet > 0 Then
            QuickPickButton.Image = My.Resources.CKQUICKPICKLIT
            QuickPickButton.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Opens help as a modal dialog, so the board waits until help is closed.
    ''' </summary>
    Private Sub Keno_Help_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Keno_Help_Button.Click
        HelpFrm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Space sets bPayNow. Every key code is added to a running total. When the total equals one of
    ''' the listed sums, the draw amount or max bet changes and the total goes back to zero. Only
    ''' the sum counts, not the order of the keys, and totals that match nothing keep growing.
    ''' </summary>
    Private Sub ClassicKenoFrm_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Space Then bPayNow = True
        secret(e.KeyCode)
        Select Case iKeysPressed
            Case 1049
                iDrawAmount = 21
                MsgBox("Cheats Enabled" & vbCrLf & "Draw Amount is 22")
                iKeysPressed = 0
            Case 1371
                iDrawAmount = 25
                MsgBox("Cheats Enabled" & vbCrLf & "Draw Amount is 26")
                iKeysPressed = 0
            Case 1603
                iDrawAmount = 59
                MsgBox("Cheats Enabled" & vbCrLf & "Draw Amount is 40")
                iKeysPressed = 0
            Case 966 'Increased Bet Amount to 15
                iMaxBet = 15
                MsgBox("Cheats Enabled" & vbCrLf & "Max Bet Increased")
                iKeysPressed = 0
            Case 1288 'Max Bet Increased to 50
                iMaxBet = 50
                MsgBox("Cheats Enabled" & vbCrLf & "Max Bet Increased")
                iKeysPressed = 0
        End Select
    End Sub
    Private Sub secret(ByVal x As Integer)
        iKeysPressed = iKeysPressed + x
    End Sub

    ''' <summary>
    ''' Rnd is in [0, 1), so Int(Rnd * 8) gives an index from 0 to 7 into LowerJackpotImage on each
    ''' tick.
    ''' </summary>
    Private Sub PotTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PotTimer.Tick
        Dim i As Integer
        i = CInt(Int(Rnd() * 8)) + 0
        LowerJackpotPic.Image = LowerJackpotImage(i)
    End Sub

    ''' <summary>
    ''' Plays the big-win sound in the background when sound is enabled. It has no Handles clause.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If bSoundEnabled Then My.Computer.Audio.Play(My.Resources.Big_Win, AudioPlayMode.Background)
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Puts back each of the 80 box images saved in BoxHolder.
    ''' </summary>
    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim a As Integer
        For a = 0 To 79
            NumberBox(a).Image = BoxHolder(a)
        Next
    End Sub

    Private Sub Button1_Click_4(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlaySound("draw_sound.dat")
    End Sub
End Class
