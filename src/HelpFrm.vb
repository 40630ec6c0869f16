''' <summary>
''' Shows the help page for the game it was opened from. The launcher sets GameNumber to 8 before
''' opening it, the keno form leaves 1 or 2 and the poker form 5 or 6.
''' </summary>
Public Class HelpFrm

    Private Sub HelpFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case GameNumber
            Case 1
                HelpPic.Image = My.Resources.Help_NKeno
                Text = "Help - Classic Keno"
            Case 2
                HelpPic.Image = My.Resources.Help_PowerKeno
                Text = "Help - Super Ball Keno"
            Case LPoker
                HelpPic.Image = My.Resources.Help_7Poker
                Text = "Help - Triple 7's Poker"
            Case DWPoker
                HelpPic.Image = My.Resources.Help_DecucePoker
                Text = "Help - Deuces Wild Poker"
            Case 8
                HelpPic.Image = My.Resources.Help_Loader
                Text = "Help - Game Selection"
        End Select
    End Sub

    Private Sub CloseHelpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseHelpButton.Click
        Close()
    End Sub
End Class
