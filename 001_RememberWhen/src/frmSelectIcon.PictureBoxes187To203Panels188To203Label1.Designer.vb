Partial Class frmSelectIcon
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents PictureBox187 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel188 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox188 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel189 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox189 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel190 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox190 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel191 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox191 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel192 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox192 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel193 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox193 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel194 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox194 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel195 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox195 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel196 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox196 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel197 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox197 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel198 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox198 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel199 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox199 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel200 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox200 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel201 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox201 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel202 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox202 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel203 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox203 As System.Windows.Forms.PictureBox
#End Region

End Class
