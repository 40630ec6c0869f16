Partial Class Classic_FrmMultiPoker
    Inherits System.Windows.Forms.Form

    Friend WithEvents HandDisplays6 As System.Windows.Forms.PictureBox
    Friend WithEvents HandDisplays7 As System.Windows.Forms.PictureBox
    Friend WithEvents HandDisplays8 As System.Windows.Forms.PictureBox
    Friend WithEvents DisplayCaption As System.Windows.Forms.Label
    Friend WithEvents BigList As System.Windows.Forms.ImageList
    Friend WithEvents HandDisplayNumbers5 As System.Windows.Forms.Label
    Friend WithEvents HighlightList As System.Windows.Forms.ImageList
    Friend WithEvents HandDisplayNumbers0 As System.Windows.Forms.Label
    Friend WithEvents HandDisplayNumbers1 As System.Windows.Forms.Label
    Friend WithEvents HandDisplayNumbers2 As System.Windows.Forms.Label
    Friend WithEvents HandDisplayNumbers3 As System.Windows.Forms.Label
    Friend WithEvents HandDisplayNumbers4 As System.Windows.Forms.Label
    Friend WithEvents HandDisplayNumbers6 As System.Windows.Forms.Label
    Friend WithEvents HandDisplayNumbers7 As System.Windows.Forms.Label
    Friend WithEvents HandDisplayNumbers8 As System.Windows.Forms.Label
    Friend WithEvents HandDisplayAmount0 As System.Windows.Forms.Label
    Friend WithEvents HandDisplayAmount1 As System.Windows.Forms.Label
    Friend WithEvents HandDisplayAmount2 As System.Windows.Forms.Label
    Friend WithEvents HandDisplayAmount3 As System.Windows.Forms.Label
    Friend WithEvents HandDisplayAmount4 As System.Windows.Forms.Label
    Friend WithEvents HandDisplayAmount5 As System.Windows.Forms.Label
    Friend WithEvents HandDisplayAmount6 As System.Windows.Forms.Label
    Friend WithEvents HandDisplayAmount7 As System.Windows.Forms.Label
    Friend WithEvents HandDisplayAmount8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
