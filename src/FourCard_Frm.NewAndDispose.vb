Imports Microsoft.DirectX.DirectSound
Partial Public Class FourCard_Frm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bounds are upper indexes, so (79) gives 80 slots, 0 to 79, one per number square, and (3)
    ''' gives four slots, one per card.
    ''' </summary>
    Private MainPicBox(79) As PictureBox
    Private SmallDrawnNumbersImage(79) As Object
    Private FCSeriesImages(17) As Object  'There will be 13 One Card series, 4 Two Card, and 1 One Card Special
    Private SpotsMarkedCards_Label(3) As Label
    Private SpotsHitCards_Label(3) As Label
    Private AmountBetCards_Label(3) As Label
    Private AmountWonCards_Label(3) As Label
    Private MarkedCardsChecks(3) As Object
    Private HitChecks(3) As Object
    Private MarkEmOptionsImage(4) As PictureBox
    Private MarkHighlight(3) As Panel
    Private CardLight(3) As PictureBox
    Private JackPotImage(7) As Object
    Private CoverPanel(3) As PictureBox
    Private CardLightImage(3) As Object
    Private rClearSmallBoxCoor(3) As Rectangle 'holds the index for the small drawn numbers in the picture box.
    Private iTopTen(9) As Integer 'Holds the ten top amount of numbers drawn
    Private iTopTenSortNumbers(79) As Integer 'Used to sort the drawn numbers for the top ten numbers
    Private dDrawnNumberAmount(79) As Double  'Records the amount of times the numbers were drawn.
    ''' <summary>
    ''' The first index is the card (0 to 3) and the second is the square (0 to 79). YHolder,
    ''' bSpotsMarked and iAmountMarked use the same layout.
    ''' </summary>
    Private XHolder(3, 79) As Integer 'Holds the x coordinates for the Marked Cards
    Private YHolder(3, 79) As Integer 'Holds the y coordinates for the Marked Cards
    Private iTotalSpotsPerCard(3) As Integer 'Totals the # of spots marked so far
    Private bSpotsMarked(3, 79) As Boolean 'Tells which spots are marked or unmarked
    Private iAmountMarked(3, 79) As Integer 'How many spots have been marked in that square
    Private iAmountBetPerBoard(3) As Integer 'The amount bet on each card
    Private iTotalSpotsHit(79) As Integer 'Totals the amount of spots hit so far
    Private iTotalHit(79) As Integer 'Holds the total of times a square was hit
    Private dAmountWonPerBoard(3) As Double
    Private iMarkedTotal(79) As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose call, not from the
            ' finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form is still disposed if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
