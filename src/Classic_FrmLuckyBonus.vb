''' <summary>
''' Runs a pick-one-of-three bonus round. On load it restores a persisted round counter and uses the
''' current bet and that counter to choose an eight-entry prize table. It then shuffles the table's
''' indices and gives three of the entries to the three pots. Clicking a pot locks all three, counts
''' the payout up on that pot's label, and advances and saves the counter. Only after that is the
''' exit button shown. GeneratePotValue reads the counter, so LoadBonusCounter must run before it,
''' and the click is the only place the counter is advanced and saved.
''' </summary>
Public Class Classic_FrmLuckyBonus

#Region "Declarations"
    ''' <summary>
    ''' Prize amounts for the three pots, indexed like Pots and LuckyPayLabel; filled at the end of
    ''' GeneratePotValue and read by the click handler.
    ''' </summary>
    Private PotValues(2) As Double
    ''' <summary>
    ''' Eight-entry prize table chosen for the current bet and counter tier; only the three entries
    ''' picked by LuckyNumbers(0..2) reach the pots.
    ''' </summary>
    Private TempValues(7) As Double
    ''' <summary>
    ''' A shuffled permutation of 0..7 built by GeneratePots; its first three entries are distinct,
    ''' so no two pots draw the same table slot.
    ''' </summary>
    Private LuckyNumbers(7) As Integer
    ''' <summary>
    ''' Persisted round counter selecting the prize tier (0-8, 9-15, 16-20, above 20); it wraps to 0
    ''' once it passes 23.
    ''' </summary>
    Private iLuckyBonusCount As Double
    ''' <summary>
    ''' Control arrays filled on load so pot index 0..2 can address the matching picture box and
    ''' payout label.
    ''' </summary>
    Private Pots(2) As PictureBox, LuckyPayLabel(2) As Label
#End Region


    ''' <summary>
    ''' The control arrays are filled first because the later steps index them. The counter is then
    ''' loaded before the pot values are generated, since the tier choice in GeneratePotValue reads
    ''' it.
    ''' </summary>
    Private Sub Classic_FrmLuckyBonus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Pots(0) = Pots0
        Pots(1) = Pots1
        Pots(2) = Pots2

        LuckyPayLabel(0) = LuckyPayLabel0
        LuckyPayLabel(1) = LuckyPayLabel1
        LuckyPayLabel(2) = LuckyPayLabel2

        LoadBonusCounter()
        GeneratePotValue()
        For ix As Integer = 0 To 2
            Pots(ix).Cursor = Cursors.Hand
        Next

    End Sub

    ''' <summary>
    ''' Shared body for the three pot click handlers; Index is the chosen pot, 0 to 2.
    ''' </summary>
    Private Sub Pots_ClickSub(ByVal Index As Integer)
        ' Any runtime error below skips that statement and carries on, so the counter save and the
        ' exit button are still reached.
        On Error Resume Next
        ' The counter moves forward once per completed pick. The tier for this round was already
        ' chosen on load from the value before this increment.
        iLuckyBonusCount += 1


        ' Disabling every pot, not just the clicked one, limits the round to a single pick.
        For ix As Integer = 0 To 2
            Pots(ix).Enabled = False
        Next
        LuckyPayLabel(Index).Text = ""
        LuckyPayLabel(Index).Visible = True

        ' For LPoker the pot was built from a bet scaled by 4 in GeneratePotValue, so dividing by
        ' 4 here brings the payout back down. For example, a bet of 2 becomes 8, tier 0-8 gives
        ' slot values such as 24, and the pick pays 24 / 4 = 6.
        Select Case GameNumber
            Case LSPoker
                dLuckyBonusWon = PotValues(Index)

            Case LPoker
                dLuckyBonusWon = PotValues(Index) / 4

        End Select

        ' Wrap rule: a stored 23 still used the top tier on load, becomes 24 here and is reset to
        ' 0, so the next round starts again in the lowest tier.
        If iLuckyBonusCount > 23 Then iLuckyBonusCount = 0

        For c As Double = 1 To (dLuckyBonusWon - 1)
            LuckyPayLabel(Index).Text = Format(c * iMultiplier, "$###,###,##0.00")
            delay(90)
            PlayMidi("5_.sgt")
        Next

        ' The final amount is written outside the loop so fractional wins from the LPoker division
        ' are displayed exactly.
        LuckyPayLabel(Index).Text = Format(dLuckyBonusWon * iMultiplier, "$###,###,##0.00")

        ' The counter is saved and exit is offered only after this pause. Closing before a pick
        ' therefore leaves the stored counter unchanged.
        delay(2000)
        SaveBonusCounter()
        ExitButton.Visible = True

    End Sub

