' A designer-generated partial Windows Forms class that declares the controls of a statistics
' form. It holds six numbered progressive groups (0 to 5), each with minimum and maximum text
' boxes, an amount label, an update button and a reset button. It also holds total, return and
' won/lost labels, close and reset buttons, and five check boxes. Private arrays can hold these
' controls so code can reach one by index instead of by name. The constructor runs
' InitializeComponent, and Dispose releases the component container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Classic_frmStats
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls through Handles clauses, and Friend
    ''' exposes them to other code in the same assembly.
    ''' </summary>
    Friend WithEvents TotalDealtLabel5 As System.Windows.Forms.Label
    Friend WithEvents TotalWonLabel5 As System.Windows.Forms.Label
    Friend WithEvents TotalBetLabel5 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each ProgManGroupN box is paired with a minimum text box, a maximum text box, an amount
    ''' label and an update button that share the same digit N, giving six parallel sets numbered 0
    ''' through 5.
    ''' </summary>
    Friend WithEvents ProgManGroup0 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents InputMinProg0 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents InputMaxProg0 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ProgAmountLabel0 As System.Windows.Forms.Label
    Friend WithEvents UpdateProgressiveButton0 As System.Windows.Forms.Button
    Friend WithEvents ProgManGroup1 As System.Windows.Forms.GroupBox
    Friend WithEvents UpdateProgressiveButton1 As System.Windows.Forms.Button
    Friend WithEvents InputMinProg1 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents InputMaxProg1 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ProgAmountLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ProgManGroup2 As System.Windows.Forms.GroupBox
    Friend WithEvents UpdateProgressiveButton2 As System.Windows.Forms.Button
    Friend WithEvents InputMinProg2 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents InputMaxProg2 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents ProgAmountLabel2 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ProgManGroup3 As System.Windows.Forms.GroupBox
    Friend WithEvents UpdateProgressiveButton3 As System.Windows.Forms.Button
    Friend WithEvents InputMinProg3 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents InputMaxProg3 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents ProgAmountLabel3 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents ProgManGroup4 As System.Windows.Forms.GroupBox
    Friend WithEvents UpdateProgressiveButton4 As System.Windows.Forms.Button
    Friend WithEvents InputMinProg4 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents InputMaxProg4 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents ProgAmountLabel4 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents ProgManGroup5 As System.Windows.Forms.GroupBox
    Friend WithEvents UpdateProgressiveButton5 As System.Windows.Forms.Button
    Friend WithEvents InputMinProg5 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents InputMaxProg5 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents ProgAmountLabel5 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TSReturnLabel As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents SWon As System.Windows.Forms.Label
    Friend WithEvents SLost As System.Windows.Forms.Label
    Friend WithEvents ResetOverAllReturnButton As System.Windows.Forms.Button
    Friend WithEvents CloseStatsButton As System.Windows.Forms.Button
    ''' <summary>
    ''' The reset buttons use the same 0 to 5 numbering as the progressive groups.
    ''' </summary>
    Friend WithEvents ResetProgressive0 As System.Windows.Forms.Button
    Friend WithEvents ResetProgressive1 As System.Windows.Forms.Button
    Friend WithEvents ResetProgressive2 As System.Windows.Forms.Button
    Friend WithEvents ResetProgressive3 As System.Windows.Forms.Button
    Friend WithEvents ResetProgressive4 As System.Windows.Forms.Button
    Friend WithEvents ResetProgressive5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These check boxes are numbered 1 to 5, unlike the zero-based progressive groups.
    ''' </summary>
    Friend WithEvents PMulti_5 As System.Windows.Forms.CheckBox
    Friend WithEvents PMulti_4 As System.Windows.Forms.CheckBox
    Friend WithEvents PMulti_3 As System.Windows.Forms.CheckBox
    Friend WithEvents PMulti_2 As System.Windows.Forms.CheckBox
    Friend WithEvents PMulti_1 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' These Doubles are form-level fields, so they keep their values between method calls, and any
    ''' method that reads one sees whatever the last writer left there.
    ''' </summary>
    Private TempLost As Double
    Private TempWon As Double
    Private TempDealt As Double
    Private TempPercent As Double
    Private Temp As Double
    ''' <summary>
    ''' A Visual Basic array bound is an upper bound, so (5) gives six slots indexed 0 to 5, one for
    ''' each numbered control set; every slot is Nothing until it is assigned.
    ''' </summary>
    Private TotalBetLabel(5) As System.Windows.Forms.Label
    Private TotalWonLabel(5) As System.Windows.Forms.Label
    Private TotalDealtLabel(5) As System.Windows.Forms.Label
    Private ProgAmountLabel(5) As System.Windows.Forms.Label
    Private InputMinTextBox(5) As System.Windows.Forms.TextBox
    Private InputMaxTextBox(5) As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The bound (4) gives five slots indexed 0 to 4, one per check box, so a loop over this array
    ''' runs from 0 to 4 while the control names run from 1 to 5.
    ''' </summary>
    Private PMulti(4) As System.Windows.Forms.CheckBox
    Private ReturnLabel(5) As System.Windows.Forms.Label

    ''' <summary>
    ''' InitializeComponent must run before any other code in the form touches the control fields.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Form disposal run even if disposing the component
        ' container throws.
        Try
            ' disposing is False when the call comes from finalization, so the container is
            ' released only on explicit disposal, and the Nothing check guards the case where no
            ' container was ever assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
