Partial Public Class Classic_FrmMultiPoker
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            ' Runs in Finally so the base form is still disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

#End Region

    ''' <summary>
    ''' VB array bounds are upper indexes, not sizes: (49) gives 50 slots, 0 to 49.
    ''' </summary>
    Dim AmountWon(49) As Double
    Dim dPerHandPay(8) As Double
    Dim iCountPerHand(8) As Integer
    Dim PayScale(8) As Integer
    Dim ImgSmall(49) As Object
    Dim ImgCards(49, 4) As Object
    Dim HighLight(48) As PictureBox
    Dim HighlightLabel(48) As Label
    Dim DecksWon(49) As Boolean
    Dim HandValue(49) As Integer
    ''' <summary>
    ''' Each of the 50 rows holds 53 entries, indexes 0 to 52, one more than 52 cards.
    ''' </summary>
    Dim Deck(49, 52) As Integer
    Dim CardValues(49, 52) As Integer
    Dim CardSuites(49, 52) As Integer
    Dim DrawHold(49, 4) As Boolean 'If Pic=True then box was checked
    Dim Xholder(48) As Integer
    Dim YHolder(48) As Integer
    Dim PlayCards(49, 4) As Integer
    Dim PlaySuites(49, 4) As Integer
    Dim TempPlayCards(49, 4) As Integer
    Dim TempPlaySuites(49, 4) As Integer
    Dim HeldValue(4) As Integer
    Dim HeldSuite(4) As Integer
    ''' <summary>
    ''' Indexes 0 to 244 give 245 pictures, equal to 49 × 5.
    ''' </summary>
    Dim SmallCardControlPic(244) As PictureBox
    Dim MainCard(4) As PictureBox
    Dim HandDisplays(8) As PictureBox
    Dim HoldPic(4) As PictureBox
    Dim HighlightBox(8) As Object
    Dim HandDisplayNumbers(8) As Label
    Dim HandDisplayAmount(8) As Label
    Dim BigDisplayImage(8) As Object

End Class
