' Holds the per-instance state of a Windows Forms form: money and bet tallies as Double and
' Integer values, Boolean game flags, a card array with an index into it, two drawing rectangles,
' and a set of PictureBox controls. The class declares no methods, so every field keeps its type
' default until other members assign it: zero for numbers, False for flags, Nothing for the array
' and the controls, and empty rectangles. A class-level Dim makes each field Private, so only
' members of this class can read or change this state.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Classic_FrmMultiPoker
    Inherits System.Windows.Forms.Form
    'variables to hold player variables

    Dim dPokerCredits As Double
    ''' <summary>
    ''' Long is 64-bit and wider than the Integer fields beside it, so converting one of these
    ''' values to Integer with CInt raises OverflowException when it lies outside the Integer range.
    ''' </summary>
    Dim LVolume As Long
    Dim lMultiSpeed As Long
    ''' <summary>
    ''' Integer arithmetic in VB is overflow-checked by default, so a sum past 2,147,483,647 raises
    ''' OverflowException rather than wrapping to a negative number.
    ''' </summary>
    Dim TotalBet As Integer
    Dim iSpeedSetting As Integer
    Dim iTempMidiNumber As Integer


    'Required for Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These totals are Double, so adding 0.1 ten times gives 0.9999999999999999 rather than
    ''' exactly 1; round before displaying or comparing amounts.
    ''' </summary>
    Dim TotalPokerWon As Double
    Dim TotalPokerLost As Double
    Dim TotalPokerDealt As Double
    Dim iMaxBet As Integer
    ''' <summary>
    ''' Starts False, like every Boolean field here, until code assigns it.
    ''' </summary>
    Dim bPokerJackpot As Boolean
    Dim dTotalPayout As Double
    Dim PlayersBet As Integer

    Dim dLastAmountWon As Double
    Dim intX As Integer
    ''' <summary>
    ''' Starts False when the form is constructed.
    ''' </summary>
    Dim NewGame As Boolean
    'bool to check if it is a new game
    Dim TurnOver As Boolean
    Dim IsFlush As Boolean
    Dim iNumberOfDecks As Integer
    Dim Won As Boolean
    Dim RoyalHigh As Integer
    Dim WildCard As Boolean
    Dim WildCount As Integer
    Dim PayID As Integer
    ''' <summary>
    ''' Declared without bounds, so it is Nothing until a ReDim or an assignment gives it storage.
    ''' Indexing it before then throws NullReferenceException, and a ReDim without Preserve discards
    ''' any earlier contents.
    ''' </summary>
    Dim SingleDeck() As Integer
    ''' <summary>
    ''' Starts at 0, the lower bound of every VB array.
    ''' </summary>
    Dim Nextcard As Integer
    Dim DeckOption As Integer
    Dim BaseAdvance As Integer

    ''' <summary>
    ''' Rectangle is a structure, so it starts as Rectangle.Empty with zero size. Reading it into a
    ''' local copies the value, so changing that copy leaves this field unchanged.
    ''' </summary>
    Dim rBackRedraw As Rectangle
    Dim rBoxLocation As Rectangle
    Dim BoxCoor As Coor

#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls. Each one is Nothing until assigned,
    ''' and assigning a new PictureBox detaches the handlers from the old control and attaches them
    ''' to the new one.
    ''' </summary>
    Friend WithEvents SmallCardPicBox0 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox30 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The order of these declarations has no effect on layout or event binding. Only the
    ''' assignments to them and the properties set on each control decide where it appears.
    ''' </summary>
    Friend WithEvents SmallCardPicBox69 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox68 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox67 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox66 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox65 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox64 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox63 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox62 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox61 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox60 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox58 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox57 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox56 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox55 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox54 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents SmallCardPicBox37 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Like every control above, it draws nothing until an instance is created and added to the
    ''' form's Controls collection.
    ''' </summary>
    Friend WithEvents SmallCardPicBox36 As System.Windows.Forms.PictureBox
#End Region
End Class
