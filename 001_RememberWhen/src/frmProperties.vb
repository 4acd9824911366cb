''' <summary>
''' Lets the user edit the application's colour scheme, three population counts, three option flags
''' and a spell-check dictionary, and saves them to the shared `_Public.PropertiesRow`. `ShowForm`
''' runs `SetScreen` to copy the current `_Public` values into swatch labels, spinners and
''' checkboxes, then shows the form modally. Each colour button opens the shared `ColorDialog1`
''' seeded from a swatch label's `BackColor` and stores the pick back there; the gradient, paper,
''' workspace and font buttons also write straight into `_Public` so the previews repaint. Close
''' copies every swatch, count, flag and language into the row and calls `SetProperties` then
''' `GetProperties`. Cancel and the `Closing` handler both call `GetProperties`.
''' </summary>
Public Class frmProperties

#Region " Windows Form Designer generated code "

    Public Sub ShowForm()
        ' `SetScreen` runs before `ShowDialog`, so on the first showing the controls are filled
        ' before the `Load` handler runs. The dialog result is discarded, so callers of `ShowForm`
        ' cannot tell OK from Cancel.
        Call SetScreen()
        MyBase.ShowDialog()
    End Sub

    ''' <summary>
    ''' Fills a bitmap the size of the whole form with a top-to-bottom gradient from `clrGadient1`
    ''' to `clrGadient2`, clipped to the client rectangle, and sets it as the form's background
    ''' image.
    ''' </summary>
    Private Sub PaintGradient()
        Dim ctrBackground As New Bitmap(MyBase.Width, MyBase.Height)
        Dim ctrCanvas As Graphics
        Dim ctrBrush As Drawing2D.LinearGradientBrush
        Dim ctrRect As Rectangle

        ctrRect = MyBase.ClientRectangle()

        ctrCanvas = Graphics.FromImage(ctrBackground)
        ctrBrush = New Drawing2D.LinearGradientBrush(ctrRect, _
            _Public.clrGadient1, _Public.clrGadient2, Drawing2D.LinearGradientMode.Vertical)
        ctrCanvas.FillRectangle(ctrBrush, ctrRect)

        MyBase.BackgroundImage = ctrBackground
    End Sub
    ''' <summary>
    ''' Paints Label6 with a left-to-right gradient running from `clrGadient2` to `clrGadient1`, the
    ''' reverse of Panel1's colour order.
    ''' </summary>
    Private Sub SetLabel6Gradient()
        ' `New Bitmap` throws for a zero width or height, so the repaint is skipped while the
        ' label has no area.
        If Label6.Width > 0 And Label6.Height > 0 Then
            Dim ctrBackground As New Bitmap(Label6.Width, Label6.Height)
            Dim ctrCanvas As Graphics
            Dim ctrBrush As Drawing2D.LinearGradientBrush
            Dim ctrRect As Rectangle

            ctrRect = New Rectangle(0, 0, Label6.Width, Label6.Height)

            ctrCanvas = Graphics.FromImage(ctrBackground)
            ctrBrush = New Drawing2D.LinearGradientBrush(ctrRect, _
                _Public.clrGadient2, _Public.clrGadient1, Drawing2D.LinearGradientMode.Horizontal)
            ctrCanvas.FillRectangle(ctrBrush, ctrRect)
            ctrBrush.Dispose()
            ctrCanvas.Dispose()

            ' The new bitmap is assigned before the old one is disposed, so the label never points
            ' at a disposed image. Each call therefore leaves exactly one live bitmap per label.
            Dim oldImage As Image = Label6.BackgroundImage
            Label6.BackgroundImage = ctrBackground
            If Not oldImage Is Nothing Then oldImage.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Same scheme as `SetLabel6Gradient`, but vertical, with `clrGadient2` at the top and
    ''' `clrGadient1` at the bottom.
    ''' </summary>
    Private Sub SetPanel2Gradient()
        If Panel2.Width > 0 And Panel2.Height > 0 Then
            Dim ctrBackground As New Bitmap(Panel2.Width, Panel2.Height)
            Dim ctrCanvas As Graphics
            Dim ctrBrush As Drawing2D.LinearGradientBrush
            Dim ctrRect As Rectangle

            ctrRect = New Rectangle(0, 0, Panel2.Width, Panel2.Height)

            ctrCanvas = Graphics.FromImage(ctrBackground)
            ctrBrush = New Drawing2D.LinearGradientBrush(ctrRect, _
                _Public.clrGadient2, _Public.clrGadient1, Drawing2D.LinearGradientMode.Vertical)
            ctrCanvas.FillRectangle(ctrBrush, ctrRect)
            ctrBrush.Dispose()
            ctrCanvas.Dispose()

            Dim oldImage As Image = Panel2.BackgroundImage
            Panel2.BackgroundImage = ctrBackground
            If Not oldImage Is Nothing Then oldImage.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Vertical gradient with `clrGadient1` at the top, matching the order used for the form
    ''' background; the size guard and image swap work as in `SetLabel6Gradient`.
    ''' </summary>
    Private Sub SetPanel1Gradient()
        If Panel1.Width > 0 And Panel1.Height > 0 Then
            Dim ctrBackground As New Bitmap(Panel1.Width, Panel1.Height)
            Dim ctrCanvas As Graphics
            Dim ctrBrush As Drawing2D.LinearGradientBrush
            Dim ctrRect As Rectangle

            ctrRect = New Rectangle(0, 0, Panel1.Width, Panel1.Height)

            ctrCanvas = Graphics.FromImage(ctrBackground)
            ctrBrush = New Drawing2D.LinearGradientBrush(ctrRect, _
                _Public.clrGadient1, _Public.clrGadient2, Drawing2D.LinearGradientMode.Vertical)
            ctrCanvas.FillRectangle(ctrBrush, ctrRect)
            ctrBrush.Dispose()
            ctrCanvas.Dispose()

            Dim oldImage As Image = Panel1.BackgroundImage
            Panel1.BackgroundImage = ctrBackground
            If Not oldImage Is Nothing Then oldImage.Dispose()
        End If
    End Sub
#End Region
#Region " Form_Load "
    ''' <summary>
    ''' Sets up the tooltips and lists the dictionary files found in the DIC folder under the
    ''' application's startup directory.
    ''' </summary>
    Private Sub frmProperties_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call SetupHintBoxes()

        ' `BeginUpdate`/`EndUpdate` suppress repainting while the list is rebuilt. Clearing the
        ' list first keeps entries from doubling if the form is loaded again.
        cmbWordDictionary.BeginUpdate()
        cmbWordDictionary.Items.Clear()

        Dim i As Integer
        Dim DirInfo As System.IO.DirectoryInfo
        Dim FI() As System.IO.FileInfo

        DirInfo = New System.IO.DirectoryInfo(Application.StartupPath & "\DIC")
        ' `GetFiles` throws `DirectoryNotFoundException` when the DIC folder does not exist, and
        ' the rest of the handler then does not run.
        FI = DirInfo.GetFiles

        ' For an empty folder `UBound` returns -1, so the loop is skipped and the list stays
        ' empty.
        If UBound(FI) >= 0 Then
            For i = 0 To UBound(FI)
                ' Only the bare file name, including its extension, is listed. This is the text
                ' later saved as `SpellCheckLanguage`.
                cmbWordDictionary.Items.Add(FI(i).Name)
            Next
        End If

        cmbWordDictionary.EndUpdate()
    End Sub
#End Region
    ''' <summary>
    ''' Pushes every shared `_Public` value into the controls. It is used both before showing and
    ''' after Cancel to redisplay the current state.
    ''' </summary>
    Private Sub SetScreen()
        Call SetLabel6Gradient()
        Call SetPanel1Gradient()
        Call SetPanel2Gradient()
        ' The label font colour is applied before the swatches are coloured. Swatches show their
        ' colour through `BackColor`, so the `ForeColor` set here does not hide it.
        Call SetLabelColors()

        lblOne.BackColor = _Public.clrPopulation1
        lblTwo.BackColor = _Public.clrPopulation2
        lblThree.BackColor = _Public.clrPopulation3
        lblGadient1.BackColor = _Public.clrGadient1
        lblGadient2.BackColor = _Public.clrGadient2
        lblPapercolor.BackColor = _Public.Papercolor
        lblWorkspaceColor.BackColor = _Public.WorkspaceColor

        ' The spinners preview the workspace colours, so their back and fore colours track
        ' `WorkspaceColor` and `clrWorkSpaceFont`.
        Me.nudOne.BackColor = _Public.WorkspaceColor
        Me.nudTwo.BackColor = _Public.WorkspaceColor
        Me.nudThree.BackColor = _Public.WorkspaceColor

        Me.nudOne.ForeColor = _Public.clrWorkSpaceFont
        Me.nudTwo.ForeColor = _Public.clrWorkSpaceFont
        Me.nudThree.ForeColor = _Public.clrWorkSpaceFont

        lblLabelFontcolor.BackColor = _Public.clrLabelFont
        lblPaperFontcolor.BackColor = _Public.clrPaperFont
        lblWorkspaceFontColor.BackColor = _Public.clrWorkSpaceFont

        ' A `NumericUpDown` throws `ArgumentOutOfRangeException` when `Value` is set outside its
        ' `Minimum`–`Maximum` range, so the stored counts must lie within the designer limits.
        nudOne.Value = _Public.intPopulation1
        nudTwo.Value = _Public.intPopulation2
        nudThree.Value = _Public.intPopulation3

        cbDraftDefault.Checked = _Public.PropertiesRow.Item("DefaultDraft")
        cbShowMemory.Checked = _Public.PropertiesRow.Item("ShowMemory")
        cbShowMemoryLogin.Checked = _Public.PropertiesRow.Item("ShowMemoryLogin")
        ' The language is assigned as text, so a saved name that is not among the listed files
        ' still shows in the combo box.
        Me.cmbWordDictionary.Text = _Public.PropertiesRow.Item("SpellCheckLanguage")
    End Sub
    ''' <summary>
    ''' The gradient bitmaps are sized to their controls, so they are rebuilt whenever the form size
    ''' changes. The zero-size guards cover resize events that arrive while a control has no area.
    ''' </summary>
    Private Sub frmProperties_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Call SetLabel6Gradient()
        Call SetPanel1Gradient()
        Call SetPanel2Gradient()
    End Sub
    ''' <summary>
    ''' Creates one tooltip component that shows "Change Color" on every colour button. `ShowAlways`
    ''' shows tips even when the form is not the active window.
    ''' </summary>
    Private Sub SetupHintBoxes()
        Dim ToolTip As New ToolTip

        ToolTip.AutoPopDelay = 5000
        ToolTip.InitialDelay = 1000
        ToolTip.ReshowDelay = 500
        ToolTip.ShowAlways = True

        ToolTip.SetToolTip(btnOne, "Change Color")
        ToolTip.SetToolTip(btnTwo, "Change Color")
        ToolTip.SetToolTip(btnThree, "Change Color")
        ToolTip.SetToolTip(btnGadient1, "Change Color")
        ToolTip.SetToolTip(btnGadient2, "Change Color")
        ToolTip.SetToolTip(btnPapercolor, "Change Color")
        ToolTip.SetToolTip(btnWorkspaceColor, "Change Color")
        ToolTip.SetToolTip(btnLabelFontcolor, "Change Color")
        ToolTip.SetToolTip(btnPaperFontcolor, "Change Color")
        ToolTip.SetToolTip(btnWorkspaceFontColor, "Change Color")
    End Sub
    ''' <summary>
    ''' Saves the dialog's state and closes it with OK. Colours are read from the swatch labels, not
    ''' from `_Public`. The population colours, which their buttons change only on the labels, reach
    ''' storage only through this handler.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Each colour is stored as four separate byte columns, alpha, blue, green and red, in the
        ' order the row columns expect.
        _Public.PropertiesRow.Item("ColorOneA") = lblOne.BackColor.A
        _Public.PropertiesRow.Item("ColorOneB") = lblOne.BackColor.B
        _Public.PropertiesRow.Item("ColorOneG") = lblOne.BackColor.G
        _Public.PropertiesRow.Item("ColorOneR") = lblOne.BackColor.R
        _Public.PropertiesRow.Item("ColorTwoA") = lblTwo.BackColor.A
        _Public.PropertiesRow.Item("ColorTwoB") = lblTwo.BackColor.B
        _Public.PropertiesRow.Item("ColorTwoG") = lblTwo.BackColor.G
        _Public.PropertiesRow.Item("ColorTwoR") = lblTwo.BackColor.R
        _Public.PropertiesRow.Item("ColorThreeA") = lblThree.BackColor.A
        _Public.PropertiesRow.Item("ColorThreeB") = lblThree.BackColor.B
        _Public.PropertiesRow.Item("ColorThreeG") = lblThree.BackColor.G
        _Public.PropertiesRow.Item("ColorThreeR") = lblThree.BackColor.R
        _Public.PropertiesRow.Item("ColorGradient1A") = lblGadient1.BackColor.A
        _Public.PropertiesRow.Item("ColorGradient1B") = lblGadient1.BackColor.B
        _Public.PropertiesRow.Item("ColorGradient1G") = lblGadient1.BackColor.G
        _Public.PropertiesRow.Item("ColorGradient1R") = lblGadient1.BackColor.R
        _Public.PropertiesRow.Item("ColorGradient2A") = lblGadient2.BackColor.A
        _Public.PropertiesRow.Item("ColorGradient2B") = lblGadient2.BackColor.B
        _Public.PropertiesRow.Item("ColorGradient2G") = lblGadient2.BackColor.G
        _Public.PropertiesRow.Item("ColorGradient2R") = lblGadient2.BackColor.R
        _Public.PropertiesRow.Item("ColorPaperA") = lblPapercolor.BackColor.A
        _Public.PropertiesRow.Item("ColorPaperB") = lblPapercolor.BackColor.B
        _Public.PropertiesRow.Item("ColorPaperG") = lblPapercolor.BackColor.G
        _Public.PropertiesRow.Item("ColorPaperR") = lblPapercolor.BackColor.R
        _Public.PropertiesRow.Item("ColorWorkspaceA") = lblWorkspaceColor.BackColor.A
        _Public.PropertiesRow.Item("ColorWorkspaceB") = lblWorkspaceColor.BackColor.B
        _Public.PropertiesRow.Item("ColorWorkspaceG") = lblWorkspaceColor.BackColor.G
        _Public.PropertiesRow.Item("ColorWorkspaceR") = lblWorkspaceColor.BackColor.R
        _Public.PropertiesRow.Item("ColorLabelFontA") = lblLabelFontcolor.BackColor.A
        _Public.PropertiesRow.Item("ColorLabelFontB") = lblLabelFontcolor.BackColor.B
        _Public.PropertiesRow.Item("ColorLabelFontG") = lblLabelFontcolor.BackColor.G
        _Public.PropertiesRow.Item("ColorLabelFontR") = lblLabelFontcolor.BackColor.R
        _Public.PropertiesRow.Item("ColorPaperFontA") = lblPaperFontcolor.BackColor.A
        _Public.PropertiesRow.Item("ColorPaperFontB") = lblPaperFontcolor.BackColor.B
        _Public.PropertiesRow.Item("ColorPaperFontG") = lblPaperFontcolor.BackColor.G
        _Public.PropertiesRow.Item("ColorPaperFontR") = lblPaperFontcolor.BackColor.R
        _Public.PropertiesRow.Item("ColorWorkspaceFontA") = lblWorkspaceFontColor.BackColor.A
        _Public.PropertiesRow.Item("ColorWorkspaceFontB") = lblWorkspaceFontColor.BackColor.B
        _Public.PropertiesRow.Item("ColorWorkspaceFontG") = lblWorkspaceFontColor.BackColor.G
        _Public.PropertiesRow.Item("ColorWorkspaceFontR") = lblWorkspaceFontColor.BackColor.R
        _Public.PropertiesRow.Item("CountOne") = nudOne.Value
        _Public.PropertiesRow.Item("CountTwo") = nudTwo.Value
        _Public.PropertiesRow.Item("CountThree") = nudThree.Value
        _Public.PropertiesRow.Item("DefaultDraft") = cbDraftDefault.Checked
        _Public.PropertiesRow.Item("ShowMemory") = cbShowMemory.Checked
        _Public.PropertiesRow.Item("ShowMemoryLogin") = cbShowMemoryLogin.Checked
        _Public.PropertiesRow.Item("SpellCheckLanguage") = Me.cmbWordDictionary.Text
        ' The row is written in full before `SetProperties` runs, then `GetProperties` is called.
        ' Setting `DialogResult` closes the modal form, which also raises `Closing` and a further
        ' `GetProperties` call.
        _Public.SetProperties()
        _Public.GetProperties()
        Me.DialogResult = DialogResult.OK
    End Sub
    ''' <summary>
    ''' Resets the ten shared colours to fixed RGB values and mirrors them into the swatches and
    ''' previews. Nothing is written to `PropertiesRow` until Close is clicked.
    ''' </summary>
    Private Sub btnDefaultColors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefaultColors.Click
        _Public.clrPopulation1 = Color.FromArgb(255, 225, 196)
        _Public.clrPopulation2 = Color.FromArgb(255, 160, 66)
        _Public.clrPopulation3 = Color.FromArgb(255, 128, 0)
        _Public.clrGadient1 = Color.FromArgb(221, 236, 254)
        _Public.clrGadient2 = Color.FromArgb(135, 173, 228)
        _Public.Papercolor = Color.FromArgb(244, 243, 234)
        _Public.WorkspaceColor = Color.FromArgb(234, 242, 234)
        _Public.clrLabelFont = Color.FromArgb(25, 25, 112)
        _Public.clrPaperFont = Color.FromArgb(0, 0, 0)
        _Public.clrWorkSpaceFont = Color.FromArgb(25, 25, 112)


        lblOne.BackColor = _Public.clrPopulation1
        lblTwo.BackColor = _Public.clrPopulation2
        lblThree.BackColor = _Public.clrPopulation3
        lblGadient1.BackColor = _Public.clrGadient1
        lblGadient2.BackColor = _Public.clrGadient2
        lblPapercolor.BackColor = _Public.Papercolor
        lblWorkspaceColor.BackColor = _Public.WorkspaceColor

        Me.nudOne.BackColor = _Public.WorkspaceColor
        Me.nudTwo.BackColor = _Public.WorkspaceColor
        Me.nudThree.BackColor = _Public.WorkspaceColor

        Me.nudOne.ForeColor = _Public.clrWorkSpaceFont
        Me.nudTwo.ForeColor = _Public.clrWorkSpaceFont
        Me.nudThree.ForeColor = _Public.clrWorkSpaceFont

        lblLabelFontcolor.BackColor = _Public.clrLabelFont
        lblPaperFontcolor.BackColor = _Public.clrPaperFont
        lblWorkspaceFontColor.BackColor = _Public.clrWorkSpaceFont

        ' The gradients are redrawn last because they read the freshly reset `clrGadient1` and
        ' `clrGadient2`.
        Call SetLabel6Gradient()
        Call SetPanel1Gradient()
        Call SetPanel2Gradient()
    End Sub
    ''' <summary>
    ''' The population colour buttons change only their swatch label; `_Public` is left as it is
    ''' until Close saves and reloads.
    ''' </summary>
    Private Sub btnOne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOne.Click
        ColorDialog1.Color = lblOne.BackColor

        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            lblOne.BackColor = ColorDialog1.Color
        End If
    End Sub
    Private Sub btnTwo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTwo.Click
        ColorDialog1.Color = lblTwo.BackColor

        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            lblTwo.BackColor = ColorDialog1.Color
        End If
    End Sub
    Private Sub btnThree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThree.Click
        ColorDialog1.Color = lblThree.BackColor

        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            lblThree.BackColor = ColorDialog1.Color
        End If
    End Sub
    ''' <summary>
    ''' Unlike the population buttons, this writes the pick into `_Public` at once, because the
    ''' gradient painters read `_Public` rather than the swatch label.
    ''' </summary>
    Private Sub btnGadient1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGadient1.Click
        ColorDialog1.Color = lblGadient1.BackColor

        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            lblGadient1.BackColor = ColorDialog1.Color
            _Public.clrGadient1 = ColorDialog1.Color

            Call SetLabel6Gradient()
            Call SetPanel1Gradient()
            Call SetPanel2Gradient()
        End If
    End Sub
    Private Sub btnGadient2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGadient2.Click
        ColorDialog1.Color = lblGadient2.BackColor

        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            lblGadient2.BackColor = ColorDialog1.Color
            _Public.clrGadient2 = ColorDialog1.Color

            Call SetLabel6Gradient()
            Call SetPanel1Gradient()
            Call SetPanel2Gradient()
        End If
    End Sub
    ''' <summary>
    ''' Writes to `_Public.Papercolor` immediately; nothing on this form previews it beyond the
    ''' swatch.
    ''' </summary>
    Private Sub btnPapercolor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPapercolor.Click
        ColorDialog1.Color = lblPapercolor.BackColor

        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            lblPapercolor.BackColor = ColorDialog1.Color
            _Public.Papercolor = ColorDialog1.Color
        End If
    End Sub
    ''' <summary>
    ''' The spinners are recoloured here because they preview the workspace colour.
    ''' </summary>
    Private Sub btnWorkspaceColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWorkspaceColor.Click
        ColorDialog1.Color = lblWorkspaceColor.BackColor

        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            lblWorkspaceColor.BackColor = ColorDialog1.Color
            _Public.WorkspaceColor = ColorDialog1.Color
            Me.nudOne.BackColor = _Public.WorkspaceColor
            Me.nudTwo.BackColor = _Public.WorkspaceColor
            Me.nudThree.BackColor = _Public.WorkspaceColor
        End If
    End Sub
    ''' <summary>
    ''' `Controls` holds only direct children and is not searched recursively, so the form and each
    ''' panel are walked separately. On the form only labels are recoloured; in Panel2, labels,
    ''' checkboxes and buttons; in Panel1, only buttons.
    ''' </summary>
    Private Sub SetLabelColors()
        Dim ctrControl As Control
        Dim ctrButton As Button
        Dim ctrCheckbox As CheckBox
        Dim ctrLabel As Label

        For Each ctrControl In Me.Controls
            If TypeOf ctrControl Is Label Then
                ctrLabel = CType(ctrControl, Label)
                ctrLabel.ForeColor = _Public.clrLabelFont
            End If
        Next
        For Each ctrControl In Panel2.Controls
            If TypeOf ctrControl Is Label Then
                ctrLabel = CType(ctrControl, Label)
                ctrLabel.ForeColor = _Public.clrLabelFont
            End If
        Next
        For Each ctrControl In Panel2.Controls
            If TypeOf ctrControl Is CheckBox Then
                ctrCheckbox = CType(ctrControl, CheckBox)
                ctrCheckbox.ForeColor = _Public.clrLabelFont
            End If
        Next
        For Each ctrControl In Panel2.Controls
            If TypeOf ctrControl Is Button Then
                ctrButton = CType(ctrControl, Button)
                ctrButton.ForeColor = _Public.clrLabelFont
            End If
        Next
        For Each ctrControl In Panel1.Controls
            If TypeOf ctrControl Is Button Then
                ctrButton = CType(ctrControl, Button)
                ctrButton.ForeColor = _Public.clrLabelFont
            End If
        Next
    End Sub
    ''' <summary>
    ''' The pick goes into `_Public` first because `SetLabelColors` reads `_Public.clrLabelFont`.
    ''' </summary>
    Private Sub btnLabelFontcolor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLabelFontcolor.Click
        ColorDialog1.Color = lblLabelFontcolor.BackColor

        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            lblLabelFontcolor.BackColor = ColorDialog1.Color
            _Public.clrLabelFont = ColorDialog1.Color
            Call SetLabelColors()
        End If
    End Sub
    ''' <summary>
    ''' Only the shared value and the swatch change; no control on this form shows the paper font
    ''' colour.
    ''' </summary>
    Private Sub btnPaperFontcolor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaperFontcolor.Click
        ColorDialog1.Color = lblPaperFontcolor.BackColor

        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            lblPaperFontcolor.BackColor = ColorDialog1.Color
            _Public.clrPaperFont = ColorDialog1.Color
        End If
    End Sub
    ''' <summary>
    ''' The spinners' fore colour previews the workspace font, so it is updated together with the
    ''' shared value.
    ''' </summary>
    Private Sub btnWorkspaceFontColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWorkspaceFontColor.Click
        ColorDialog1.Color = lblWorkspaceFontColor.BackColor

        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            lblWorkspaceFontColor.BackColor = ColorDialog1.Color
            _Public.clrWorkSpaceFont = ColorDialog1.Color

            Me.nudOne.ForeColor = _Public.clrWorkSpaceFont
            Me.nudTwo.ForeColor = _Public.clrWorkSpaceFont
            Me.nudThree.ForeColor = _Public.clrWorkSpaceFont
        End If
    End Sub
    ''' <summary>
    ''' `GetProperties` runs first, so `SetScreen` redisplays whatever `_Public` holds after
    ''' reloading. Setting `DialogResult` then closes the form, which raises `Closing` as well.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        _Public.GetProperties()
        Call SetScreen()
        Me.DialogResult = DialogResult.Cancel
    End Sub
    ''' <summary>
    ''' Runs on every close, whether by OK, Cancel or the window's close box, so `GetProperties` is
    ''' called on each exit path.
    ''' </summary>
    Private Sub frmProperties_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        _Public.GetProperties()
    End Sub

End Class
