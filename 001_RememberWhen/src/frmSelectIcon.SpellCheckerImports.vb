Option Strict Off
Option Explicit On 

Imports VB = Microsoft.VisualBasic
Imports NetSpell.SpellChecker

Partial Public Class frmSelectIcon
	Inherits System.Windows.Forms.Form
	#Region "Windows Form Designer generated code "
#End Region 
End Class
