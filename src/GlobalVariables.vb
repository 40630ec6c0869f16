' Keeps program-wide state as module fields, so every form reads and writes the same values
' directly instead of passing objects. GameNumber is compared with the poker constants and literal
' game numbers to choose per-game behaviour, such as which help page to show. The progressive
' counts persist only through LoadProgressive and BackupProgressive, which copy them from and to
' My.Settings.
Option Strict Off
Option Explicit On

''' <summary>
''' The values the launcher and the game forms share: credits (in quarters), totals, the five
''' progressives with their limits, per-game statistics and the flags the forms pass each other.
''' </summary>
Module GlobalVariables
    ''' <summary>
    ''' GameNumber values for the poker games; HelpFrm matches LPoker and DWPoker.
    ''' </summary>
    Public Const LSPoker As Integer = 4
    Public Const LPoker As Integer = 5
    Public Const DWPoker As Integer = 6
    Public Const DeuceMe As Integer = 3

    Public Structure KenoStats
        Public dTotalKenoWon As Double
        Public dTotalKenoLost As Double
        Public dTotalBoardsDealt As Double
    End Structure

    Public Structure PokerStats
        Public dTotalPokerWon As Double
        Public dTotalPokerLost As Double
        Public dTotalBoardsDealt As Double
    End Structure

    Public GameNumber As Integer
    ''' <summary>
    ''' Counted in quarters and shown as dCredits / 4 dollars, so 80 credits display as $20.00.
    ''' </summary>
    Public dCredits As Double
    Public dTotalWon, dTotalLost, dTotalDealt As Double
    Public dNKenoProgressiveCount, dSBKenoProgressiveCount, dLPokerProgressiveCount As Double
    Public dDWPokerProgressiveCount, dLsPokerProgressiveCount As Double
    Public dProgressiveMaxDWPoker, dProgressiveMaxLPoker, dProgressiveMaxLsPoker As Double
    Public dProgressiveMaxNormalKeno, dProgressiveMaxSuperBallKeno As Double
    Public dProgressiveMinDWPoker, dProgressiveMinLPoker, dProgressiveMinLsPoker As Double
    Public dProgressiveMinNormalKeno, dProgressiveMinSuperBallKeno As Double
    Public dLuckyBonusWon As Double
    Public dNumberOfPlays As Double
    Public iMultiplier As Double
    Public iCountMultiple, iLuckyBet, gTempBet, AutoPlayTotalBet, iAutoTotalBet As Integer
    Public lCardSpeed As Long
    ''' <summary>
    ''' PlayMidi plays only while bSoundEnabled is set. bToolTips switches the launcher's tooltips
    ''' when the admin form closes.
    ''' </summary>
    Public bSoundEnabled, bToolTips, bNewStats, NewMG, bSuperBallMode, bDoubleUpGame As Boolean
    Public bPayNow, bFastMode, bAutoPlayMode, bAutoCancel, bQuickPickMode As Boolean
    ''' <summary>
    ''' An upper bound of 79 gives 80 slots, which Shuffle fills with 0 to 79 in random order.
    ''' </summary>
    Public iDrawNumbers(79) As Integer
    Public iDrawNumbersA(79) As Integer
    Public LowerJackpotImage(7) As Image
    Public NKenoInfo, SBKenoInfo As KenoStats
    Public LPokerStats, DWPokerStats, MPPokerStats, FCKenoStats As PokerStats
End Module
