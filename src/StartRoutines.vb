' Copies the program's running totals, progressive jackpot limits, sound and stats flags, credits
' and tooltip setting between shared variables declared elsewhere and the application's user
' settings. Each Load routine only reads settings into the variables. Each BackUp, Save or Write
' routine copies the variables into settings and then calls Save so the values persist. The
' matching Load should run before a save, or the save overwrites the stored values with whatever
' the variables then hold.
Option Strict Off
Option Explicit On

Module StartRoutines
    ''' <summary>
    ''' Saves won, lost and dealt totals together, in the one Save call.
    ''' </summary>
    Sub BackupTotals()
        My.Settings.dTotalWon = dTotalWon
        My.Settings.dTotalLost = dTotalLost
        My.Settings.dTotalDealt = dTotalDealt

        My.Settings.Save()
    End Sub

    Sub LoadTotals()
        dTotalWon = My.Settings.dTotalWon
        dTotalLost = My.Settings.dTotalLost
        dTotalDealt = My.Settings.dTotalDealt
    End Sub


    ''' <summary>
    ''' Besides the max and min limits, this also restores the new-stats and sound flags, which
    ''' BackUpProgressiveLimits saves as part of the same group.
    ''' </summary>
    Sub LoadProgressiveLimits()

        bNewStats = My.Settings.bNewStats
        bSoundEnabled = My.Settings.bSoundEnabled
        dProgressiveMaxDWPoker = My.Settings.dProgressiveMaxDWPoker
        dProgressiveMaxLPoker = My.Settings.dProgressiveMaxLPoker
        dProgressiveMaxLsPoker = My.Settings.dProgressiveMaxLsPoker
        dProgressiveMaxNormalKeno = My.Settings.dProgressiveMaxNormalKeno
        dProgressiveMaxSuperBallKeno = My.Settings.dProgressiveMaxSuperBallKeno

        dProgressiveMinDWPoker = My.Settings.dProgressiveMinDWPoker
        dProgressiveMinLPoker = My.Settings.dProgressiveMinLPoker
        dProgressiveMinLsPoker = My.Settings.dProgressiveMinLsPoker
        dProgressiveMinNormalKeno = My.Settings.dProgressiveMinNormalKeno
        dProgressiveMinSuperBallKeno = My.Settings.dProgressiveMinSuperBallKeno

    End Sub

    Sub BackUpProgressiveLimits()

        My.Settings.bNewStats = bNewStats
        My.Settings.bSoundEnabled = bSoundEnabled
        My.Settings.dProgressiveMaxDWPoker = dProgressiveMaxDWPoker
        My.Settings.dProgressiveMaxLPoker = dProgressiveMaxLPoker
        My.Settings.dProgressiveMaxLsPoker = dProgressiveMaxLsPoker
        My.Settings.dProgressiveMaxNormalKeno = dProgressiveMaxNormalKeno
        My.Settings.dProgressiveMaxSuperBallKeno = dProgressiveMaxSuperBallKeno

        My.Settings.dProgressiveMinDWPoker = dProgressiveMinDWPoker
        My.Settings.dProgressiveMinLPoker = dProgressiveMinLPoker
        My.Settings.dProgressiveMinLsPoker = dProgressiveMinLsPoker
        My.Settings.dProgressiveMinNormalKeno = dProgressiveMinNormalKeno
        My.Settings.dProgressiveMinSuperBallKeno = dProgressiveMinSuperBallKeno

        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Writes credits and the tooltip flag. WriteCurrentCredit saves credits alone.
    ''' </summary>
    Sub SaveUserInfo2()

        My.Settings.dCredits = dCredits
        My.Settings.bToolTips = bToolTips

        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' No Save call is needed here because reading settings changes nothing stored.
    ''' </summary>
    Sub LoadUserInfo2()
        dCredits = My.Settings.dCredits
        bToolTips = My.Settings.bToolTips
    End Sub

    Sub WriteCurrentCredit()
        My.Settings.dCredits = dCredits
        My.Settings.Save()
    End Sub

End Module
