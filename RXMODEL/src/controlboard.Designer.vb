Partial Class controlboard
    Inherits System.Windows.Forms.Form

    Public WithEvents _click1_18 As System.Windows.Forms.PictureBox
    Public WithEvents _click1_16 As System.Windows.Forms.PictureBox
    Public WithEvents _click1_15 As System.Windows.Forms.PictureBox
    Public WithEvents _click1_13 As System.Windows.Forms.PictureBox
    Public WithEvents _click1_12 As System.Windows.Forms.PictureBox
    Public WithEvents _click1_11 As System.Windows.Forms.PictureBox
    Public WithEvents _click1_8 As System.Windows.Forms.PictureBox
    Public WithEvents _click1_7 As System.Windows.Forms.PictureBox
    Public WithEvents _click1_6 As System.Windows.Forms.PictureBox
    Public WithEvents _click1_3 As System.Windows.Forms.PictureBox
    Public WithEvents _click1_0 As System.Windows.Forms.PictureBox
    Public WithEvents _click1_1 As System.Windows.Forms.PictureBox
    Public WithEvents _click1_2 As System.Windows.Forms.PictureBox
    Public WithEvents _click1_14 As System.Windows.Forms.PictureBox
    Public WithEvents Picture1 As System.Windows.Forms.Panel
    Public WithEvents bottom_Info As System.Windows.Forms.Label
End Class
