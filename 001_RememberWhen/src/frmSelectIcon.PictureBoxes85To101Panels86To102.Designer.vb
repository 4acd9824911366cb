Partial Class frmSelectIcon
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox85 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel86 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox86 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel87 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox87 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel88 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox88 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel89 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox89 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel90 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox90 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel91 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox91 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel92 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox92 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel93 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox93 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel94 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox94 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel95 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox95 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel96 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox96 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel97 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox97 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel98 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox98 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel99 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox99 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel100 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox100 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel101 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox101 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel102 As System.Windows.Forms.Panel

End Class
