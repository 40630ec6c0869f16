' Handles three buttons on the multi-hand poker form. Leaving converts poker credits back to
' credits, stores the session statistics in settings and returns to the loader form. Bet Max
' places the maximum bet on every hand and then deals. The picture box minimizes the window.
Partial Public Class Classic_FrmMultiPoker
    Inherits System.Windows.Forms.Form

    Structure Coor
        Public W, H As Integer
        Public X, Y As Integer
    End Structure

    Private Sub MoreGamesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoreGamesButton.Click

        ' Converts poker credits by game type, and other game numbers leave dCredits unchanged;
        ' for example, game 13 with 500 poker credits gives 500 / 100 * 4 = 20.
        Select Case GameNumber

            Case 11 'Monster Frame Game

                dCredits = dPokerCredits * 4

            Case 12 'Monster Regular Game

                dCredits = dPokerCredits

            Case 13 'Mega Frame Game

                dCredits = dPokerCredits / 100 * 4

            Case 14 'Mega Regular Game

                dCredits = dPokerCredits / 20 * 4

        End Select

        MPPokerStats.dTotalPokerWon = TotalPokerWon
        MPPokerStats.dTotalPokerLost = TotalPokerLost
        MPPokerStats.dTotalBoardsDealt = TotalPokerDealt

        My.Settings.MPTotalPokerWon = MPPokerStats.dTotalPokerWon
        My.Settings.MPTotalPokerLost = MPPokerStats.dTotalPokerLost
        My.Settings.MPTotalPokerDealt = MPPokerStats.dTotalBoardsDealt

        TurnOver = True
        NewGame = True
        PlayersBet = 0
        Me.Dispose()
        LoaderFrm.Show()

    End Sub

    Private Sub BetMaxButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetMaxButton.Click

        ' The bet is refused when credits are below five per hand, and nothing happens then.
        If (iNumberOfDecks + 1) * 5 > dPokerCredits Then

        Else

            DisableButtons()

            PlayersBet = iMaxBet
            ' There are iNumberOfDecks + 1 hands, so with 3 decks and a maximum bet of 5 the total
            ' is 4 * 5 = 20.
            TotalBet = PlayersBet * (iNumberOfDecks + 1)

            For co As Integer = 0 To TotalBet Step 50
                TotalBetLabel.Text = Format((co + 1) * iMultiplier, "$###,###,##0.00")
                delay(100)
            Next

            TotalBetLabel.Text = Format(TotalBet * iMultiplier, "$###,###,##0.00")

            ' Deals by calling the Deal/Draw handler directly, passing this button as the sender.
            DealDrawButton_Click(BetMaxButton, e)

        End If

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        Me.WindowState = FormWindowState.Minimized

    End Sub

End Class
