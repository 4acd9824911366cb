#Region "Imports"

Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports VB = Microsoft.VisualBasic

#End Region

Partial Public Class frmSelectIcon
	Inherits System.Windows.Forms.Form
	Friend WithEvents Panel221 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox221 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel222 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox222 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel223 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox223 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel224 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox224 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel225 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox225 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel226 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox226 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel227 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox227 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel228 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox228 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel229 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox229 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel230 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox230 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel231 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox231 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel232 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox232 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel233 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox233 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel234 As System.Windows.Forms.Panel
	Friend WithEvents PictureBox234 As System.Windows.Forms.PictureBox
	Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
	Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
	Friend WithEvents Panel1000 As System.Windows.Forms.Panel
	Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
