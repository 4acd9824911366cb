Partial Class frmSelectIcon
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
End Class
