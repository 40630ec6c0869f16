''' <summary>
''' Main menu form that starts each game and shows the player's balance and progressive jackpots.
''' Each launcher writes shared globals (GameNumber, bSuperBallMode, bDoubleUpGame, iMultiplier),
''' then hides this form and shows the game form, which reads those globals. On load it restores
''' stored stats and seeds defaults the first time. Every visibility change redraws the money labels
''' and saves state, and disposing the form writes the credits back to settings before the final
''' backups.
''' </summary>
Public Class LoaderFrm
    Dim keyspressed As Integer
#Region "Main Form/Game Launch Buttons"

    Private Sub CashOutButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CashOutButton.Click
        ' Dispose raises LoaderFrm_Disposed, which saves credits, user info, totals and
        ' progressives. It must run before End, because End stops the process and no further
        ' handlers run after it.
        Me.Dispose()
        End
    End Sub

    Private Sub NormalKenoButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NormalKenoButton.MouseDown
        NormalKenoButton.Image = My.Resources.classickenodown
    End Sub

    Private Sub NormalKenoButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NormalKenoButton.MouseUp
        ' Normal keno starts on MouseUp rather than Click. The pressed image set on MouseDown is
        ' cleared first, so the button looks normal when the menu is shown again.
        NormalKenoButton.Image = Nothing
        GameNumber = 1
        bSuperBallMode = False
        ClassicKenoFrm.Show()
        Visible = False
    End Sub

    Private Sub LoaderFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Amounts are shown with a literal dollar sign and read back with IsNumeric and CDbl, which
        ' follow the culture, so the program runs in US English whatever the machine's culture.
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.GetCultureInfo("en-US")
        'This section is responsible for loading the stats
        LoadProgressive()
        ' The stored values are loaded first. If bNewStats is still False afterwards, the block
        ' below overwrites them with defaults.
        LoadTotals()
        StartRoutines.LoadProgressiveLimits()
        LoadUserInfo2()

        ' Credits come from application settings only while NewMG is False. Setting the flag makes
        ' later loads keep the in-memory balance.
        If NewMG = False Then
            dCredits = My.Settings.dCredits
            NewMG = True
        End If


        ' First-run defaults: 5000 credits ($1,250.00 on screen). Each progressive is capped at
        ' 1,000,000 and starts at a floor of 600,000, shown as 600000 / 4 * 0.01 = $1,500.00.
        If bNewStats = False Then
            bToolTips = True
            dCredits = 5000.0#
            dProgressiveMaxDWPoker = 1000000.0#
            dProgressiveMaxLPoker = 1000000.0#
            dProgressiveMaxLsPoker = 1000000.0#
            dProgressiveMaxNormalKeno = 1000000.0#
            dProgressiveMaxSuperBallKeno = 1000000.0#

            dProgressiveMinDWPoker = 600000.0#
            dProgressiveMinLPoker = 600000.0#
            dProgressiveMinLsPoker = 600000.0#
            dProgressiveMinNormalKeno = 600000.0#
            dProgressiveMinSuperBallKeno = 600000.0#

            dNKenoProgressiveCount = 600000.0#
            dLPokerProgressiveCount = 600000.0#
            dDWPokerProgressiveCount = 600000.0#
            dLsPokerProgressiveCount = 600000.0#
            dSBKenoProgressiveCount = 600000.0#


            bNewStats = True


        End If
        ' This is read on every load, whether or not the defaults block ran.
        iCountMultiple = My.Settings.iCountMultipier
    End Sub
#End Region

#Region "Classic 7's Launch"
    Private Sub BigSevenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BigSevenButton.Click
        ' Deuces Wild also opens Classic_FrmPoker. The two poker games differ only by GameNumber,
        ' and double-up is switched off for both.
        GameNumber = LPoker
        bDoubleUpGame = False
        Visible = False
        Classic_FrmPoker.Show()
    End Sub


    Private Sub BigSevenButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BigSevenButton.MouseDown
    End Sub

