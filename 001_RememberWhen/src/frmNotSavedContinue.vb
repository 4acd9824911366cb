''' <summary>
''' Asks whether to save the memory on screen before going on. The caller reads DialogResult:
''' Yes saves first, No goes on without saving, and Cancel (or closing the box) stays put.
''' </summary>
Public Class frmNotSavedContinue
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub frmNotSavedContinue_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
