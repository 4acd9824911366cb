Partial Public Class frmSelectIcon
    Inherits System.Windows.Forms.Form

End Class
