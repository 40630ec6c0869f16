''' <summary>
''' Dialog for setting up auto-play. On load it resets the button images and the cancel flag, then
''' RefreshAutoPlay works out how many plays the credits can cover at the given total bet and sets
''' up the slider and labels to match. The slider and the fast-mode knob write into shared fields
''' (dNumberOfPlays, bFastMode). The form closes either through the cancel button, which sets
''' bAutoCancel, or on release of the run button, which sets bAutoPlayMode.
''' </summary>
Public Class FC_AutoPlayFrm
    Private AutoPlayCredits As Double
    Private dMaxAutoPlays As Double
    Private MinAutoPlays As Double
    Private FastModeONOFF(1) As PictureBox
    Private Sub AutoCancelButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AutoCancelButton.MouseDown
        AutoCancelButton.Image = My.Resources.FC_cancelautodown
    End Sub
    Public Sub RefreshAutoPlay(ByVal ACredits As Double, ByVal ATotalBet As Integer)
        ' Any failing statement is skipped and the method carries on with the next one.
        On Error Resume Next
        AutoPlayCredits = ACredits
        iAutoTotalBet = ATotalBet
        AutoCreditsLabel.Text = Format(ACredits, "###,###,###,##0")
        ' The count of plays is credits divided by bet, rounded half away from zero, less one:
        ' 1000 credits at a bet of 30 gives 33.33, which rounds to 33 and then becomes 32.
        dMaxAutoPlays = ACredits / iAutoTotalBet
        dMaxAutoPlays = CDbl(Math.Round(New Decimal(dMaxAutoPlays), 0, MidpointRounding.AwayFromZero))
        dMaxAutoPlays -= 1
        ' Caps the slider range at 500,000 plays.
        If dMaxAutoPlays > 500000 Then dMaxAutoPlays = 500000
        ' Fewer than two plays is refused: the form sets the cancel flag and closes before the
        ' slider is touched.
        If dMaxAutoPlays < 2 Then
            MsgBox("Sorry You Do Not Have Enough Money For AutoPlay", , "Heartbreak Hotel")
            bAutoCancel = True
            MyBase.Close()
            Exit Sub
        End If

        AutoBetLabel.Text = iAutoTotalBet

        AutoPlaySlider.Maximum = CInt(dMaxAutoPlays)
        AutoPlaySlider.Minimum = 2
        ' The slider starts at half the maximum, rounded as the label shows it.
        dNumberOfPlays = Math.Round(dMaxAutoPlays / 2, MidpointRounding.AwayFromZero)
        ' For example, a maximum of 33 gives 16.5, which rounds to 17.
        AutoPlaySlider.Value = dNumberOfPlays
        AmountOfAutoPlayLabel.Text = Format(dNumberOfPlays, "###,###,###,##0")
        ' Moves the knob to match the current fast-mode flag; x 71 is the on position and x 133
        ' the off position, as in FastModeONOFFCall.
        If bFastMode = False Then
            FastModeKnob.SetBounds(133, 294, 30, 17)
        Else
            FastModeKnob.SetBounds(71, 294, 30, 17)
        End If
    End Sub
    Private Sub QuickPickOnOff_Click(ByVal Index As Integer)
        On Error Resume Next
        ' Index 0 turns quick-pick on and 1 turns it off; any other index leaves it unchanged.
        Select Case Index
            Case 0
                bQuickPickMode = True
            Case 1
                bQuickPickMode = False
        End Select

    End Sub
    Private Sub AutoPlaySlider_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles AutoPlaySlider.Scroll
        ' Each scroll copies the slider value into the shared play count and the label.
        dNumberOfPlays = AutoPlaySlider.Value
        If dNumberOfPlays < 1 Then dNumberOfPlays = 1
        AmountOfAutoPlayLabel.Text = Format(dNumberOfPlays, "###,###,##0")
    End Sub

    Private Sub FastModeONOFF0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FastModeONOFF0.Click
        FastModeONOFFCall(0)
    End Sub
    Private Sub FastModeONOFF1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FastModeONOFF1.Click
        FastModeONOFFCall(1)
    End Sub
    Private Sub FastModeONOFFCall(ByVal Index As Integer)
        On Error Resume Next

        ' Uses the same knob positions as RefreshAutoPlay, so the knob and bFastMode stay in step.
        Select Case Index
            Case 0
                FastModeKnob.SetBounds(71, 294, 30, 17)
                bFastMode = True
            Case 1
                FastModeKnob.SetBounds(133, 294, 30, 17)
                bFastMode = False
        End Select

    End Sub

    Private Sub FC_AutoPlayFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FastModeONOFF(0) = FastModeONOFF0
        FastModeONOFF(1) = FastModeONOFF1

        RunAutoButton.Image = My.Resources.FC_runautolit
        AutoCancelButton.Image = My.Resources.FC_cancelautolit
        bAutoCancel = False
        RunAutoButton.SetBounds(349, 306, 129, 31)
        AutoCancelButton.SetBounds(218, 306, 129, 31)
        ' The credits and total bet come from the shared fields dCredits and AutoPlayTotalBet.
        RefreshAutoPlay(dCredits, AutoPlayTotalBet)
    End Sub

    Private Sub AutoCancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoCancelButton.Click
        bAutoCancel = True
        MyBase.Close()
    End Sub

    Private Sub RunAutoButton_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RunAutoButton.MouseDown

        RunAutoButton.Image = My.Resources.FC_runautodown
    End Sub

    ''' <summary>
    ''' Auto-play starts on mouse release rather than on click: the image is cleared and the form
    ''' closes with the auto-play flag set.
    ''' </summary>
    Private Sub RunAutoButton_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RunAutoButton.MouseUp

        RunAutoButton.Image = Nothing
        bAutoPlayMode = True
        MyBase.Close()
    End Sub
End Class
