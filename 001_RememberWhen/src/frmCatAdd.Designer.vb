<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCatAdd
    Inherits frmCatRename

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'frmCatAdd
        '
        Me.Name = "frmCatAdd"
        Me.Text = "Add a category"
        Me.ResumeLayout(False)

    End Sub

End Class
