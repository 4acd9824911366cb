Partial Public Class frmCalanderView
    Inherits System.Windows.Forms.Form

    Public Sub New()
        IsDisplayed = False
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label9 As MyLabel
    Friend WithEvents Label10 As MyLabel
    Friend WithEvents Label11 As MyLabel
    Friend WithEvents Label12 As MyLabel
    Friend WithEvents Label13 As MyLabel
    Friend WithEvents Label14 As MyLabel
    Friend WithEvents Label15 As MyLabel
    Friend WithEvents Label16 As MyLabel
    Friend WithEvents Label17 As MyLabel
    Friend WithEvents Label18 As MyLabel
    Friend WithEvents Label19 As MyLabel
    Friend WithEvents Label20 As MyLabel
    Friend WithEvents Label21 As MyLabel
    Friend WithEvents Label22 As MyLabel
    Friend WithEvents Label23 As MyLabel
    Friend WithEvents Label24 As MyLabel
    Friend WithEvents Label25 As MyLabel
    Friend WithEvents Label26 As MyLabel
    Friend WithEvents Label27 As MyLabel
    Friend WithEvents Label28 As MyLabel
    Friend WithEvents Label29 As MyLabel
    Friend WithEvents Label30 As MyLabel
    Friend WithEvents Label31 As MyLabel
    Friend WithEvents Label32 As MyLabel
    Friend WithEvents Label33 As MyLabel
    Friend WithEvents Label34 As MyLabel
    Friend WithEvents Label35 As MyLabel
    Friend WithEvents Label36 As MyLabel
    Friend WithEvents Label37 As MyLabel
    Friend WithEvents Label38 As MyLabel
    Friend WithEvents Label39 As MyLabel
    Friend WithEvents Label40 As MyLabel
    Friend WithEvents Label41 As MyLabel
    Friend WithEvents Label42 As MyLabel
    Friend WithEvents Label43 As MyLabel
    Friend WithEvents nudYear As System.Windows.Forms.NumericUpDown

    Friend WithEvents grpJanuary As System.Windows.Forms.GroupBox
    Friend WithEvents Label0107 As MyLabel
    Friend WithEvents Label0106 As MyLabel
    Friend WithEvents Label0105 As MyLabel
    Friend WithEvents Label0104 As MyLabel
    Friend WithEvents Label0103 As MyLabel
    Friend WithEvents Label0102 As MyLabel
    Friend WithEvents Label0101 As MyLabel
    Friend WithEvents Label2 As MyLabel
    Friend WithEvents Label3 As MyLabel
    Friend WithEvents Label4 As MyLabel
    Friend WithEvents Label5 As MyLabel
    Friend WithEvents Label6 As MyLabel
    Friend WithEvents Label7 As MyLabel
    Friend WithEvents Label8 As MyLabel
    Friend WithEvents Label1 As MyLabel
    Friend WithEvents Label44 As MyLabel
    Friend WithEvents Label45 As MyLabel
    Friend WithEvents Label46 As MyLabel
End Class
