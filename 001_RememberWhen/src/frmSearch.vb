' Runs the memory search dialog: it shows rows of MemoryTable in dgMemory, builds a filter from
' the draft, date and word controls, and hands the chosen row back to the caller. The caller uses
' ShowForm, which resets the filters, binds the grid and blocks in ShowDialog. btnFind_Click
' builds the filter through AddToWhere and passes it to FindMemories, then rebinds the grid. A
' double-click or OK reloads the selected memory by its Memory_ID, sets MemoryRow and closes the
' dialog with OK. Paint and Resize redraw the gradient panels, and both date buttons share one
' date-picker form.
Option Explicit On
Option Strict On

Public Class frmSearch

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' A single date dialog serves both the start and end buttons, so each button sets lblTitle and
    ''' the calendar date again before every use.
    ''' </summary>
    Dim formEditDate As New frmEditDate

    Public Sub ShowForm(ByVal HasTable As Boolean)

        Cursor.Current = Cursors.WaitCursor
        ' Without a table from the caller, GetMemory(0) runs first so MemoryTable has something to
        ' bind.
        If HasTable = False Then
            GetMemory(0)
        End If

        rbAll.Checked = True
        cbDataSearch.Checked = False

        txtSubject.Clear()
        txtInfo.Clear()

        ' Rebinding here shows the current contents of MemoryTable whenever the dialog opens, even
        ' after an earlier search filtered it.
        dgMemory.SetDataBinding(MemoryTable, "")

        Cursor.Current = Cursors.Default

        ' Modal: control comes back to the caller only after DialogResult is set or the form is
        ' closed.
        ShowDialog()

    End Sub

    Private Sub SetPanel1Gradient()
        'Set the Panel1 gradient

        If Panel1.Width > 0 And Panel1.Height > 0 Then
            Dim b As New Bitmap(Panel1.Width, Panel1.Height)
            Dim r As New Rectangle(0, 0, Panel1.Width, Panel1.Height)
            Dim g As Graphics = Graphics.FromImage(b)
            Dim lgbrush As New Drawing2D.LinearGradientBrush(r, clrGadient2, clrGadient1, Drawing2D.LinearGradientMode.Vertical)
            g.FillRectangle(lgbrush, r)
            lgbrush.Dispose()
            g.Dispose()

            ' The new bitmap is assigned before the old one is disposed, so the panel never holds
            ' a disposed image.
            Dim oldImage As Image = Panel1.BackgroundImage
            Panel1.BackgroundImage = b
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
    End Sub

    Private Sub SetPanel2Gradient()
        'Set the Panel2 gradient

        If Panel2.Width > 0 And Panel2.Height > 0 Then
            Dim b As New Bitmap(Panel2.Width, Panel2.Height)
            Dim r As New Rectangle(0, 0, Panel2.Width, Panel2.Height)
            Dim g As Graphics = Graphics.FromImage(b)
            Dim lgbrush As New Drawing2D.LinearGradientBrush(r, clrGadient2, clrGadient1, Drawing2D.LinearGradientMode.Vertical)
            g.FillRectangle(lgbrush, r)
            lgbrush.Dispose()
            g.Dispose()

            Dim oldImage As Image = Panel2.BackgroundImage
            Panel2.BackgroundImage = b
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
    End Sub

    Private Sub frmSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim tsMemory As New DataGridTableStyle()
        ' The DataGrid applies this style only to a table whose name matches "Memory", so the
        ' columns below depend on MemoryTable having that name.
        tsMemory.MappingName = "Memory"

        Dim tcDate As New DataGridTextBoxColumn()
        tcDate.MappingName = "MemoryDate"
        tcDate.HeaderText = "Date"
        ' Dates display month-first with dashes, unlike the culture-based short dates in the date
        ' text boxes.
        tcDate.Format = "MM-dd-yyyy"
        tcDate.Width = 110
        tcDate.NullText = ""
        tcDate.Alignment = HorizontalAlignment.Center
        tsMemory.GridColumnStyles.Add(tcDate)

        Dim tcDraft As New DataGridBoolColumn
        tcDraft.MappingName = "Review"
        tcDraft.HeaderText = "Draft"
        tcDraft.Width = 50
        tcDraft.NullText = ""
        tcDraft.Alignment = HorizontalAlignment.Center
        MyDataGrid.RowSelectGrid.NoRowEdited(tcDraft) ' so that row 0 shows its own flag under Mono
        tsMemory.GridColumnStyles.Add(tcDraft)

        Dim tcSubject As New DataGridTextBoxColumn()
        tcSubject.MappingName = "Subject"
        tcSubject.HeaderText = "Title"
        ' Together with the 110 and 50 widths, the three columns take 636 pixels.
        tcSubject.Width = 476
        tcSubject.NullText = ""
        tcSubject.Alignment = HorizontalAlignment.Left
        tsMemory.GridColumnStyles.Add(tcSubject)

        dgMemory.TableStyles.Clear()

        tsMemory.BackColor = clrGadient1
        tsMemory.AlternatingBackColor = clrGadient2
        tsMemory.HeaderBackColor = clrGadient2
        tsMemory.GridLineColor = Color.FromArgb(158, 190, 245)

        dgMemory.TableStyles.Add(tsMemory)
        dgMemory.BackColor = clrGadient1
        dgMemory.AlternatingBackColor = clrGadient2
        dgMemory.HeaderBackColor = clrGadient2
        dgMemory.GridLineColor = Color.FromArgb(158, 190, 245)
        dgMemory.CaptionVisible = False

        SetLabelColors()

        Me.BackColor = Color.FromArgb(217, 233, 253)     'Papercolor
        txtStartDate.BackColor = WorkspaceColor
        txtStartDate.ForeColor = clrWorkSpaceFont
        txtEndDate.BackColor = WorkspaceColor
        txtEndDate.ForeColor = clrWorkSpaceFont
        txtInfo.BackColor = Papercolor
        txtInfo.ForeColor = clrPaperFont
        txtSubject.BackColor = Papercolor
        txtSubject.ForeColor = clrPaperFont

        SetupHintBoxes()

        dgMemory.SetBarColors()
        dgMemory.BackColorMask.BackColor = Color.Green
        dgMemory.BackColorMask.ForeColor = Color.Red
        dgMemory.BackColorMask2.BackColor = Color.Green
        dgMemory.BackColorMask2.ForeColor = Color.Red

    End Sub

    Private Sub dgMemory_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgMemory.DoubleClick
        If dgMemory.CurrentRowIndex > -1 Then
            ' The grid row is read through the BindingContext so the row under the cursor is found
            ' even if the grid view is sorted.
            MemoryRow = CType(dgMemory.BindingContext(dgMemory.DataSource, _
                dgMemory.DataMember).Current, DataRowView).Row

            GetMemory(CInt(MemoryRow("Memory_ID")))

            ' Row 0 of MemoryTable becomes the result, so this relies on GetMemory leaving the
            ' requested memory in the first row.
            MemoryRow = MemoryTable.Rows(0)

            ' Setting DialogResult closes the modal dialog and returns OK to ShowForm's caller.
            DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub frmSearch_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' The bar and mask colours are set again on each paint, repeating what Load set.
        dgMemory.SetBarColors()
        dgMemory.BackColorMask.BackColor = Color.Green
        dgMemory.BackColorMask.ForeColor = Color.Red
        dgMemory.BackColorMask2.BackColor = Color.Green
        dgMemory.BackColorMask2.ForeColor = Color.Red
        SetPanel1Gradient()
        SetPanel2Gradient()
    End Sub

    Private Sub frmSearch_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        SetPanel1Gradient()
        SetPanel2Gradient()

    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click

        Dim strText As String
        Dim sWhere As String
        Dim n As Integer

        Cursor.Current = Cursors.WaitCursor

        ' rbDraft and rbNoDraft add Review filters; rbAll adds none, so drafts and finished
        ' memories both match.
        If rbDraft.Checked Then
            sWhere = AddToWhere(sWhere, "Review=True")
        End If

        If rbNoDraft.Checked Then
            sWhere = AddToWhere(sWhere, "Review=False")
        End If

        If cbDataSearch.Checked Then
            ' Each clause is wrapped in # delimiters as a month-first date literal, so both labels must
            ' hold a parseable date when cbDataSearch is checked. Both ends are inclusive.
            sWhere = AddToWhere(sWhere, "MemoryDate >= #" + CDate(txtStartDate.Text).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) + "# And MemoryDate <= #" + CDate(txtEndDate.Text).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) + "#")
        End If

        If txtSubject.Text <> "" Then

            n = 0
            ' Each field after splitting on spaces becomes its own Like clause, and the loop stops
            ' at the first empty field. For example, "blue car" gives Subject Like '%blue%' and
            ' Subject Like '%car%'.
            strText = ParseField(txtSubject.Text, n, " "c)

            While strText <> ""
                ' Single quotes are doubled so the filter string stays valid, turning O'Brien into
                ' '%O''Brien%'.
                sWhere = AddToWhere(sWhere, "Subject Like '%" + strText.Replace("'", "''") + "%'")
                n += 1
                strText = ParseField(txtSubject.Text, n, " "c)
            End While
        End If

        If txtInfo.Text <> "" Then

            n = 0
            strText = ParseField(txtInfo.Text, n, " "c)

            While strText <> ""
                sWhere = AddToWhere(sWhere, "InfoText Like '%" + strText.Replace("'", "''") + "%'")
                n += 1
                strText = ParseField(txtInfo.Text, n, " "c)
            End While
        End If

        ' sWhere stays unassigned when no filter control is set.
        FindMemories(sWhere)

        ' The grid is rebound after the search so it shows the table that FindMemories left in
        ' MemoryTable.
        dgMemory.SetDataBinding(MemoryTable, "")

        Cursor.Current = Cursors.Default

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
            ' The same steps as a double-click, so OK and a double-click return the same result.
            If dgMemory.CurrentRowIndex > -1 Then
                MemoryRow = CType(dgMemory.BindingContext(dgMemory.DataSource, _
                    dgMemory.DataMember).Current, DataRowView).Row
                GetMemory(CInt(MemoryRow("Memory_ID")))
                MemoryRow = MemoryTable.Rows(0)
                DialogResult = DialogResult.OK
            End If
    End Sub

    Private Sub SetupHintBoxes()

        Dim toolTip1 As New ToolTip()

        'Set up the delays for the ToolTip.
        toolTip1.AutoPopDelay = 5000
        ' Delays are in milliseconds: one second before the tip shows, five seconds on screen, and
        ' half a second between tips.
        toolTip1.InitialDelay = 1000
        toolTip1.ReshowDelay = 500

        'Force the ToolTip text to be displayed whether or not the form is active.
        toolTip1.ShowAlways = True

        'Set up the ToolTip text for the Object.
        toolTip1.SetToolTip(btnStartDate, "Start Date")
        toolTip1.SetToolTip(btnEndDate, "End Date")

    End Sub

    Private Sub btnStartDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartDate.Click

        formEditDate.lblTitle.Text = "Start Date"
        If IsDate(txtStartDate.Text) Then
            ' The text box is parsed with the current culture, the same culture ToShortDateString
            ' writes, so a chosen date reads back correctly. btnFind_Click later rewrites it in
            ' invariant month-first form.
            formEditDate.calEditDate.SetDate(CDate(txtStartDate.Text))     'Set up the calendar
        End If

        If formEditDate.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtStartDate.Text = formEditDate.calEditDate.SelectionStart.ToShortDateString
            ' Picking a date turns date filtering on, so the next Find uses both text boxes.
            cbDataSearch.Checked = True
        End If
    End Sub

    Private Sub btnEndDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEndDate.Click

        formEditDate.lblTitle.Text = "End Date"
        If IsDate(txtEndDate.Text) Then
            formEditDate.calEditDate.SetDate(CDate(txtEndDate.Text))     'Set up the calendar
        End If

        If formEditDate.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtEndDate.Text = formEditDate.calEditDate.SelectionStart.ToShortDateString
            cbDataSearch.Checked = True
        End If
    End Sub

   Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
      ' The path is wrapped in quotes so a StartupPath containing spaces reaches xdg-open as one
      ' argument.
      Process.Start("xdg-open", """" & _
           Application.StartupPath & "/" & "Search.html""") ' the desktop's browser, as frmMain's links
   End Sub

    Private Sub SetLabelColors()
        Dim ctl As Control
        Dim lb As Label
        Dim btn As Button
        Dim chk As CheckBox
        Dim rb As RadioButton

        ' Only direct children of each container are recoloured. Controls nested inside another
        ' container on these panels keep their colour.
        For Each ctl In Panel1.Controls
            If TypeOf ctl Is Label Then
                lb = CType(ctl, Label)
                lb.ForeColor = clrLabelFont
            End If
        Next

        For Each ctl In GroupBox2.Controls
            If TypeOf ctl Is Label Then
                lb = CType(ctl, Label)
                lb.ForeColor = clrLabelFont
            End If
        Next

        For Each ctl In GroupBox1.Controls
            If TypeOf ctl Is RadioButton Then
                rb = CType(ctl, RadioButton)
                rb.ForeColor = clrLabelFont
            End If
        Next

        ' GroupBox2 is scanned twice, once for labels above and once here for check boxes.
        For Each ctl In GroupBox2.Controls
            If TypeOf ctl Is CheckBox Then
                chk = CType(ctl, CheckBox)
                chk.ForeColor = clrLabelFont
            End If
        Next

        For Each ctl In Panel2.Controls
            If TypeOf ctl Is Button Then
                btn = CType(ctl, Button)
                btn.ForeColor = clrLabelFont
            End If
        Next

    End Sub

End Class
