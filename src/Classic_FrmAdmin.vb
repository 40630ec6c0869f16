''' <summary>
''' The launcher's "Get Credits and Change Options": adds credits, switches sound and tooltips and
''' resets everything to the first-run values. Credits are kept in quarters, as the launcher shows
''' them.
''' </summary>
Public Class Classic_FrmAdmin

    Private Sub Classic_FrmAdmin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowOptions()
    End Sub

    Private Sub ShowOptions()
        CreditsLabel.Text = "Credits: " & Format(dCredits / 4, "$###,###,##0.00")
        SoundCheck.Checked = bSoundEnabled
        ToolTipsCheck.Checked = bToolTips
    End Sub

    Private Sub AddCreditsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddCreditsButton.Click
        If Not IsNumeric(InputCredits.Text) Then
            MsgBox("Numbers only allowed for credit amounts.")
            InputCredits.Text = ""
            Exit Sub
        End If

        ' An entry of 20 dollars adds 80 quarter credits.
        dCredits = dCredits + CDbl(InputCredits.Text) * 4
        InputCredits.Text = ""
        ShowOptions()
    End Sub

    Private Sub SoundCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoundCheck.CheckedChanged
        bSoundEnabled = SoundCheck.Checked
    End Sub

    Private Sub ToolTipsCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolTipsCheck.CheckedChanged
        bToolTips = ToolTipsCheck.Checked
    End Sub

    Private Sub ResetSettingsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetSettingsButton.Click
        LoaderFrm.ResetSettings()
        ShowOptions()
    End Sub

    Private Sub CloseAdminButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseAdminButton.Click
        Close()
    End Sub

    ''' <summary>
    ''' Saves what was changed and refreshes the launcher's credits, as Close Stats does.
    ''' </summary>
    Private Sub Classic_FrmAdmin_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        SaveUserInfo2()
        BackUpProgressiveLimits()
        LoaderFrm.PlayerCash.Text = Format(dCredits / 4, "$###,###,##0.00")
        LoaderFrm.LoaderToolTips.Active = bToolTips
    End Sub
End Class
