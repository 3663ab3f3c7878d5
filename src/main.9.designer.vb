Partial Class main
    Inherits System.Windows.Forms.Form

    Public WithEvents seat19 As PictureBox
    Public WithEvents seat13 As PictureBox
    Public WithEvents seat18 As PictureBox
    Public WithEvents seat12 As PictureBox
    Public WithEvents seat17 As PictureBox
    Public WithEvents seat11 As PictureBox
    Public WithEvents seat10 As PictureBox
    Friend WithEvents lblName39 As Label
    Friend WithEvents lblName38 As Label
    Friend WithEvents lblName29 As Label
    Friend WithEvents lblName28 As Label
    Friend WithEvents lblName37 As Label
    Friend WithEvents lblName27 As Label
    Friend WithEvents lblName36 As Label
    Friend WithEvents lblName26 As Label
    Friend WithEvents lblName35 As Label
    Friend WithEvents lblName25 As Label
    Friend WithEvents lblName34 As Label
    Friend WithEvents lblName24 As Label
    Friend WithEvents lblName33 As Label
    Friend WithEvents lblName23 As Label
    Friend WithEvents lblName32 As Label
    Friend WithEvents lblName22 As Label
    Friend WithEvents lblName31 As Label
    Friend WithEvents lblName21 As Label
    Friend WithEvents lblName30 As Label
    Friend WithEvents lblName20 As Label
    Public WithEvents seat36 As PictureBox
    Public WithEvents seat26 As PictureBox
    Public WithEvents seat35 As PictureBox
    Public WithEvents seat25 As PictureBox
    Public WithEvents seat34 As PictureBox
    Public WithEvents seat24 As PictureBox
    Public WithEvents seat39 As PictureBox
    Public WithEvents seat33 As PictureBox
End Class