#Region "SaveBonusCounter"
    Private Sub SaveBonusCounter()

        ' Writes the in-memory counter to application settings and saves at once, so the tier
        ' progress carries over to the next time the form opens.
        My.Settings.iLuckyBonusCount = iLuckyBonusCount
        My.Settings.Save()
    End Sub
#End Region 

#Region "LoadBonusCounter"
    Private Sub LoadBonusCounter()
        ' Restores the counter saved by SaveBonusCounter; it must be called before
        ' GeneratePotValue.
        iLuckyBonusCount = My.Settings.iLuckyBonusCount

    End Sub
#End Region

    ''' <summary>
    ''' Fills TempValues from a two-level lookup: the outer level is the bet, the inner level is the
    ''' counter tier. It then draws three distinct slots via GeneratePots into PotValues.
    ''' </summary>
    Private Sub GeneratePotValue()
        Array.Clear(TempValues, 0, 7) ' (source, start index, count)

        ' For LPoker the scaled bet is written back to gTempBet itself, so any code reading
        ' gTempBet after this form loads sees the value multiplied by 4.
        Select Case GameNumber
            Case LSPoker
                gTempBet = gTempBet
            Case LPoker
                gTempBet = gTempBet * 4
        End Select

        ' Bets of 1 and 2 scale their entries by iLuckyBet, while larger bet ranges use fixed
        ' amounts. A bet matching no case leaves TempValues as the clear above left it.
        Select Case gTempBet
            Case Is = 1
                ' The counter tiers are the same for every bet: 0-8, 9-15, 16-20, and anything
                ' above 20, which after the wrap means 21 to 23.
                Select Case iLuckyBonusCount

                    Case 0 To 8

                        TempValues(0) = iLuckyBet * 2
                        TempValues(1) = iLuckyBet * 3
                        TempValues(2) = iLuckyBet * 5
                        TempValues(3) = iLuckyBet * 2
                        TempValues(4) = iLuckyBet * 6
                        TempValues(5) = iLuckyBet * 5
                        TempValues(6) = iLuckyBet * 2
                        TempValues(7) = iLuckyBet * 3

                    Case 9 To 15

                        TempValues(0) = iLuckyBet * 3
                        TempValues(1) = iLuckyBet * 4
                        TempValues(2) = iLuckyBet * 6
                        TempValues(3) = iLuckyBet * 10
                        TempValues(4) = iLuckyBet * 6
                        TempValues(5) = iLuckyBet * 5
                        TempValues(6) = iLuckyBet * 4
                        TempValues(7) = iLuckyBet * 3

                    Case 16 To 20

                        TempValues(0) = iLuckyBet * 5
                        TempValues(1) = iLuckyBet * 8
                        TempValues(2) = iLuckyBet * 9
                        TempValues(3) = iLuckyBet * 20
                        TempValues(4) = iLuckyBet * 8
                        TempValues(5) = iLuckyBet * 7
                        TempValues(6) = iLuckyBet * 8
                        TempValues(7) = iLuckyBet * 6

                    Case Is > 20
                        TempValues(0) = iLuckyBet * 20
                        TempValues(1) = iLuckyBet * 33
                        TempValues(2) = iLuckyBet * 22
                        TempValues(3) = iLuckyBet * 35
                        TempValues(4) = iLuckyBet * 20
                        TempValues(5) = iLuckyBet * 18
                        TempValues(6) = iLuckyBet * 17
                        TempValues(7) = iLuckyBet * 32
                End Select


            ' Same layout as bet 1 but with half-step multipliers, so a pot can hold a fractional
            ' multiple of iLuckyBet.
            Case Is = 2

                Select Case iLuckyBonusCount

                    Case 0 To 8

                        TempValues(0) = iLuckyBet * 1.5
                        TempValues(1) = iLuckyBet * 3
                        TempValues(2) = iLuckyBet * 5
                        TempValues(3) = iLuckyBet * 1.5
                        TempValues(4) = iLuckyBet * 6
                        TempValues(5) = iLuckyBet * 2.5
                        TempValues(6) = iLuckyBet * 2
                        TempValues(7) = iLuckyBet * 3

                    Case 9 To 15

                        TempValues(0) = iLuckyBet * 3
                        TempValues(1) = iLuckyBet * 4
                        TempValues(2) = iLuckyBet * 5.5
                        TempValues(3) = iLuckyBet * 10
                        TempValues(4) = iLuckyBet * 6
                        TempValues(5) = iLuckyBet * 5
                        TempValues(6) = iLuckyBet * 4.5
                        TempValues(7) = iLuckyBet * 3

                    Case 16 To 20

                        TempValues(0) = iLuckyBet * 5
                        TempValues(1) = iLuckyBet * 7.5
                        TempValues(2) = iLuckyBet * 8
                        TempValues(3) = iLuckyBet * 20
                        TempValues(4) = iLuckyBet * 8
                        TempValues(5) = iLuckyBet * 8.5
                        TempValues(6) = iLuckyBet * 8
                        TempValues(7) = iLuckyBet * 6

                    Case Is > 20
                        TempValues(0) = iLuckyBet * 16.5
                        TempValues(1) = iLuckyBet * 6.5
                        TempValues(2) = iLuckyBet * 22
                        TempValues(3) = iLuckyBet * 14.5
                        TempValues(4) = iLuckyBet * 20
                        TempValues(5) = iLuckyBet * 17.5
                        TempValues(6) = iLuckyBet * 5
                        TempValues(7) = iLuckyBet * 11.5
                End Select

            ' From here on the table holds fixed amounts that do not depend on iLuckyBet.
            Case Is = 3

                Select Case iLuckyBonusCount

                    Case 0 To 8

                        TempValues(0) = 4
                        TempValues(1) = 8
                        TempValues(2) = 7
                        TempValues(3) = 12
                        TempValues(4) = 5
                        TempValues(5) = 9
                        TempValues(6) = 14
                        TempValues(7) = 4

                    Case 9 To 15

                        TempValues(0) = 16
                        TempValues(1) = 24
                        TempValues(2) = 7
                        TempValues(3) = 12
                        TempValues(4) = 11
                        TempValues(5) = 9
                        TempValues(6) = 14
                        TempValues(7) = 20

                    Case 16 To 20

                        TempValues(0) = 16
                        TempValues(1) = 24
                        TempValues(2) = 36
                        TempValues(3) = 12
                        TempValues(4) = 40
                        TempValues(5) = 20
                        TempValues(6) = 28
                        TempValues(7) = 20

                    Case Is > 20
                        TempValues(0) = 16
                        TempValues(1) = 49
                        TempValues(2) = 36
                        TempValues(3) = 32
                        TempValues(4) = 53
                        TempValues(5) = 40
                        TempValues(6) = 39
                        TempValues(7) = 20

                End Select

            ' Under LPoker a base bet of 1 arrives here as 4, because of the scaling above.
            Case 4 To 7

                Select Case iLuckyBonusCount


                    Case 0 To 8
                        TempValues(0) = 12
                        TempValues(1) = 14
                        TempValues(2) = 17
                        TempValues(3) = 20
                        TempValues(4) = 24
                        TempValues(5) = 28
                        TempValues(6) = 22
                        TempValues(7) = 16

                    Case 9 To 15

                        TempValues(0) = 16
                        TempValues(1) = 24
                        TempValues(2) = 23
                        TempValues(3) = 38
                        TempValues(4) = 20
                        TempValues(5) = 28
                        TempValues(6) = 27
                        TempValues(7) = 20

                    Case 16 To 20

                        TempValues(0) = 24
                        TempValues(1) = 32
                        TempValues(2) = 23
                        TempValues(3) = 38
                        TempValues(4) = 48
                        TempValues(5) = 47

                        TempValues(6) = 40
                        TempValues(7) = 28


                    Case Is > 20
                        TempValues(0) = 46
                        TempValues(1) = 40
                        TempValues(2) = 32
                        TempValues(3) = 38
                        TempValues(4) = 60
                        TempValues(5) = 47
                        TempValues(6) = 52
                        TempValues(7) = 51
                End Select

            Case 8 To 11

                Select Case iLuckyBonusCount

                    Case 0 To 8
                        TempValues(0) = 16
                        TempValues(1) = 18
                        TempValues(2) = 21
                        TempValues(3) = 24
                        TempValues(4) = 32
                        TempValues(5) = 40
                        TempValues(6) = 31
                        TempValues(7) = 44


                    Case 9 To 15

                        TempValues(0) = 16
                        TempValues(1) = 18
                        TempValues(2) = 25
                        TempValues(3) = 28
                        TempValues(4) = 36
                        TempValues(5) = 52
                        TempValues(6) = 35
                        TempValues(7) = 60


                    Case 16 To 20

                        TempValues(0) = 75
                        TempValues(1) = 43
                        TempValues(2) = 48
                        TempValues(3) = 60
                        TempValues(4) = 36
                        TempValues(5) = 80
                        TempValues(6) = 59
                        TempValues(7) = 55


                    Case Is > 20
                        TempValues(0) = 75
                        TempValues(1) = 88
                        TempValues(2) = 120
                        TempValues(3) = 111
                        TempValues(4) = 84
                        TempValues(5) = 80
                        TempValues(6) = 106
                        TempValues(7) = 100


                End Select

            Case 12 To 15

                Select Case iLuckyBonusCount


                    Case 0 To 8

                        TempValues(0) = 24
                        TempValues(1) = 26
                        TempValues(2) = 28
                        TempValues(3) = 48
                        TempValues(4) = 36
                        TempValues(5) = 40
                        TempValues(6) = 52
                        TempValues(7) = 44


                    Case 9 To 15

                        TempValues(0) = 60
                        TempValues(1) = 64
                        TempValues(2) = 71
                        TempValues(3) = 76
                        TempValues(4) = 63
                        TempValues(5) = 50
                        TempValues(6) = 54
                        TempValues(7) = 73

                    Case 16 To 20

                        TempValues(0) = 72
                        TempValues(1) = 71
                        TempValues(2) = 87
                        TempValues(3) = 120
                        TempValues(4) = 119
                        TempValues(5) = 135
                        TempValues(6) = 136
                        TempValues(7) = 147

                    Case Is > 20
                        TempValues(0) = 128
                        TempValues(1) = 143
                        TempValues(2) = 168
                        TempValues(3) = 180
                        TempValues(4) = 170
                        TempValues(5) = 176
                        TempValues(6) = 155
                        TempValues(7) = 147
                End Select

            Case 16 To 19

                Select Case iLuckyBonusCount

                    Case 0 To 8

                        TempValues(0) = 48
                        TempValues(1) = 60
                        TempValues(2) = 79
                        TempValues(3) = 75
                        TempValues(4) = 59
                        TempValues(5) = 50
                        TempValues(6) = 63
                        TempValues(7) = 76

                    Case 9 To 15

                        TempValues(0) = 60
                        TempValues(1) = 124
                        TempValues(2) = 119
                        TempValues(3) = 76
                        TempValues(4) = 180
                        TempValues(5) = 167
                        TempValues(6) = 163
                        TempValues(7) = 178


                    Case 16 To 20
                        TempValues(0) = 156
                        TempValues(1) = 171
                        TempValues(2) = 155
                        TempValues(3) = 200
                        TempValues(4) = 186
                        TempValues(5) = 164
                        TempValues(6) = 199
                        TempValues(7) = 176

                    Case Is > 20
                        TempValues(0) = 200
                        TempValues(1) = 211
                        TempValues(2) = 223
                        TempValues(3) = 224
                        TempValues(4) = 230
                        TempValues(5) = 235
                        TempValues(6) = 199
                        TempValues(7) = 240
                End Select


            ' Top bet, which the existing comment marks as all numbers; as in every other branch,
            ' each tier fills all eight slots.
            Case 20 'All numbers
                Select Case iLuckyBonusCount
                    Case 0 To 8
                        TempValues(0) = 40
                        TempValues(1) = 119
                        TempValues(2) = 122
                        TempValues(3) = 132
                        TempValues(4) = 103
                        TempValues(5) = 78
                        TempValues(6) = 115
                        TempValues(7) = 140


                    Case 9 To 15
                        TempValues(0) = 140
                        TempValues(1) = 239
                        TempValues(2) = 203
                        TempValues(3) = 168
                        TempValues(4) = 252
                        TempValues(5) = 223
                        TempValues(6) = 211
                        TempValues(7) = 260

                    Case 16 To 20
                        TempValues(0) = 260
                        TempValues(1) = 396
                        TempValues(2) = 402
                        TempValues(3) = 331
                        TempValues(4) = 315
                        TempValues(5) = 319
                        TempValues(6) = 340
                        TempValues(7) = 420


                    Case Is > 20
                        TempValues(0) = 420
                        TempValues(1) = 559
                        TempValues(2) = 560
                        TempValues(3) = 440
                        TempValues(4) = 566
                        TempValues(5) = 543
                        TempValues(6) = 500
                        TempValues(7) = 600
                End Select

        End Select
        ' Shuffle after the table is filled. Each pot then takes the table entry at its shuffled
        ' index; for example, LuckyNumbers(0) = 4 gives pot 0 TempValues(4).
        GeneratePots()
        For ix As Integer = 0 To 2
            PotValues(ix) = TempValues(LuckyNumbers(ix))
        Next

    End Sub

    ''' <summary>
    ''' Builds LuckyNumbers as a random permutation of 0..7. It repeatedly picks a random unused
    ''' value from arrReels and moves the last unused value into the picked slot.
    ''' </summary>
    Sub GeneratePots()
        On Error Resume Next
        Dim arrReels(7) As Integer, HighNumber As Integer = 7, I As Integer, RandomIndex As Integer
        For I = 0 To HighNumber
            arrReels(I) = I
        Next I

        For I = HighNumber To 0 Step -1
            ' Rnd returns a value in [0, 1), so RandomIndex lies in 0..I, which is exactly the
            ' not-yet-used part of arrReels.
            RandomIndex = Int((I + 1) * Rnd())
            ' For I = 7 with Rnd = 0.5, RandomIndex = Int(8 * 0.5) = 4, so LuckyNumbers(0) = 4.
            ' The next line then copies arrReels(7) = 7 into slot 4, so the used 4 drops out of
            ' the range 0..6.
            LuckyNumbers(HighNumber - I) = arrReels(RandomIndex)
            arrReels(RandomIndex) = arrReels(I)
        Next I

    End Sub

  
    ''' <summary>
    ''' Each pot's click maps to its fixed index in Pots, LuckyPayLabel and PotValues.
    ''' </summary>
    Private Sub Pots2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pots2.Click
        Pots_ClickSub(2)
    End Sub
    Private Sub Pots0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pots0.Click
        Pots_ClickSub(0)
    End Sub
    Private Sub Pots1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pots1.Click
        Pots_ClickSub(1)
    End Sub


    ''' <summary>
    ''' This button only becomes visible at the end of Pots_ClickSub, so the counter has already
    ''' been saved whenever this handler runs.
    ''' </summary>
    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click

        ' Closing the form ends the bonus round.
        Me.Close()
    End Sub
End Class
