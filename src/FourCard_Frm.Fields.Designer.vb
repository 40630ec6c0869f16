Partial Class FourCard_Frm
    Inherits System.Windows.Forms.Form

    Friend WithEvents MainPicBox75 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox74 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox73 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox72 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox71 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox70 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox69 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox68 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox67 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox66 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox65 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox64 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox63 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox62 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox61 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox60 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox58 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox57 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox56 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox55 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox54 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents DrawnNumberImageList As System.Windows.Forms.ImageList
    Friend WithEvents Start_Button As System.Windows.Forms.PictureBox
    Friend WithEvents BetMax_Button As System.Windows.Forms.PictureBox
    Friend WithEvents BetOne_Button As System.Windows.Forms.PictureBox
    Friend WithEvents MarkCards_Button As System.Windows.Forms.PictureBox
    Friend WithEvents CashOut_Button As System.Windows.Forms.PictureBox
    Friend WithEvents FCSeriesHeader As System.Windows.Forms.PictureBox
End Class
