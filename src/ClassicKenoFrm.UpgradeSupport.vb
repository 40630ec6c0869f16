Option Strict Off
Option Explicit On

Partial Public Class ClassicKenoFrm
    Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
#End Region
End Class
