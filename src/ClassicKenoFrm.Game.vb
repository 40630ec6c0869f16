' Runs one keno round on the form. InitiateValues restores the marked spots and lifetime totals
' and loads one of two pay tables. RunGame debits the bet, draws the balls, and decides hits, the
' super-ball bonus and jackpot eligibility. PayMe then turns the result into credits while
' animating the count. Both modes share one 10 by 10 dPay table, the balance dCredits, the hit
' count iTotalSpotsHit and the flags bSuperPay and bKenoJackpot, so RunGame must finish its draw
' before PayMe reads them. Amounts are kept in credits and shown as dollars at 0.25 per credit.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text

Partial Public Class ClassicKenoFrm
    Inherits System.Windows.Forms.Form

#Region "InitiateValues"
    ''' <summary>
    ''' Prepares the form for play. The settings load runs before the labels are set, so
    ''' SpotsMarkedLabel can show the restored count. The progressive count becomes dollars by
    ''' dividing by 4 and multiplying by 0.01: a count of 40000 becomes 10000, then 100, shown as
    ''' $100.00.
    ''' </summary>
    Private Sub InitiateValues()
        LoadProgressive()

        Dim dTempProg As Double

        ' Restores iTotalMarked and bSpotMarked from disk whichever mode is active; if the file is
        ' missing, both keep their current values.
        LoadNormalKenoSettings()

        Dim x As Integer
        ' Blanks all seven pay-preview and hit labels; indices 0 to 6 match the GonnaPay index
        ' that RunGame derives from marked minus hits.
        For x = 0 To 6
            GonnaPay(x).Text = ""
            NHitsPay(x).Text = ""
        Next
        SpotsHitLabel.Text = ""

        ' Lifetime statistics are kept separately per mode in application settings, so the mode
        ' decides which totals this session adds to.
        If bSuperBallMode = True Then
            dTotalKenoLost = My.Settings.SBTotalKenoLost
            dTotalKenoWon = My.Settings.SBTotalKenoWon
            dTotalBoardsDealt = My.Settings.SBTotalKenoDealt

        Else
            dTotalKenoLost = My.Settings.NKTotalKenoLost
            dTotalKenoWon = My.Settings.NKTotalKenoWon
            dTotalBoardsDealt = My.Settings.NKTotalKenoDealt
        End If

        ' Credit value that RunGame and PayMe use to turn credit counts into dollars for display.
        iMultiplier = 0.25
        iMaxMarked = 10
        iMaxBet = 10

        ' The draw loop runs from 0 through this value inclusive, so 19 gives 20 balls per game.
        iDrawAmount = 19

        iAmountBet = 0
        lGameSpeed = 150
        iSpeedSetting = 2
        If iTotalMarked > 0 Then
            SpotsMarkedLabel.Text = iTotalMarked
        End If

        If bSuperBallMode = True Then
            dTempProg = dSBKenoProgressiveCount / 4
            dTempProg = dTempProg * 0.01

            TitlePicSuper.Visible = True

            ' Super ball pay table. The row is spots marked minus one, the column is spots hit
            ' minus one, and the value is credits won per credit bet. For example, 5 marked with 5
            ' hit reads dPay(4,4) = 75. Row 0, one spot marked, pays nothing.
            dPay(0, 0) = 0
            dPay(0, 1) = 0
            dPay(0, 2) = 0
            dPay(0, 3) = 0
            dPay(0, 4) = 0
            dPay(0, 5) = 0
            dPay(0, 6) = 0
            dPay(0, 7) = 0
            dPay(0, 8) = 0
            dPay(0, 9) = 0

            dPay(1, 0) = 1
            dPay(1, 1) = 6
            dPay(1, 2) = 0
            dPay(1, 3) = 0
            dPay(1, 4) = 0
            dPay(1, 5) = 0
            dPay(1, 6) = 0
            dPay(1, 7) = 0
            dPay(1, 8) = 0
            dPay(1, 9) = 0

            dPay(2, 0) = 0
            dPay(2, 1) = 2
            dPay(2, 2) = 27
            dPay(2, 3) = 0
            dPay(2, 4) = 0
            dPay(2, 5) = 0
            dPay(2, 6) = 0
            dPay(2, 7) = 0
            dPay(2, 8) = 0
            dPay(2, 9) = 0

            dPay(3, 0) = 0
            dPay(3, 1) = 1
            dPay(3, 2) = 7
            dPay(3, 3) = 40
            dPay(3, 4) = 0
            dPay(3, 5) = 0
            dPay(3, 6) = 0
            dPay(3, 7) = 0
            dPay(3, 8) = 0
            dPay(3, 9) = 0

            dPay(4, 0) = 0
            dPay(4, 1) = 1
            dPay(4, 2) = 2
            dPay(4, 3) = 8
            dPay(4, 4) = 75
            dPay(4, 5) = 0
            dPay(4, 6) = 0
            dPay(4, 7) = 0
            dPay(4, 8) = 0
            dPay(4, 9) = 0

            dPay(5, 0) = 0
            dPay(5, 1) = 0
            dPay(5, 2) = 2
            dPay(5, 3) = 8
            dPay(5, 4) = 24
            dPay(5, 5) = 160
            dPay(5, 6) = 0
            dPay(5, 7) = 0
            dPay(5, 8) = 0
            dPay(5, 9) = 0

            dPay(6, 0) = 0
            dPay(6, 1) = 0
            dPay(6, 2) = 1
            dPay(6, 3) = 4
            dPay(6, 4) = 12
            dPay(6, 5) = 90
            dPay(6, 6) = 200
            dPay(6, 7) = 0
            dPay(6, 8) = 0
            dPay(6, 9) = 0


            dPay(7, 0) = 0
            dPay(7, 1) = 0
            dPay(7, 2) = 1
            dPay(7, 3) = 2
            dPay(7, 4) = 6
            dPay(7, 5) = 24
            dPay(7, 6) = 100
            dPay(7, 7) = 500
            dPay(7, 8) = 0
            dPay(7, 9) = 0

            dPay(8, 0) = 0
            dPay(8, 1) = 0
            dPay(8, 2) = 0
            dPay(8, 3) = 2
            dPay(8, 4) = 5
            dPay(8, 5) = 15
            dPay(8, 6) = 60
            dPay(8, 7) = 200
            dPay(8, 8) = 1000
            dPay(8, 9) = 0

            dPay(9, 0) = 0
            dPay(9, 1) = 0
            dPay(9, 2) = 0
            dPay(9, 3) = 1
            dPay(9, 4) = 4
            dPay(9, 5) = 8
            dPay(9, 6) = 25
            dPay(9, 7) = 150
            dPay(9, 8) = 500
            dPay(9, 9) = 1000

        Else


            dTempProg = dNKenoProgressiveCount / 4
            dTempProg = dTempProg * 0.01

            TitlePicTouch.Visible = True

            ' Normal pay table with the same layout. For example, 4 marked with 4 hit reads
            ' dPay(3,3) = 81, so a 2-credit bet wins 162 credits, shown as $40.50.
            dPay(0, 0) = 0
            dPay(0, 1) = 0
            dPay(0, 2) = 0
            dPay(0, 3) = 0
            dPay(0, 4) = 0
            dPay(0, 5) = 0
            dPay(0, 6) = 0
            dPay(0, 7) = 0
            dPay(0, 8) = 0
            dPay(0, 9) = 0

            dPay(1, 0) = 0
            dPay(1, 1) = 11
            dPay(1, 2) = 0
            dPay(1, 3) = 0
            dPay(1, 4) = 0
            dPay(1, 5) = 0
            dPay(1, 6) = 0
            dPay(1, 7) = 0
            dPay(1, 8) = 0
            dPay(1, 9) = 0

            dPay(2, 0) = 0
            dPay(2, 1) = 1
            dPay(2, 2) = 37
            dPay(2, 3) = 0
            dPay(2, 4) = 0
            dPay(2, 5) = 0
            dPay(2, 6) = 0
            dPay(2, 7) = 0
            dPay(2, 8) = 0
            dPay(2, 9) = 0

            dPay(3, 0) = 0
            dPay(3, 1) = 1
            dPay(3, 2) = 4
            dPay(3, 3) = 81
            dPay(3, 4) = 0
            dPay(3, 5) = 0
            dPay(3, 6) = 0
            dPay(3, 7) = 0
            dPay(3, 8) = 0
            dPay(3, 9) = 0

            dPay(4, 0) = 0
            dPay(4, 1) = 0
            dPay(4, 2) = 2
            dPay(4, 3) = 12
            dPay(4, 4) = 402
            dPay(4, 5) = 0
            dPay(4, 6) = 0
            dPay(4, 7) = 0
            dPay(4, 8) = 0
            dPay(4, 9) = 0

            dPay(5, 0) = 0
            dPay(5, 1) = 0
            dPay(5, 2) = 1
            dPay(5, 3) = 4
            dPay(5, 4) = 67
            dPay(5, 5) = 800
            dPay(5, 6) = 0
            dPay(5, 7) = 0
            dPay(5, 8) = 0
            dPay(5, 9) = 0

            dPay(6, 0) = 0
            dPay(6, 1) = 0
            dPay(6, 2) = 1
            dPay(6, 3) = 2
            dPay(6, 4) = 10
            dPay(6, 5) = 228
            dPay(6, 6) = 800
            dPay(6, 7) = 0
            dPay(6, 8) = 0
            dPay(6, 9) = 0


            dPay(7, 0) = 0
            dPay(7, 1) = 0
            dPay(7, 2) = 0
            dPay(7, 3) = 2
            dPay(7, 4) = 5
            dPay(7, 5) = 50
            dPay(7, 6) = 790
            dPay(7, 7) = 2500
            dPay(7, 8) = 0
            dPay(7, 9) = 0

            dPay(8, 0) = 0
            dPay(8, 1) = 0
            dPay(8, 2) = 0
            dPay(8, 3) = 1
            dPay(8, 4) = 4
            dPay(8, 5) = 11
            dPay(8, 6) = 254
            dPay(8, 7) = 1200
            dPay(8, 8) = 2500
            dPay(8, 9) = 0

            dPay(9, 0) = 0
            dPay(9, 1) = 0
            dPay(9, 2) = 0
            dPay(9, 3) = 0
            dPay(9, 4) = 1
            dPay(9, 5) = 14
            dPay(9, 6) = 75
            dPay(9, 7) = 890
            dPay(9, 8) = 1200
            dPay(9, 9) = 2500

        End If
        TouchToPlay.Visible = True

        ' Labels show dollars: credit counts are multiplied by 0.25, so 80 credits display as
        ' $20.00.
        ProgressiveLabel.Text = Format(dTempProg, "$###,###,##0.00")
        CreditsLabel.Text = Format(dCredits * 0.25, "$###,##0.00")
        AmountBetLabel.Text = Format(iAmountBet * 0.25, "###,##0.00")
        AmountWonLabel.Text = Format(dAmountWon * 0.25, "###,##0.00")
    End Sub
