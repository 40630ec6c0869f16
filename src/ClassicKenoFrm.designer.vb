Partial Class ClassicKenoFrm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        Try
            If Disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(Disposing)
        End Try
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
	Public bSpotMarked(79) As Boolean
	Dim dPay(9, 9) As Double
	Dim iPickNumbers(19) As Integer
	Dim BoxString(79) As String
	Dim dTotalLifeHits(79) As Double
	Dim BoxHolder(79) As Object
    Dim NumberBox(79) As PictureBox
    Dim GonnaPay(6) As Label
	Dim NHitsPay(6) As Label
	Dim iMultiMarked(79) As Integer
	Dim BallPic(19) As PictureBox
    Dim BallPicImage(79) As Object
        Dim iMarkedTotal(79) As Integer
#End Region 
End Class
