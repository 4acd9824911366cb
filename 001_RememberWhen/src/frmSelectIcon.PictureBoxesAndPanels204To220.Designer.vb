Partial Class frmSelectIcon
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel204 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox204 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel205 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox205 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel206 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox206 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel207 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox207 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel208 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox208 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel209 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox209 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel210 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox210 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel211 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox211 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel212 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox212 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel213 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox213 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel214 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox214 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel215 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox215 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel216 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox216 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel217 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox217 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel218 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox218 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel219 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox219 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel220 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox220 As System.Windows.Forms.PictureBox

End Class
