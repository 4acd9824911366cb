Imports Microsoft.Win32
Imports KeyManagement

''' <summary>
''' Asks for a CD key to leave demo mode. The form closes with OK only when the key validator
''' accepts the key, which is then stored where GetCDKey reads it; a refused key keeps the form
''' open and stores nothing.
''' </summary>
Public Class frmUpgrade
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Sub ShowForm()
        Me.txtCDKey.Clear()
        ' Modal: the caller reads DialogResult after this returns.
        Me.ShowDialog()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If CDKeyValidator.IsValid(Me.txtCDKey.Text) Then
            Dim objsubKey As RegistryKey = Registry.CurrentUser.CreateSubKey("SOFTWARE\\RALNEZO\\RememberWhen")
            objsubKey.SetValue("CDKey", Me.txtCDKey.Text)
            objsubKey.Close()
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            MessageBox.Show("The CD key is not valid", "Upgrade", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ControlSetFocus(Me.txtCDKey)
        End If
    End Sub

    Private Sub frmUpgrade_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PaintGradient()
        SetLabelColors()
        Me.txtCDKey.BackColor = WorkspaceColor
        Me.txtCDKey.ForeColor = clrWorkSpaceFont
    End Sub

    Private Sub PaintGradient()
        Dim bm As New Bitmap(Me.Width, Me.Height)
        Dim g As Graphics = Graphics.FromImage(bm)
        Dim lgbr As New System.Drawing.Drawing2D.LinearGradientBrush(Me.ClientRectangle, clrGadient1, clrGadient2, 1)
        g.FillRectangle(lgbr, Me.ClientRectangle)
        lgbr.Dispose()
        g.Dispose()
        Me.BackgroundImage = bm
    End Sub

    Private Sub SetLabelColors()
        Dim ctrl As Control
        For Each ctrl In Panel1.Controls
            If TypeOf ctrl Is Label Then ctrl.ForeColor = clrLabelFont
        Next
        For Each ctrl In Panel2.Controls
            If TypeOf ctrl Is Button Then ctrl.ForeColor = clrLabelFont
        Next
    End Sub
End Class
