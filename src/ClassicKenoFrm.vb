' Holds the state of a classic keno game form as fields (bet and mark counts, win and loss totals,
' draw counters and flags), visible to all code in this partial form class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ClassicKenoFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region " Global Dim Statements "

    Dim LVolume As Long
    Dim iTempMidiNumber As Integer
    Dim iSpeedSetting As Integer

    Dim iTotalMarked As Integer
    Dim iTotalSpotsHit As Integer
    Dim iMaxMarked As Integer
    Dim iAmountBet As Integer
    Dim iMaxBet As Integer
    Dim iDrawAmount As Integer
    ''' <summary>
    ''' Declared Double despite its prefix, so the multiplier can hold fractional values.
    ''' </summary>
    Dim iMultiplier As Double
    Dim dAmountWon As Double
    Dim bBoardReset As Boolean
    ''' <summary>
    ''' Kept as a Double rather than an integer type, so this running count can grow past the
    ''' Integer range.
    ''' </summary>
    Dim dTotalBoardsDealt As Double
    Dim bNewDraw As Boolean
    Dim bGameRunning As Boolean
    Dim lGameSpeed As Long
    Dim dTotalKenoWon As Double
    Dim dTotalKenoLost As Double
    Dim bAutoMarking As Boolean
    Dim iProgLeftOver As Integer
    Dim bSuperPay As Boolean
    Dim iSuperSkip As Integer
    Dim dLastAmountWon As Double
    Dim iOddsCounter As Integer
    Dim bKenoJackpot As Boolean
    Dim WinIt As Boolean
    Dim OldWay As Boolean
    Dim TempHits As Integer

    Dim iDrawCounter As Integer
    Dim bDrawSwitch As Boolean
    Dim iSuperBallDraws As Integer
    Dim iAllowSuperball As Integer
    Dim RunBallOnce As Boolean
    ''' <summary>
    ''' Declared without a type, so it is an Object; HitCheck, BallCheck, BallX4 and JackPotImage
    ''' below are Objects too.
    ''' </summary>
    Dim TempArray
    Dim iBoardnumber As Integer

    Dim iTotalHits As Integer

    Dim bResetBet As Boolean
    Dim iKeysPressed As Integer
    Dim bCheatReset As Boolean
    Dim bEnteringCheats As Boolean

    Dim bFoundOne As Boolean
    Dim iPayDiff As Integer

    Dim rJackPotImageBox As Rectangle

    Dim HitCheck

    Dim BallCheck
    Dim BallX4
    Dim JackPotImage

    Dim bMarkingNumbers As Boolean
    Dim iTotalBet As Integer

    Dim bMarkingCards As Boolean
    Dim bStopAuto As Boolean
    Dim iActiveBoards As Integer

#End Region

End Class
