' Windows Forms designer-generated declarations for a keno form that plays four cards side by
' side. Controls are declared WithEvents so that handlers using Handles clauses can attach to
' them. Label sets suffixed 0 to 3 hold one label per card for spots marked, spots hit, amount bet
' and amount won. The private fields below hold the play state, such as marking and betting
' limits, auto-play control and running totals, which the form's methods share between events.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FourCard_Frm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A BackgroundWorker runs DoWork off the UI thread, so any label or picture changes must go
    ''' through ProgressChanged, RunWorkerCompleted or Invoke rather than being made directly from
    ''' DoWork.
    ''' </summary>
    Friend WithEvents FCHeaderThread As System.ComponentModel.BackgroundWorker
    Friend WithEvents Credits_Label As System.Windows.Forms.Label
    Friend WithEvents TotalWon_Label As System.Windows.Forms.Label
    Friend WithEvents AmountBet_Label As System.Windows.Forms.Label
    ''' <summary>
    ''' The numeric suffix on each of these label groups is the card index, so code that walks the
    ''' cards can pick the matching label from each group by the same number, 0 to 3.
    ''' </summary>
    Friend WithEvents SpotsMarkedCards_Label0 As System.Windows.Forms.Label
    Friend WithEvents SpotsMarkedCards_Label1 As System.Windows.Forms.Label
    Friend WithEvents SpotsMarkedCards_Label2 As System.Windows.Forms.Label
    Friend WithEvents SpotsMarkedCards_Label3 As System.Windows.Forms.Label
    Friend WithEvents SpotsHitCards_Label0 As System.Windows.Forms.Label
    Friend WithEvents SpotsHitCards_Label1 As System.Windows.Forms.Label
    Friend WithEvents SpotsHitCards_Label2 As System.Windows.Forms.Label
    Friend WithEvents SpotsHitCards_Label3 As System.Windows.Forms.Label
    Friend WithEvents AmountBetCards_Label0 As System.Windows.Forms.Label
    Friend WithEvents AmountBetCards_Label1 As System.Windows.Forms.Label
    Friend WithEvents AmountBetCards_Label2 As System.Windows.Forms.Label
    Friend WithEvents AmountBetCards_Label3 As System.Windows.Forms.Label
    Friend WithEvents AmountWonCards_Label0 As System.Windows.Forms.Label
    Friend WithEvents AmountWonCards_Label1 As System.Windows.Forms.Label
    Friend WithEvents AmountWonCards_Label2 As System.Windows.Forms.Label
    Friend WithEvents AmountWonCards_Label3 As System.Windows.Forms.Label
    Friend WithEvents MarkingDisplayCaption As System.Windows.Forms.Label
    Friend WithEvents AutoPlay_Button As System.Windows.Forms.PictureBox
    Friend WithEvents CardLight2 As System.Windows.Forms.PictureBox
    Friend WithEvents CardLight0 As System.Windows.Forms.PictureBox
    Friend WithEvents CardLight1 As System.Windows.Forms.PictureBox
    Friend WithEvents CardLight3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update controls
    ''' directly, unlike the BackgroundWorker's DoWork.
    ''' </summary>
    Friend WithEvents JackPotTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' One cover picture for each card, using the same 0 to 3 suffix as the label groups.
    ''' </summary>
    Friend WithEvents CoverPanel0 As System.Windows.Forms.PictureBox
    Friend WithEvents CoverPanel2 As System.Windows.Forms.PictureBox
    Friend WithEvents CoverPanel3 As System.Windows.Forms.PictureBox
    Friend WithEvents CoverPanel1 As System.Windows.Forms.PictureBox
    Friend WithEvents MainReturnLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A TrackBar's Value always stays within its Minimum and Maximum, so any speed derived from it
    ''' is bounded by those settings.
    ''' </summary>
    Friend WithEvents SpeedControl As System.Windows.Forms.TrackBar
    Friend WithEvents MarkEmOptionsImage0 As System.Windows.Forms.PictureBox
    Friend WithEvents MarkEmOptionsImage1 As System.Windows.Forms.PictureBox
    Friend WithEvents MarkEmOptionsImage2 As System.Windows.Forms.PictureBox
    Friend WithEvents MarkEmOptionsImage3 As System.Windows.Forms.PictureBox
    Friend WithEvents MarkEmOptionsImage4 As System.Windows.Forms.PictureBox
    Friend WithEvents JackPotPic As System.Windows.Forms.PictureBox
    Friend WithEvents AutoPlayFrame As System.Windows.Forms.Panel
    Friend WithEvents AutoPlayProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents AutoStatsLabel As System.Windows.Forms.Label
    Friend WithEvents TopTenLabel As System.Windows.Forms.Label
    Friend WithEvents TotalCardsDealt_label As System.Windows.Forms.Label
    Friend WithEvents TotalCreditsBet_Label As System.Windows.Forms.Label
    Friend WithEvents TotalCreditsWon_Label As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' These are typed as Object, so whatever is stored in them must be cast, or accessed
    ''' late-bound, before its members can be used.
    ''' </summary>
    Private MarkCheck As Object
    Private MultiMarkedCheck As Object
    Private MultiMarkedHit As Object
    Private SmallMarkedCheck As Object
    Private SmallHitCheck As Object
    Private rBoxLocation As Rectangle
    Private TopTenMessage As String
    Private iMaxMarked As Integer
    Private iActiveCard, iActiveBoards As Integer
    Private bAutoMarking As Boolean
    Private iTotalBet As Integer
    Private bMarkingNumbers, bJustMarked, bDisplaySwitch As Boolean
    Private bMarkingCards, bLowerIsEnabled As Boolean
    Private iMaxBet As Integer
    Private bLastPlay As Boolean
    Private bCheatReset, bFoundOne As Boolean
    Private iKeysPressed As Integer
    Private bEnteringCheats As Boolean
    Private bJustPlayed, bReset As Boolean
    Private iDrawAmount As Integer
    Private bStopAuto As Boolean
    Private TempSoundenabled As Boolean
    ''' <summary>
    ''' Running totals held as Double remain exact for whole credit amounts up to 2^53, so summing
    ''' integer bets and wins does not round in practice.
    ''' </summary>
    Private dTotalKenoDealt, dTotalKenoWon, dTotalKenoLost As Double
    Private bNewKenoGame As Boolean
    ''' <summary>
    ''' The pay table (spots marked - 1, spots hit - 1), the per-ball delay in milliseconds and the
    ''' round flags, held on the form as ClassicKenoFrm holds its own.
    ''' </summary>
    Private dPay(9, 9) As Double
    Private lGameSpeed As Long
    ''' <summary>
    ''' Boolean fields start as False until the form's code sets them.
    ''' </summary>
    Private bGameRunning, bNewGame As Boolean
End Class