#End Region

#Region "ClearBoard"
    ''' <summary>
    ''' Resets the board display. All 80 number images are always cleared, but only when T is
    ''' between 1 and 4 are the marked checks redrawn, the won amount blanked, the 20 ball images
    ''' cleared and the seven pay-preview labels returned to their idle colour. Any other T leaves
    ''' the board without checks.
    ''' </summary>
    Private Sub ClearBoard(ByVal T As Integer)
        MessageLabel.Text = ""
        For I As Integer = 0 To 79
            NumberBox(I).Image = Nothing
        Next

        Select Case T
            Case 1 To 4
                ' Lets pending paint and input messages run before the board is rebuilt.
                System.Windows.Forms.Application.DoEvents()
                AmountWonLabel.Text = ""
                Check = My.Resources.CK_Marked

                For I As Integer = 0 To 79
                    If bSpotMarked(I) = True Then
                        NumberBox(I).Image = Check
                    End If
                Next

                SpotsMarkedLabel.Text = iTotalMarked

                For I As Integer = 0 To 19
                    BallPic(I).Image = Nothing
                Next
                For I As Integer = 0 To 6
                    GonnaPay(I).ForeColor = Color.AntiqueWhite
                Next
        End Select
    End Sub
#End Region

#Region "RunGame"
    ''' <summary>
    ''' Plays one round. The bet goes into the progressive and is taken from dCredits before
    ''' anything is drawn, so every round costs iAmountBet credits, win or lose. Each drawn number
    ''' is looked up in bSpotMarked: a hit updates iTotalSpotsHit and the board, and a miss shows
    ''' the number's normal image. After the draw, the jackpot rules are checked, PayMe credits any
    ''' win, and bGameRunning is cleared only after PayMe has finished counting.
    ''' </summary>
    Private Sub RunGame()

        ' Called with the bet before the debit; PayMe calls it again with 0 after a jackpot reset.
        AdvanceProgressive(iAmountBet)
        dCredits = dCredits - iAmountBet
        dTotalLost = dTotalLost + iAmountBet
        dTotalKenoLost = dTotalKenoLost + iAmountBet

        CreditsLabel.Text = Format(dCredits * iMultiplier, "$###,###,###,##0.00")


        ' T = 1 restores the marked-spot checks and clears the previous round's balls and
        ' highlights.
        ClearBoard(1)

        Dim iPayScale As Integer
        Dim bGonnaPay As Boolean
        SpotsHitLabel.Text = "0"

        GameOverPic.Visible = False
        WinnerPic.Visible = False
        SuperBallPayout.Visible = False
        WinnerLabel.Visible = False

        dTotalDealt = dTotalDealt + 1
        dTotalBoardsDealt = dTotalBoardsDealt + 1
        Dim y As Integer
        Dim bIsHit As Boolean
        Dim iBallCounter As Integer = 0

        ' Cleared each round so an earlier request to cut the count short does not carry into this
        ' round's count in PayMe.
        bPayNow = False

        iKeysPressed = 0

        bKenoJackpot = False

        iTotalSpotsHit = 0

        iTotalHits = 0

        Dim iPicNum As Integer
        ' GenerateNumbers runs 21 times before the draw reads iDrawNumbers(0) through
        ' iDrawNumbers(iDrawAmount).
        For I As Integer = 0 To 20
            GenerateNumbers()
        Next

        For y = 0 To iDrawAmount
            ' Only the latest payline stays green: the previous highlight returns to its idle
            ' colour before each ball.
            If bGonnaPay = True Then
                GonnaPay(iPayScale).ForeColor = Color.AntiqueWhite
            End If
            bGonnaPay = False
            bIsHit = False

            iPicNum = iDrawNumbers(y)

            ' A hit is decided by indexing the marked-spot array with the drawn number, which is
            ' also the NumberBox index, so drawn numbers must lie in 0 to 79.
            If bSpotMarked(iDrawNumbers(y)) = True Then
                If y < 20 Then
                    BallPic(y).Image = BallCheck
                End If
                bIsHit = True
                ' In super ball mode, a hit on the last ball sets bSuperPay, which makes PayMe
                ' quadruple the win and show the bonus payout image. The slot index is clamped to
                ' 19 so BallPic stays within its 20 images.
                If bSuperBallMode = True Then
                    If y = iDrawAmount Then
                        bSuperPay = True
                        iDrawCounter = 7
                        If y > 19 Then
                            y = 19
                        End If

                        BallPic(y).Image = BallX4
                    End If
                End If
                iTotalSpotsHit = iTotalSpotsHit + 1
                NumberBox(iPicNum).Image = My.Resources.CK_hit
                If bSoundEnabled = True Then PlaySound("hit_sound.dat")
                SpotsHitLabel.Text = iTotalSpotsHit
            End If

            If bIsHit = False Then
                ' A miss restores the box's normal picture from BoxHolder and shows the drawn
                ' ball's image; only the first 20 draws have a ball slot.
                NumberBox(iPicNum).Image = BoxHolder(iPicNum)

                If bSoundEnabled = True Then PlaySound("draw_sound.dat")
                If y < 20 Then
                    BallPic(y).Image = BallPicImage(iDrawNumbers(y))
                End If
            End If

            ' Waits lGameSpeed between balls and pumps messages, so each ball is painted and the
            ' form keeps responding during the draw.
            delay(lGameSpeed)
            System.Windows.Forms.Application.DoEvents()

            ' iBallCounter restarts on rounds where bDrawSwitch is set and otherwise counts this
            ' round's balls.
            If bDrawSwitch = True Then
                iBallCounter = 0
            Else
                iBallCounter = iBallCounter + 1
            End If

            ' Lights the pay-preview label for the current hit count once the table pays
            ' something. The index is marked minus hits: 7 marked with 5 hits lights GonnaPay(2).
            ' Every nonzero table entry with at least two hits keeps that index between 0 and 6.
            If iTotalSpotsHit > 1 Then
                If dPay(iTotalMarked - 1, iTotalSpotsHit - 1) > 0 Then
                    iPayScale = iTotalMarked - iTotalSpotsHit
                    GonnaPay(iPayScale).ForeColor = Color.Green
                    bGonnaPay = True
                End If
            End If
        Next

        ' When WinIt is set, the hit count is replaced with TempHits after the draw and the
        ' preview highlight is recomputed, so PayMe pays on TempHits rather than on the drawn
        ' hits.
        If WinIt = True Then
            iTotalSpotsHit = TempHits
            If dPay(iTotalMarked - 1, iTotalSpotsHit - 1) > 0 Then
                iPayScale = iTotalMarked - iTotalSpotsHit
                GonnaPay(iPayScale).ForeColor = Color.Green
                bGonnaPay = True
            End If
        End If


        ' Jackpot eligibility depends on spots marked, spots hit and bet size. For example, 8
        ' marked with 7 hit qualifies only with a bet above 19 credits, while 8 of 8 needs more
        ' than 5. Fewer than 6 marked never qualifies.
        If bSuperBallMode = True Then

            Select Case iTotalMarked
                Case 6
                    If iTotalSpotsHit = iTotalMarked And iAmountBet > 19 Then
                        bKenoJackpot = True
                    End If
                Case 7
                    If iTotalSpotsHit = iTotalMarked And iAmountBet > 9 Then
                        bKenoJackpot = True
                    End If
                Case 8
                    Select Case iTotalSpotsHit
                        Case 7
                            If iAmountBet > 19 Then
                                bKenoJackpot = True
                            End If
                        Case 8
                            If iAmountBet > 5 Then
                                bKenoJackpot = True
                            End If
                    End Select
                Case 9
                    Select Case iTotalSpotsHit
                        Case 8
                            If iAmountBet > 9 Then
                                bKenoJackpot = True
                            End If
                        Case 9
                            If iAmountBet > 5 Then
                                bKenoJackpot = True
                            End If
                    End Select
                Case 10
                    Select Case iTotalSpotsHit
                        Case 8
                            If iAmountBet > 19 Then
                                bKenoJackpot = True
                            End If
                        Case 9
                            If iAmountBet > 5 Then
                                bKenoJackpot = True
                            End If
                        Case 10
                            If iAmountBet > 5 Then
                                bKenoJackpot = True
                            End If
                    End Select
            End Select


        Else

            ' Normal mode uses the same thresholds except for 9 marked, where 8 or 9 hits qualify
            ' with any bet above 5 credits.
            Select Case iTotalMarked
                Case 6
                    If iTotalSpotsHit = iTotalMarked And iAmountBet > 19 Then
                        bKenoJackpot = True
                    End If
                Case 7
                    If iTotalSpotsHit = iTotalMarked And iAmountBet > 9 Then
                        bKenoJackpot = True
                    End If
                Case 8
                    Select Case iTotalSpotsHit
                        Case 7
                            If iAmountBet > 19 Then
                                bKenoJackpot = True
                            End If
                        Case 8
                            If iAmountBet > 5 Then
                                bKenoJackpot = True
                            End If
                    End Select
                Case 9
                    If iTotalSpotsHit > 7 And iAmountBet > 5 Then bKenoJackpot = True
                Case 10
                    Select Case iTotalSpotsHit
                        Case 8
                            If iAmountBet > 19 Then
                                bKenoJackpot = True
                            End If
                        Case 9
                            If iAmountBet > 5 Then
                                bKenoJackpot = True
                            End If
                        Case 10
                            If iAmountBet > 5 Then
                                bKenoJackpot = True
                            End If
                    End Select
            End Select

        End If


        ' PayMe reads iTotalSpotsHit, bSuperPay and bKenoJackpot as the draw left them, so it must
        ' run after the jackpot checks.
        PayMe()
        ' Flips bDrawSwitch every round, which decides whether iBallCounter restarts in the next
        ' round.
        If bDrawSwitch = False Then
            bDrawSwitch = True
        Else
            bDrawSwitch = False
        End If
        bGameRunning = False

    End Sub
#End Region

#Region "PayMe"
    ''' <summary>
    ''' Converts the round's result into credits. The base win is the bet times the dPay entry,
    ''' quadrupled when bSuperPay is set, and a jackpot replaces it with the current game's
    ''' progressive value. The win is counted up on screen one credit at a time, then added to
    ''' dCredits, the totals and dLastAmountWon.
    ''' </summary>
    Private Sub PayMe()
        ' This local hides the outer dAmountWon that InitiateValues displays, so that one is not
        ' changed here; the result is kept in dLastAmountWon instead.
        Dim dAmountWon As Double
        Dim iLoop As Double
        Dim iMarked As Integer = 0
        Dim iHits As Integer = 0
        Dim dTempProg As Double
        dAmountWon = 0

        ' Nothing is paid below two hits, even where the table has a nonzero one-hit entry. Marked
        ' and hit counts are capped at 10 so the lookup stays inside the table.
        If iTotalSpotsHit > 1 Then
            iMarked = iTotalMarked
            iHits = iTotalSpotsHit
            If iHits > 10 Then iHits = 10
            If iMarked > 10 Then iMarked = 10

            ' Example: a 4-credit bet in normal mode with 5 marked and 5 hit gives 4 * 402 = 1608
            ' credits, shown as $402.00.
            dAmountWon = iAmountBet * dPay(iMarked - 1, iHits - 1)

            ' The super ball bonus multiplies by 4, so 1608 would become 6432; the bonus image
            ' appears only when there is a win to multiply.
            If bSuperPay = True Then
                dAmountWon = dAmountWon * 4
                If dAmountWon > 0 Then
                    SuperBallPayout.Visible = True
                End If
            End If

            If bKenoJackpot = True Then

                If bSoundEnabled = True Then My.Computer.Audio.Play(My.Resources.Big_Win, AudioPlayMode.Background)

                ' GameNumber 1 uses the normal progressive and 2 the super ball one. The award is
                ' count / 4 * 0.01 * 4, which equals count * 0.01 credits, so a count of 40000
                ' pays 400 credits, the $100.00 that InitiateValues shows. Any other GameNumber
                ' keeps the table win.
                Select Case GameNumber
                    Case 1
                        dTempProg = dNKenoProgressiveCount / 4
                        dAmountWon = dNKenoProgressiveCount / 4
                        dAmountWon = dAmountWon * 0.01
                        dAmountWon = dAmountWon * 4
                        LowerJackpotPic.Visible = True
                        PotTimer.Enabled = True
                        Timerseconds(1)
                    Case 2
                        dTempProg = dSBKenoProgressiveCount / 4
                        dAmountWon = dSBKenoProgressiveCount / 4
                        dAmountWon = dAmountWon * 0.01
                        dAmountWon = dAmountWon * 4
                        LowerJackpotPic.Visible = True
                        PotTimer.Enabled = True
                        Timerseconds(1)

                End Select
            End If

        End If


        If dAmountWon > 100 Then MessageLabel.Text = "Press The Space Bar to Bypass Visual Credit Counting"

        ' A zero win ends here: the game-over picture shows, and credits, totals and
        ' dLastAmountWon are left untouched.
        If dAmountWon = 0 Then
            AmountWonLabel.Text = "0.00"
            GameOverPic.Visible = True

            Exit Sub
        End If

        ' The winner picture and label are used only without the super ball bonus, which shows its
        ' own payout image instead.
        If bSuperPay = False Then
            WinnerPic.Visible = True
            WinnerLabel.Visible = True
        End If

        ' Counts from 0 to the win inclusive, redrawing credits and the won amount at each step
        ' with a coin sound and a 40 ms pause unless WinIt is set. A 400-credit win takes 401
        ' steps. Only the display moves here; dCredits changes once, after the loop.
        For iLoop = 0 To dAmountWon
            If bSoundEnabled = True Then PlaySound("coins.dat")
            If WinIt = False Then
                delay(40)
            End If

            CreditsLabel.Text = Format((dCredits + iLoop) * iMultiplier, "$###,###,###,##0.00")
            AmountWonLabel.Text = Format((iLoop) * iMultiplier, "###,###,###,##0.00")

            ' Both games and both jackpot branches update WinnerLabel in the same way.
            Select Case GameNumber
                Case 1
                    If bKenoJackpot = True Then
                        If bSuperPay = False Then WinnerLabel.Text = Format(iLoop * iMultiplier, "###,###,###,##0.00")
                    Else
                        If bSuperPay = False Then WinnerLabel.Text = Format(iLoop * iMultiplier, "###,###,###,##0.00")
                    End If
                Case 2
                    If bKenoJackpot = True Then
                        If bSuperPay = False Then WinnerLabel.Text = Format(iLoop * iMultiplier, "###,###,###,##0.00")
                    Else
                        If bSuperPay = False Then WinnerLabel.Text = Format(iLoop * iMultiplier, "###,###,###,##0.00")
                    End If
            End Select

            ' When bPayNow is set, the count stops early and the message shows the full amount;
            ' the whole win is still credited below.
            If bPayNow = True Then
                MessageLabel.Text = "Winner Paid " & Format(dAmountWon * iMultiplier, "$###,###,###,##0.00") & ". Please Play Again."
                Exit For
            End If
        Next

        ' Lifetime totals and the balance receive the whole win wherever the count stopped.
        dTotalWon = dTotalWon + dAmountWon
        dTotalKenoWon = dTotalKenoWon + dAmountWon

        dCredits = dCredits + dAmountWon
        ' After a jackpot, the matching progressive drops back to its minimum, then
        ' AdvanceProgressive is called with 0 and the jackpot picture and timer are turned off.
        Select Case GameNumber
            Case 1
                If bKenoJackpot = True Then
                    dNKenoProgressiveCount = dProgressiveMinNormalKeno
                End If
            Case 2
                If bKenoJackpot = True Then
                    dSBKenoProgressiveCount = dProgressiveMinSuperBallKeno
                End If
        End Select

        If bKenoJackpot = True Then
            AdvanceProgressive(0)
            Timerseconds(3)
            LowerJackpotPic.Visible = False
            PotTimer.Enabled = False
        End If

        ' Cleared so the next round has no jackpot unless RunGame sets it again.
        bKenoJackpot = False

        If bSuperPay = False Then
            WinnerLabel.Text = Format(dAmountWon * iMultiplier, "###,###,###,##0.00")
            WinnerLabel.Visible = True
        End If
        If bSuperPay = False Then
            WinnerPic.Visible = True
        End If

        AmountWonLabel.Text = Format(dAmountWon * iMultiplier, "###,###,###,##0.00")
        CreditsLabel.Text = Format(dCredits * iMultiplier, "$###,###,###,##0.00")

        dLastAmountWon = dAmountWon
        dAmountWon = 0
    End Sub
#End Region

#Region "SaveNormalKenoSettings"
    ''' <summary>
    ''' Writes the marked spots to NKVar.dat in the user's application data folder, replacing any
    ''' earlier file. The layout is one Double holding iTotalMarked, followed by 80 Booleans in spot
    ''' order. LoadNormalKenoSettings reads exactly this sequence, so the two must change together.
    ''' </summary>
    Public Sub SaveNormalKenoSettings()


        Dim sXMLFile As String = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData, "NKVar.dat")

        Dim fsWriteXMLFile As New System.IO.FileStream(sXMLFile, IO.FileMode.Create)
        Dim bwCreateFile As New System.IO.BinaryWriter(fsWriteXMLFile)

        bwCreateFile.Write(CDbl(iTotalMarked))
        Dim x As Integer
        For x = 0 To 79
            bwCreateFile.Write(bSpotMarked(x))
        Next
        ' Closing the writer flushes the buffered values to the file before the stream closes.
        bwCreateFile.Close()
        fsWriteXMLFile.Close()

    End Sub
