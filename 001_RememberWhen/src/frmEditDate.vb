' Sets up a date-editing form. On load, it colours labels and buttons with clrLabelFont and paints
' a diagonal gradient as the background. The year buttons move the calendar's selection by whole
' years, and a menu item opens the HTML help page from the startup folder.
Partial Public Class frmEditDate

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

        ' Hands the page path, built with a forward slash, to xdg-open rather than opening the
        ' file directly.
        Process.Start("xdg-open", Application.StartupPath & "/RememberWhen.html") ' the desktop's browser, as frmMain's links

    End Sub

    Private Sub PaintGradient()
        Dim b As New Bitmap(Me.Width, Me.Height)
        Dim g As Graphics = Graphics.FromImage(b)
        ' The bitmap takes the full form size, but the gradient fills only the client rectangle,
        ' blending from clrGadient1 at top-left to clrGadient2 at bottom-right.
        Dim br As New System.Drawing.Drawing2D.LinearGradientBrush(Me.ClientRectangle, clrGadient1, clrGadient2, System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)
        g.FillRectangle(br, Me.ClientRectangle)
        br.Dispose()
        g.Dispose()
        ' The bitmap stays in use as the background, so only the brush and graphics are disposed.
        Me.BackgroundImage = b
    End Sub

    Private Sub frmEditDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetLabelColors()
        PaintGradient()
    End Sub

    Private Sub btnYearDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYearDown.Click
        ' AddYears clamps leap days, so stepping back from 29 Feb 2024 selects 28 Feb 2023.
        calEditDate.SetDate(calEditDate.SelectionStart.AddYears(-1))
    End Sub

    Private Sub btnYearUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYearUp.Click
        calEditDate.SetDate(calEditDate.SelectionStart.AddYears(1))
    End Sub

    Private Sub SetLabelColors()
        Dim ctl As Control
        Dim lbl As Label
        Dim btn As Button

        ' Only direct children are visited: labels in Panel1, then buttons on the form and in
        ' GroupBox1.
        For Each ctl In Panel1.Controls
            If TypeOf ctl Is Label Then
                lbl = CType(ctl, Label)
                lbl.ForeColor = clrLabelFont
            End If
        Next

        For Each ctl In Me.Controls
            If TypeOf ctl Is Button Then
                btn = CType(ctl, Button)
                btn.ForeColor = clrLabelFont
            End If
        Next


        For Each ctl In GroupBox1.Controls
            If TypeOf ctl Is Button Then
                btn = CType(ctl, Button)
                btn.ForeColor = clrLabelFont
            End If
        Next
    End Sub

End Class
