' Icon-picker dialog handlers for picture boxes 224 to 234, plus help, the background gradient and
' label colouring. Each box's MouseDown turns its matching panel red as press feedback. Its Click
' stores a zero-based index in the shared LastClicked field and sets DialogResult to OK, which
' ends a modal ShowDialog so the caller can read LastClicked. The gradient on Panel1000 is rebuilt
' on every resize from the clrGadient1 and clrGadient2 colour fields, and SetLabelColors applies
' clrLabelFont to labels and to buttons on that panel.
Partial Public Class frmSelectIcon
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' MouseDown fires before Click, so the red panel shows while the button is held, before the
    ''' dialog closes.
    ''' </summary>
    Private Sub PictureBox224_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox224.MouseDown
        Panel224.BackColor = Color.Red
    End Sub

    Private Sub PictureBox224_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox224.Click
        ' The index is one less than the box number: box 224 gives 223, and box 234 gives 233.
        LastClicked = 223
        ' Setting DialogResult on a modally shown form ends ShowDialog with OK, so no explicit
        ' Close is needed.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox225_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox225.MouseDown
        Panel225.BackColor = Color.Red
    End Sub

    Private Sub PictureBox225_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox225.Click
        LastClicked = 224
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox226_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox226.MouseDown
        Panel226.BackColor = Color.Red
    End Sub

    Private Sub PictureBox226_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox226.Click
        LastClicked = 225
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox227_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox227.MouseDown
        Panel227.BackColor = Color.Red
    End Sub

    Private Sub PictureBox227_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox227.Click
        LastClicked = 226
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox228_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox228.MouseDown
        Panel228.BackColor = Color.Red
    End Sub

    Private Sub PictureBox228_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox228.Click
        LastClicked = 227
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox229_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox229.MouseDown
        Panel229.BackColor = Color.Red
    End Sub

    Private Sub PictureBox229_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox229.Click
        LastClicked = 228
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox230_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox230.MouseDown
        Panel230.BackColor = Color.Red
    End Sub

    Private Sub PictureBox230_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox230.Click
        LastClicked = 229
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox231_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox231.MouseDown
        Panel231.BackColor = Color.Red
    End Sub

    Private Sub PictureBox231_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox231.Click
        LastClicked = 230
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox232_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox232.MouseDown
        Panel232.BackColor = Color.Red
    End Sub

    Private Sub PictureBox232_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox232.Click
        LastClicked = 231
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox233_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox233.MouseDown
        Panel233.BackColor = Color.Red
    End Sub

    Private Sub PictureBox233_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox233.Click
        LastClicked = 232
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox234_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox234.MouseDown
        Panel234.BackColor = Color.Red
    End Sub

    Private Sub PictureBox234_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox234.Click
        LastClicked = 233
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' Opens RememberWhen.html from the application folder in the desktop's browser through
        ' xdg-open, as links in a memory open (Mono cannot hand a file to the shell itself).
        Process.Start("xdg-open", Application.StartupPath & "/RememberWhen.html")
    End Sub

    Private Sub SetPanel1000Gradient()
        ' A Bitmap cannot be created with a zero width or height, which a minimized or collapsed
        ' panel can have; in that case the previous background is kept.
        If Panel1000.Width > 0 And Panel1000.Height > 0 Then
            Dim tImage As New Bitmap(Panel1000.Width, Panel1000.Height)
            ' The gradient is painted into an offscreen bitmap, not onto the panel surface, so it
            ' persists as BackgroundImage and the panel redraws it itself.
            With System.Drawing.Graphics.FromImage(tImage)
                Dim r As New Rectangle(0, 0, Panel1000.Width, Panel1000.Height)
                ' Vertical mode blends from clrGadient1 along the top edge of r to clrGadient2
                ' along the bottom; a 300-pixel-high panel spreads the blend over all 300 rows.
                Dim lgBrush As New System.Drawing.Drawing2D.LinearGradientBrush _
                  (r, clrGadient1, clrGadient2, System.Drawing.Drawing2D.LinearGradientMode.Vertical)
                .FillRectangle(lgBrush, r)
                ' The brush and the Graphics are released once the fill is done; the bitmap stays
                ' alive as the panel's image.
                lgBrush.Dispose()
                .Dispose()
                ' The old image is disposed only after the new one is assigned, so the panel never
                ' holds a disposed bitmap and repeated resizes do not pile up old bitmaps.
                Dim oldImage As Image = Panel1000.BackgroundImage
                Panel1000.BackgroundImage = tImage
                If oldImage IsNot Nothing Then oldImage.Dispose()
            End With
        End If
    End Sub
    Private Sub frmSelectIcon_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Rebuilds the gradient bitmap on each form resize so it matches Panel1000's current
        ' dimensions.
        SetPanel1000Gradient()
    End Sub

    Private Sub SetLabelColors()
        Dim ctrl As Control
        ' Me.Controls holds only the form's direct children, so labels nested inside panels are
        ' not recoloured by this loop.
        For Each ctrl In Me.Controls
            ' Select Case True runs the first Case whose condition is True; here that is a single
            ' type test per control.
            Select Case True
                Case TypeOf ctrl Is Label
                    Dim lbl As Label = ctrl
                    lbl.ForeColor = clrLabelFont
            End Select
        Next
        ' This second pass reaches only buttons placed directly on Panel1000 and gives them the
        ' same font colour as the labels.
        For Each ctrl In Panel1000.Controls
            Select Case True
                Case TypeOf ctrl Is Button
                    Dim btn As Button = ctrl
                    btn.ForeColor = clrLabelFont
            End Select
        Next
    End Sub

End Class
