Partial Class frmSelectIcon
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel52 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel53 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel54 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox54 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox55 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel56 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox56 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel57 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox57 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel58 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox58 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel59 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel60 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox60 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel61 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox61 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel62 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox62 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel63 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox63 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel64 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox64 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel65 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox65 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel66 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox66 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel67 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox67 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel68 As System.Windows.Forms.Panel
End Class
