''' <summary>
''' frmCatRename with another title: the caller clears txtNewCategory and sets ImageIndex and
''' txtParent (the parent's path) before ShowForm, then adds the category under that parent on OK.
''' </summary>
Public Class frmCatAdd
    Inherits frmCatRename

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
