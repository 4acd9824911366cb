Option Strict Off
Option Explicit On 

Imports System.Drawing.Printing
Imports NetSpell.SpellChecker.Dictionary
Imports System.Data.OleDb

Partial Public Class frmCalanderView
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region 
End Class