#End Region

#Region "SuperBallKeno Button Code"
    Private Sub SuperBallButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuperBallButton.Click
        ' Super Ball keno shares ClassicKenoFrm with normal keno. The form is told which game it
        ' runs by GameNumber 2 and bSuperBallMode True.
        GameNumber = 2
        bSuperBallMode = True
        Visible = False
        ClassicKenoFrm.Show()
    End Sub
    Private Sub SuperBallButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SuperBallButton.MouseDown


    End Sub
#End Region

#Region "Four Card Keno Button Code"
    ''' <summary>
    ''' Unlike the other launchers, this one sets no GameNumber, so the global keeps its last value.
    ''' </summary>
    Private Sub SevenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SevenButton.Click
        Visible = False
        FourCard_Frm.Show()
    End Sub
#End Region

#Region "Classic Poker DWContinuous"
    Private Sub DeucesWildButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeucesWildButton.Click
        GameNumber = DWPoker
        bDoubleUpGame = False
        Visible = False
        Classic_FrmPoker.Show()
    End Sub

#End Region

#Region "Multi-Play Buttons"
    ''' <summary>
    ''' All four multi-play buttons open the same form. Each pairs a GameNumber (11 to 14) with a
    ''' denomination in iMultiplier: 0.01, 0.05, 0.25 or 1.0.
    ''' </summary>
    Private Sub MultiPenny_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiPenny.Click
        GameNumber = 13
        iMultiplier = 0.01
        Visible = False
        Classic_FrmMultiPoker.Show()
    End Sub

    Private Sub MultiNickel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiNickel.Click
        GameNumber = 14
        iMultiplier = 0.05
        Visible = False
        Classic_FrmMultiPoker.Show()
    End Sub

    Private Sub MultiQuarter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiQuarter.Click
        GameNumber = 12
        iMultiplier = 0.25
        Visible = False
        Classic_FrmMultiPoker.Show()
    End Sub

    Private Sub MultiDollar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiDollar.Click
        GameNumber = 11
        iMultiplier = 1.0#
        Visible = False
        Classic_FrmMultiPoker.Show()
    End Sub


#End Region

#Region "bottom_buttons"


    Private Sub CashButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CashButton.Click
        ' A modal dialog does not change this form's Visible, so VisibleChanged does not redraw
        ' the balance when the dialog closes.
        Classic_FrmAdmin.ShowDialog()
    End Sub

    Private Sub StatsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatsButton.Click
        Classic_frmStats.ShowDialog()
        ' Disposing the default instance means the next access to Classic_frmStats creates a fresh
        ' form, so the statistics are rebuilt each time it opens.
        Classic_frmStats.Dispose()
    End Sub
    Private Sub HelpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Help_Button.Click
        ' GameNumber is set to 8 for the help dialog and stays 8 after the dialog closes.
        GameNumber = 8
        HelpFrm.ShowDialog()
    End Sub


#End Region
    Private Sub LoaderFrm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

    End Sub
    Private Sub LoaderFrm_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        My.Settings.dCredits = dCredits
        SaveUserInfo2()
        BackupTotals()
        BackUpProgressiveLimits()
        BackupProgressive()
    End Sub

    ''' <summary>
    ''' Restores the same defaults as the first-run block, zeroes the dealt, won and lost totals and
    ''' saves the settings. It then cycles visibility to redraw the form.
    ''' </summary>
    Public Sub ResetSettings()
        dCredits = My.Settings.dCredits
        NewMG = True
        bToolTips = True
        dCredits = 5000.0#
        dProgressiveMaxDWPoker = 1000000.0#
        dProgressiveMaxLPoker = 1000000.0#
        dProgressiveMaxLsPoker = 1000000.0#
        dProgressiveMaxNormalKeno = 1000000.0#
        dProgressiveMaxSuperBallKeno = 1000000.0#
        dProgressiveMinDWPoker = 600000.0#
        dProgressiveMinLPoker = 600000.0#
        dProgressiveMinLsPoker = 600000.0#
        dProgressiveMinNormalKeno = 600000.0#
        dProgressiveMinSuperBallKeno = 600000.0#
        dNKenoProgressiveCount = 600000.0#
        dLPokerProgressiveCount = 600000.0#
        dDWPokerProgressiveCount = 600000.0#
        dLsPokerProgressiveCount = 600000.0#
        dSBKenoProgressiveCount = 600000.0#
        bNewStats = True
        dTotalDealt = 0.0#
        dTotalLost = 0.0#
        dTotalWon = 0.0#
        My.Settings.Save()
        ' Hide followed by Show raises VisibleChanged twice. That refreshes the labels from the
        ' reset values and writes user info, limits and progressives to storage.
        Hide()
        Show()
    End Sub

#Region "Form Visibility Changed Events"
    ''' <summary>
    ''' This runs on hide as well as show. Launching a game therefore also refreshes the labels and
    ''' saves state just before the game form appears.
    ''' </summary>
    Private Sub LoaderFrm_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        Dim iprogholder As Double
        ' The balance shown is a quarter of dCredits. For example, 5000 becomes 1250 and is
        ' formatted as $1,250.00, with thousands grouped.
        PlayerCash.Text = Format(dCredits / 4.0#, "$###,###,##0.00")

        VersionLabel.Text = Application.ProductName & " Version Number " & Application.ProductVersion & " || Entertainment Use Only"

        ' Each progressive counter is divided by 4 and then by 100 for display. For example,
        ' 600000 becomes 150000 and then $1,500.00.
        iprogholder = dLPokerProgressiveCount / 4
        iprogholder = iprogholder * 0.01
        BigSevenProgLabel.Text = Format(iprogholder, "$###,###,##0.00")

        iprogholder = dNKenoProgressiveCount / 4
        iprogholder = iprogholder * 0.01
        KenoProgLabel.Text = Format(iprogholder, "$###,###,##0.00")


        iprogholder = dSBKenoProgressiveCount / 4
        iprogholder = iprogholder * 0.01
        SuperBallProgLabel.Text = Format(iprogholder, "$###,###,##0.00")

        iprogholder = dLsPokerProgressiveCount / 4
        iprogholder = iprogholder * 0.01

        iprogholder = dDWPokerProgressiveCount / 4
        iprogholder = iprogholder * 0.01
        DeuceProgLabel.Text = Format(iprogholder, "$###,###,##0.00")

        StatsButton.Cursor = Windows.Forms.Cursors.Hand
        CashButton.Cursor = Windows.Forms.Cursors.Hand

        BigSevenButton.Cursor = Windows.Forms.Cursors.Hand

        SuperBallButton.Cursor = Windows.Forms.Cursors.Hand
        NormalKenoButton.Cursor = Windows.Forms.Cursors.Hand

        SevenButton.Cursor = Windows.Forms.Cursors.Hand

        DeucesWildButton.Cursor = Windows.Forms.Cursors.Hand

        MultiPenny.Cursor = Windows.Forms.Cursors.Hand
        MultiNickel.Cursor = Windows.Forms.Cursors.Hand
        MultiQuarter.Cursor = Windows.Forms.Cursors.Hand
        MultiDollar.Cursor = Windows.Forms.Cursors.Hand
        CashOutButton.Cursor = Windows.Forms.Cursors.Hand
        Help_Button.Cursor = Windows.Forms.Cursors.Hand

        ' Tooltips follow bToolTips each time visibility changes, so a change made elsewhere takes
        ' effect when the menu is shown again.
        If bToolTips = True Then
            LoaderToolTips.Active = True
        Else
            LoaderToolTips.Active = False
        End If
        ' State is saved on every visibility change, so anything stored here is persisted each
        ' time a game opens. The totals are not included; they are only backed up when the form is
        ' disposed.
        SaveUserInfo2()
        BackUpProgressiveLimits()
        BackupProgressive()

    End Sub



#End Region


End Class
