<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNotSaved
    Inherits frmNotSavedContinue

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Text = "Do you want to save it before closing?"
        '
        'frmNotSaved
        '
        Me.Name = "frmNotSaved"
        Me.ResumeLayout(False)

    End Sub

End Class
