#Region " Imports "

Imports System
Imports System.Data.OleDb
Imports System.Math
Imports StringClass
Imports CalendarControl
Imports System.ComponentModel

Imports Microsoft.Win32
Imports RememberWhen.KMMenu
Imports RememberWhen.Common
Imports RememberWhen.DataClass
Imports System.ComponentModel.Design
Imports EnvDTE
Imports Microsoft.CSharp

Imports System.Web

Imports Word = Microsoft.Office.Interop.Word
Imports WordApp = Microsoft.Office.Interop.Word.Application
Imports WordTable = Microsoft.Office.Interop.Word.Table

Imports System.Drawing.Printing

#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
