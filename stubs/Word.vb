' Stand-in for Microsoft Word's automation object (Microsoft.Office.Interop.Word), a host program
' that can't be had here. It holds only the members the program sets and calls on it; there is no
' Word process behind it, so Quit has nothing to end.
Namespace Microsoft.Office.Interop.Word

    Public Class Application
        Public Property Visible As Boolean
        Public Property WindowState As Integer
        Public Property Top As Integer

        Public Sub Quit()
        End Sub
    End Class

End Namespace
