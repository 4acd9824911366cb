''' <summary>
''' frmNotSavedContinue asked on closing: Yes saves first, No closes without saving, and Cancel
''' (or closing the box) keeps the main window open.
''' </summary>
Public Class frmNotSaved
    Inherits frmNotSavedContinue

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
