Partial Class frmSelectIcon
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox136 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel137 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox137 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel138 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox138 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel139 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox139 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel140 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox140 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel141 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox141 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel142 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox142 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel143 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox143 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel144 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox144 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel145 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox145 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel146 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox146 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel147 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox147 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel148 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox148 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel149 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox149 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel150 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox150 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel151 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox151 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel152 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox152 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel153 As System.Windows.Forms.Panel
End Class
