' Label whose text turns yellow on mouse enter, black on leave and red on press, each after the
' base handler runs, but only when its Tag is non-empty.
Imports System
Imports System.Windows.Forms
Imports System.Drawing

Public Class MyLabel

	Inherits Label

	Public Sub New()
		MyBase.New()
	End Sub

	Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
		MyBase.OnMouseEnter(e)
		If Not Tag = ("") Then Me.ForeColor = Color.Yellow
	End Sub

	Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
		MyBase.OnMouseLeave(e)
		If Not Tag = ("") Then Me.ForeColor = Color.Black
	End Sub

	Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
		MyBase.OnMouseDown(e)
		If Not Tag = ("") Then Me.ForeColor = Color.Red
	End Sub

End Class
