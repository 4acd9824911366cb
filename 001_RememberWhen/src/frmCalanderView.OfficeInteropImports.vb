Imports System.ComponentModel
Imports RTB
Imports System.Drawing.Printing
Imports RememberWhen.DBCalendar
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop.Word

Partial Public Class frmCalanderView
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
