Partial Class FourCard_Frm
    Inherits System.Windows.Forms.Form

    Friend WithEvents MainPicBox0 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox79 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox78 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox77 As System.Windows.Forms.PictureBox
    Friend WithEvents MainPicBox76 As System.Windows.Forms.PictureBox
End Class