#End Region

#Region "LoadNormalKenoSettings"
    ''' <summary>
    ''' Reads back the layout written by SaveNormalKenoSettings. If the file cannot be opened, it
    ''' returns at once and leaves iTotalMarked and bSpotMarked as they were.
    ''' </summary>
    Public Sub LoadNormalKenoSettings()
        Dim sXMLFile As String = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData, "NKVar.dat")
        Dim bwCreateFile As System.IO.BinaryReader
        Dim fsCreateFile As System.IO.FileStream
        Try
            fsCreateFile = New System.IO.FileStream(sXMLFile, IO.FileMode.Open)
        Catch ex As Exception
            Exit Sub
        End Try

        bwCreateFile = New System.IO.BinaryReader(fsCreateFile)
        Dim x As Integer

        ' The count was stored as a Double and is converted back on assignment.
        iTotalMarked = bwCreateFile.ReadDouble()

        For x = 0 To 79
            bSpotMarked(x) = bwCreateFile.ReadBoolean
        Next


        bwCreateFile.Close()
        fsCreateFile.Close()
    End Sub

#End Region

#Region "NumberBox Clicks"
    ''' <summary>
    ''' Each number box click passes its zero-based spot index to MarkSpot. Box N maps to spot N,
    ''' matching the bSpotMarked and NumberBox indices used by the draw.
    ''' </summary>
    Private Sub NumberBox0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox0.Click
        MarkSpot(0)
    End Sub

    Private Sub NumberBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox1.Click
        MarkSpot(1)
    End Sub

    Private Sub NumberBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox2.Click
        MarkSpot(2)
    End Sub

    Private Sub NumberBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox3.Click
        MarkSpot(3)
    End Sub

    Private Sub NumberBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox4.Click
        MarkSpot(4)
    End Sub

    Private Sub NumberBox5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox5.Click
        MarkSpot(5)
    End Sub

    Private Sub NumberBox6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox6.Click
        MarkSpot(6)
    End Sub

    Private Sub NumberBox7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox7.Click
        MarkSpot(7)
    End Sub

    Private Sub NumberBox8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox8.Click
        MarkSpot(8)
    End Sub

    Private Sub NumberBox9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox9.Click
        MarkSpot(9)
    End Sub

    Private Sub NumberBox10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox10.Click
        MarkSpot(10)
    End Sub

    Private Sub NumberBox11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox11.Click
        MarkSpot(11)
    End Sub

    Private Sub NumberBox12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox12.Click
        MarkSpot(12)
    End Sub

    Private Sub NumberBox13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox13.Click
        MarkSpot(13)
    End Sub

    Private Sub NumberBox14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox14.Click
        MarkSpot(14)
    End Sub

    Private Sub NumberBox15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox15.Click
        MarkSpot(15)
    End Sub

    Private Sub NumberBox16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox16.Click
        MarkSpot(16)
    End Sub

    Private Sub NumberBox17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox17.Click
        MarkSpot(17)
    End Sub

    Private Sub NumberBox18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox18.Click
        MarkSpot(18)
    End Sub

    Private Sub NumberBox19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox19.Click
        MarkSpot(19)
    End Sub

    Private Sub NumberBox20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox20.Click
        MarkSpot(20)
    End Sub

    Private Sub NumberBox21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox21.Click
        MarkSpot(21)
    End Sub

    Private Sub NumberBox22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox22.Click
        MarkSpot(22)
    End Sub

    Private Sub NumberBox23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox23.Click
        MarkSpot(23)
    End Sub

    Private Sub NumberBox24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox24.Click
        MarkSpot(24)
    End Sub

    Private Sub NumberBox25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox25.Click
        MarkSpot(25)
    End Sub

    Private Sub NumberBox26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox26.Click
        MarkSpot(26)
    End Sub

    Private Sub NumberBox27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox27.Click
        MarkSpot(27)
    End Sub

    Private Sub NumberBox28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox28.Click
        MarkSpot(28)
    End Sub

    Private Sub NumberBox29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox29.Click
        MarkSpot(29)
    End Sub

    Private Sub NumberBox30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox30.Click
        MarkSpot(30)
    End Sub

    Private Sub NumberBox31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox31.Click
        MarkSpot(31)
    End Sub

    Private Sub NumberBox32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox32.Click
        MarkSpot(32)
    End Sub

    Private Sub NumberBox33_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox33.Click
        MarkSpot(33)
    End Sub

    Private Sub NumberBox34_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox34.Click
        MarkSpot(34)
    End Sub

    Private Sub NumberBox35_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox35.Click
        MarkSpot(35)
    End Sub

    Private Sub NumberBox36_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox36.Click
        MarkSpot(36)
    End Sub

    Private Sub NumberBox37_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox37.Click
        MarkSpot(37)
    End Sub

    Private Sub NumberBox38_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox38.Click
        MarkSpot(38)
    End Sub

    Private Sub NumberBox39_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox39.Click
        MarkSpot(39)
    End Sub

    Private Sub NumberBox40_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox40.Click
        MarkSpot(40)
    End Sub

    Private Sub NumberBox41_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox41.Click
        MarkSpot(41)
    End Sub

    Private Sub NumberBox42_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox42.Click
        MarkSpot(42)
    End Sub

    Private Sub NumberBox43_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox43.Click
        MarkSpot(43)
    End Sub

    Private Sub NumberBox44_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox44.Click
        MarkSpot(44)
    End Sub

    Private Sub NumberBox45_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox45.Click
        MarkSpot(45)
    End Sub

    Private Sub NumberBox46_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox46.Click
        MarkSpot(46)
    End Sub

    Private Sub NumberBox47_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox47.Click
        MarkSpot(47)
    End Sub

    Private Sub NumberBox48_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox48.Click
        MarkSpot(48)
    End Sub

    Private Sub NumberBox49_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox49.Click
        MarkSpot(49)
    End Sub

    Private Sub NumberBox50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox50.Click
        MarkSpot(50)
    End Sub

    Private Sub NumberBox51_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox51.Click
        MarkSpot(51)
    End Sub

    Private Sub NumberBox52_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox52.Click
        MarkSpot(52)
    End Sub

    Private Sub NumberBox53_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox53.Click
        MarkSpot(53)
    End Sub

    Private Sub NumberBox54_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox54.Click
        MarkSpot(54)
    End Sub

    Private Sub NumberBox55_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox55.Click
        MarkSpot(55)
    End Sub

    Private Sub NumberBox56_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox56.Click
        MarkSpot(56)
    End Sub

    Private Sub NumberBox57_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox57.Click
        MarkSpot(57)
    End Sub

    Private Sub NumberBox58_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox58.Click
        MarkSpot(58)
    End Sub

    Private Sub NumberBox59_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox59.Click
        MarkSpot(59)
    End Sub

    Private Sub NumberBox60_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox60.Click
        MarkSpot(60)
    End Sub

    Private Sub NumberBox61_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox61.Click
        MarkSpot(61)
    End Sub

    Private Sub NumberBox62_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox62.Click
        MarkSpot(62)
    End Sub

    Private Sub NumberBox63_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox63.Click
        MarkSpot(63)
    End Sub

    Private Sub NumberBox64_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox64.Click
        MarkSpot(64)
    End Sub

    Private Sub NumberBox65_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox65.Click
        MarkSpot(65)
    End Sub

    Private Sub NumberBox66_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberBox66.Click
        MarkSpot(66)
    End Sub
#End Region

End Class
