Partial Public Class frmCalanderView
    Inherits System.Windows.Forms.Form

End Class
