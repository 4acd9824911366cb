Partial Class frmSelectIcon
	Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "
	Friend WithEvents PictureBox153 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel154 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox154 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel155 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox155 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel156 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox156 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel157 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox157 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel158 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox158 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel159 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox159 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel160 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox160 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel161 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox161 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel162 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox162 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel163 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox163 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel164 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox164 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel165 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox165 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel166 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox166 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel167 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox167 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel168 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox168 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel169 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox169 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel170 As System.Windows.Forms.Panel
#End Region

End Class
