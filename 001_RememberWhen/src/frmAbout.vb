''' <summary>
''' The program's name and version. Label6 is the title; frmMain also prints each memory's
''' heading in Label6's font.
''' </summary>
Public Class frmAbout
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About " & My.Application.Info.ProductName
        Label6.Text = My.Application.Info.ProductName
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString
        PaintGradient()
        SetLabelColors()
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
