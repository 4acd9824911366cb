Partial Class frmSelectIcon
	Inherits System.Windows.Forms.Form

	Friend WithEvents PictureBox170 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel171 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox171 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel172 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox172 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel173 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox173 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel174 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox174 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel175 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox175 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel176 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox176 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel177 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox177 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel178 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox178 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel179 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox179 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel180 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox180 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel181 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox181 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel182 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox182 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel183 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox183 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel184 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox184 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel185 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox185 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel186 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox186 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel187 As System.Windows.Forms.Panel

End Class
