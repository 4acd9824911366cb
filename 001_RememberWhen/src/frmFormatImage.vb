' On load, the form recolours the labels and check boxes in Panel1, then paints a top-to-bottom
' gradient as its background image. Cancel only stores DialogResult.Cancel in ProgressBar1's Tag.
Option Strict On
Option Explicit On 
Imports System.Drawing
Imports System.Windows.Forms
Public Class frmFormatImage
  Inherits System.Windows.Forms.Form

  Public Sub New()
    MyBase.New()

    'This call is required by the Windows Form Designer.
    InitializeComponent()
  End Sub

  Private Sub frmFormatImage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    SetLabelColors()
    PaintGradient()
  End Sub
  Private Sub PaintGradient()
    ' The bitmap is the full form size, but only the client rectangle is filled.
    Dim bmp As New Bitmap(Me.Width, Me.Height)
    Dim g As Graphics
    g = Graphics.FromImage(bmp)
    ' Despite its name, the mode is Vertical, running from clrGadient1 at the top to clrGadient2
    ' at the bottom.
    Const UPPER_RIGHT As System.Drawing.Drawing2D.LinearGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Dim gRect As New System.Drawing.Drawing2D.LinearGradientBrush(Me.ClientRectangle, clrGadient1, clrGadient2, UPPER_RIGHT)
    g.FillRectangle(gRect, Me.ClientRectangle)
    gRect.Dispose()
    g.Dispose()
    Me.BackgroundImage = bmp
  End Sub
  Private Sub SetLabelColors()
    Dim ctl As Control
    ' Only direct children of Panel1 are visited, and Label1 keeps its own colour.
    For Each ctl In Panel1.Controls
      If TypeOf ctl Is Label Then
        'STANDARD EnuText
        Dim lbl As Label = DirectCast(ctl, Label)
        If lbl.Name.ToString <> "Label1" Then
          lbl.ForeColor = clrLabelFont
        End If
      End If
    Next
    For Each ctl In Panel1.Controls
      If TypeOf ctl Is CheckBox Then
        'STANDARD EnuText
        Dim chk As CheckBox = DirectCast(ctl, CheckBox)
        chk.ForeColor = clrLabelFont
      End If
    Next
  End Sub
  Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
    ProgressBar1.Tag = CType(Windows.Forms.DialogResult.Cancel, System.Windows.Forms.DialogResult)


  End Sub
End Class
