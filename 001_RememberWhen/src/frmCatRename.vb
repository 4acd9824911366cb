''' <summary>
''' A modal dialog that collects a new category name and lets the user choose its icon from an image
''' list supplied by the caller. The caller sets ImageIndex and then calls ShowForm, which shows
''' that icon and blocks until the dialog closes. Afterwards ImageIndex holds the chosen icon and
''' txtNewCategory holds the entered text. Load colors the form from shared color values, and OK
''' closes the dialog only when the name is not empty.
''' </summary>
Public Class frmCatRename
    Inherits System.Windows.Forms.Form

    Dim glbImageList As ImageList
    ''' <summary>
    ''' Must be a valid index into the list passed to ShowForm, because it picks the first preview
    ''' image.
    ''' </summary>
    Public ImageIndex As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Sub ShowForm(ByRef myImageList As ImageList)
        glbImageList = myImageList
        PictureBox1.Image = glbImageList.Images.Item(ImageIndex)
        Me.ShowDialog()
    End Sub

    Private Sub frmCatRename_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Activated fires on every activation, so the text is reselected each time and typing
        ' replaces it.
        Me.txtNewCategory.SelectAll()
        ControlSetFocus(Me.txtNewCategory)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Only an empty string is rejected, so a name made only of spaces still closes the dialog.
        If Me.txtNewCategory.Text = "" Then
            MessageBox.Show("Category name cannot be blank", "Category Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub frmCatRename_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PaintGradient()
        SetLabelColors()
        Me.txtNewCategory.BackColor = WorkspaceColor
        Me.txtNewCategory.ForeColor = clrWorkSpaceFont
    End Sub

    Private Sub PaintGradient()
        Dim bm As New Bitmap(Me.Width, Me.Height)
        Dim g As Graphics = Graphics.FromImage(bm)
        ' The 1-degree angle gives a nearly horizontal gradient over the client area. Only the
        ' bitmap outlives this method, as the form background.
        Dim lgbr As New System.Drawing.Drawing2D.LinearGradientBrush(Me.ClientRectangle, clrGadient1, clrGadient2, 1)
        g.FillRectangle(lgbr, Me.ClientRectangle)
        lgbr.Dispose()
        g.Dispose()
        Me.BackgroundImage = bm
    End Sub

    Private Sub btnImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImage.Click
        Dim dlg As New frmSelectIcon
        ' The returned index replaces ImageIndex, and the preview is refreshed from the same list.
        ImageIndex = dlg.ShowForm(glbImageList, ImageIndex)
        'now we have to load the image into the image list
        PictureBox1.Image = glbImageList.Images.Item(ImageIndex)
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Process.Start("xdg-open", Application.StartupPath & "/RememberWhen.html") ' the desktop's browser, as frmMain's links
    End Sub
    Private Sub SetLabelColors()
        Dim ctrl As Control
        Dim lbl As Label
        Dim btn As Button
        ' Only direct children of each panel are recolored. Controls nested deeper keep their
        ' colors.
        For Each ctrl In Panel1.Controls
            If TypeOf ctrl Is Label Then
                lbl = CType(ctrl, Label)
                lbl.ForeColor = clrLabelFont
            End If
        Next

        For Each ctrl In Panel3.Controls
            If TypeOf ctrl Is Label Then
                lbl = CType(ctrl, Label)
                lbl.ForeColor = clrLabelFont
            End If
        Next

        For Each ctrl In Panel2.Controls
            If TypeOf ctrl Is Button Then
                btn = CType(ctrl, Button)
                btn.ForeColor = clrLabelFont
            End If
        Next
        For Each ctrl In Panel3.Controls
            If TypeOf ctrl Is Button Then
                btn = CType(ctrl, Button)
                btn.ForeColor = clrLabelFont
            End If
        Next
    End Sub
End Class
