Partial Class ClassicKenoFrm
    Inherits System.Windows.Forms.Form

End Class
