Partial Public Class frmBrowse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the category IDs that the query uses when more than one category is listed in
    ''' lbMemCat.
    ''' </summary>
    Dim CatList(2) As Integer

    Public Sub ShowForm(ByRef myImageList As ImageList)
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor 'Display hour glass cursor

        TreeView1.ImageList = myImageList
        Call FillTreeInfo(TreeView1)

        ReDim Me.CatList(1)
        NewCategory(0, "All")

        Call GetMemory(0)
        Call GetMemCat(0)
        Call GetMemoryByCat(0)
        System.Windows.Forms.Cursor.Current = Cursors.Default 'Display default cursor

        dgMemory.SetDataBinding(MemoryTable, "")
        ' ShowDialog raises Load, so styles are applied after the tree and data are filled. It
        ' blocks until DialogResult is set or the form is closed.
        Me.ShowDialog()

    End Sub

    Private Sub frmBrowse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim MemoryTableStyle As New DataGridTableStyle 'Define 'MemoryTableStyle' as a Data Grid Table Style object
        ' MappingName must equal the TableName of the bound table, or the grid ignores this style
        ' and shows its default columns.
        MemoryTableStyle.MappingName = "Memory" 'Use 'Memory' table as source for data grid
        Dim CalendarColumnStyle As New DataGridTextBoxColumn 'Define 'CalendarColumnStyle' as a Data Grid TextBox Column object
        Dim BoolColumnStyle As New DataGridBoolColumn 'Define 'BoolColumnStyle' as a Data Grid Bool Column object
        Dim SubjectColumnStyle As New DataGridTextBoxColumn 'Define "SubjectColumnStyle" as a Data Grid TextBox Column object

        CalendarColumnStyle.MappingName = "MemoryDate" 'Use 'MemoryDate' field from 'Memory' table as source
        CalendarColumnStyle.HeaderText = "Date" 'Column HeaderText
        CalendarColumnStyle.Format = "MM-dd-yyyy" 'Define date format
        CalendarColumnStyle.Width = 110 'Column Width
        CalendarColumnStyle.NullText = "" 'Define NullText
        CalendarColumnStyle.Alignment = HorizontalAlignment.Center 'Alignment

        MemoryTableStyle.GridColumnStyles.Add(CalendarColumnStyle) 'Add Column Style to TableStyle

        BoolColumnStyle.MappingName = "Review" 'Use 'Review' field from 'Memory' table as source
        BoolColumnStyle.HeaderText = "Draft" 'Column HeaderText
        BoolColumnStyle.Width = 50 'Column Width
        BoolColumnStyle.NullText = "" 'Define NullText
        BoolColumnStyle.Alignment = HorizontalAlignment.Center 'Alignment
        MyDataGrid.RowSelectGrid.NoRowEdited(BoolColumnStyle) ' so that row 0 shows its own flag under Mono

        MemoryTableStyle.GridColumnStyles.Add(BoolColumnStyle) 'Add Column Style to TableStyle

        SubjectColumnStyle.MappingName = "Subject" 'Use 'Subject' field from 'Memory' table
        SubjectColumnStyle.HeaderText = "Title" 'Column HeaderText
        SubjectColumnStyle.Width = 248 'Column Width
        SubjectColumnStyle.NullText = "" 'Define NullText
        SubjectColumnStyle.Alignment = HorizontalAlignment.Left 'Alignment

        MemoryTableStyle.GridColumnStyles.Add(SubjectColumnStyle) 'Add Column Style to TableStyle

        ' Clear first, because adding a second table style with the same MappingName throws.
        dgMemory.TableStyles.Clear() 'Clear data grid table style

        MemoryTableStyle.BackColor = Color.FromArgb(217, 233, 253) 'Unselected row back ground color
        MemoryTableStyle.AlternatingBackColor = Color.FromArgb(194, 217, 249) 'Alternating row back ground color
        MemoryTableStyle.HeaderBackColor = Color.FromArgb(194, 217, 249) 'Header row back color
        MemoryTableStyle.GridLineColor = Color.FromArgb(158, 190, 245)

        ' These theme colours override the three fixed colours just set. GridLineColor is not
        ' themed and keeps its fixed value.
        MemoryTableStyle.BackColor = clrGadient1 'Unselected row back ground color
        MemoryTableStyle.AlternatingBackColor = clrGadient2 'Alternating row back ground color
        MemoryTableStyle.HeaderBackColor = clrGadient2 'Header row back color

        dgMemory.TableStyles.Add(MemoryTableStyle) 'Add TableStyle to data grid

        dgMemory.BackColor = Color.FromArgb(217, 233, 253) 'Unselected row back ground color
        dgMemory.AlternatingBackColor = Color.FromArgb(194, 217, 249) 'Alternating row back ground color
        dgMemory.HeaderBackColor = Color.FromArgb(194, 217, 249) 'Header row back color
        dgMemory.GridLineColor = Color.FromArgb(158, 190, 245)

        dgMemory.BackColor = clrGadient1 'Unselected row back ground color
        dgMemory.AlternatingBackColor = clrGadient2 'Alternating row back ground color
        dgMemory.HeaderBackColor = clrGadient2 'Header row back color
        dgMemory.CaptionVisible = False
        Call SetLabelColors()
        Me.BackColor = Color.FromArgb(217, 233, 253)
        Splitter1.BackColor = Color.FromArgb(158, 190, 245)
        Splitter2.BackColor = Color.FromArgb(158, 190, 245)
        TreeView1.BackColor = WorkspaceColor
        TreeView1.ForeColor = clrWorkSpaceFont
        lbMemCat.BackColor = WorkspaceColor
        lbMemCat.ForeColor = clrWorkSpaceFont

        SetPanel2Gradient()
        SetLabel3Gradient()
        SetLabel6Gradient()
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor 'Display hour glass cursor

        Dim FullPath As String = SelectFullPath(CInt(TreeView1.SelectedNode.Tag))
        ' Equality means only Shift on its own counts. Shift and Ctrl together match neither test
        ' and start a new list.
        Dim ShiftDown As Boolean = (Control.ModifierKeys = Keys.Shift) 'If Shift key is pressed then don't reset listbox, Add to it
        Dim CtrlDown As Boolean = (Control.ModifierKeys = Keys.Control) 'If Control key is pressed then don't reset listbox, Add to it
        ' This reads the button that is still held. It only works because MouseDown selects the
        ' node under a right click, which raises AfterSelect.
        Dim RightClick As Boolean = (Control.MouseButtons = Windows.Forms.MouseButtons.Right) 'If it was a right click then add to listbox
        If ShiftDown = True Or CtrlDown = True Or RightClick = True Then
            ' Paths of four characters or fewer are shown whole, even with a modifier, and always
            ' replace the list.
            If FullPath.Length > 4 Then
                AddCategory(CInt(TreeView1.SelectedNode.Tag), FullPath.Substring(4))
            Else
                NewCategory(CInt(TreeView1.SelectedNode.Tag), FullPath)
            End If

        Else
            If FullPath.Length > 4 Then
                NewCategory(CInt(TreeView1.SelectedNode.Tag), FullPath.Substring(4))
            Else
                NewCategory(CInt(TreeView1.SelectedNode.Tag), FullPath)
            End If

        End If

        ' With one entry, the query uses the selected node's tag rather than CatList.
        If lbMemCat.Items.Count > 1 Then
            Call GetMemoryByManyCats(CatList)
        Else
            Call GetMemoryByCat(CInt(TreeView1.SelectedNode.Tag))
        End If
        dgMemory.SetDataBinding(MemoryTable, "")
        System.Windows.Forms.Cursor.Current = Cursors.Default 'Display default cursor
    End Sub

    Private Sub TreeView1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView1.MouseDown
        ' A plain right click would not change the selection. Selecting here lets AfterSelect run
        ' for right clicks too.
        TreeView1.SelectedNode = TreeView1.GetNodeAt(e.X, e.Y)
    End Sub

    Private Sub lbMemCat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbMemCat.Click
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor 'Display hour glass cursor
        ' This shows only the clicked category. The list and CatList stay as they are.
        GetMemoryByCat(SelectCategory_ID(CStr(lbMemCat.SelectedItem)))
        dgMemory.SetDataBinding(MemoryTable, "")
        System.Windows.Forms.Cursor.Current = Cursors.Default 'Display default cursor
    End Sub

    ''' <summary>
    ''' Replaces the whole selection with one category. CatList is cut back to that single ID.
    ''' </summary>
    Private Sub NewCategory(ByVal Tag As Integer, ByVal Category As String)
        lbMemCat.BeginUpdate()
        lbMemCat.Items.Clear()
        ReDim Me.CatList(0)
        lbMemCat.Items.Add(Category)
        CatList(0) = Tag
        lbMemCat.EndUpdate()
    End Sub

    Private Sub AddCategory(ByVal Tag As Integer, ByVal Category As String)
        lbMemCat.BeginUpdate()

        ' The "All" placeholder is dropped when the first extra category is added.
        If lbMemCat.Items.Count = 1 Then
            If lbMemCat.Items(0) = "All" Then
                lbMemCat.Items.Clear()
                ReDim Me.CatList(-1)
            End If
        End If

        ' An ID already in CatList is skipped, so no category is listed twice.
        If Array.IndexOf(CatList, Tag) = -1 Then
            ' ReDim Preserve grows the array by one and keeps the existing IDs.
            ReDim Preserve Me.CatList(CatList.GetUpperBound(0) + 1)
            CatList(CatList.GetUpperBound(0)) = Tag
            lbMemCat.Items.Add(Category)
        End If
        lbMemCat.EndUpdate()
    End Sub

    Private Sub dgMemory_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgMemory.DoubleClick
        ' CurrentRowIndex is -1 when the grid is empty, and then nothing happens.
        If dgMemory.CurrentRowIndex > -1 Then
            MemoryRow = CType(dgMemory.BindingContext(dgMemory.DataSource, dgMemory.DataMember).Current, DataRowView).Row
            ' The ID is read from the grid row before GetMemory runs. MemoryRow is then taken from
            ' row 0 of MemoryTable, which throws if that table is empty.
            Call GetMemory(CInt(MemoryRow("Memory_ID")))
            MemoryRow = MemoryTable.Rows(0)
            ' Setting DialogResult closes the modal dialog and returns control to ShowForm.
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Process.Start("xdg-open", System.Windows.Forms.Application.StartupPath & "/Browse.html") 'Open the html file in the desktop's browser (as frmMain's links)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Same steps as a double click, so OK and a double click give the same result.
        If dgMemory.CurrentRowIndex > -1 Then
            MemoryRow = CType(dgMemory.BindingContext(dgMemory.DataSource, dgMemory.DataMember).Current, DataRowView).Row
            Call GetMemory(CInt(MemoryRow("Memory_ID")))
            MemoryRow = MemoryTable.Rows(0)
            Me.DialogResult = DialogResult.OK
        End If

    End Sub

    Private Sub SetPanel2Gradient()
        ' A Bitmap cannot have zero width or height, for example when the window is minimized.
        If Panel2.Width > 0 And Panel2.Height > 0 Then
            Dim bmp As New Bitmap(Panel2.Width, Panel2.Height)

            Dim grRect As New Rectangle(0, 0, Me.Panel2.Width, Me.Panel2.Height)
            Dim newGraphics As Graphics = Graphics.FromImage(bmp)

            ' Vertical mode puts clrGadient2 at the top and fades to clrGadient1 at the bottom.
            Dim MyLinearGradientBrush As New _
                        System.Drawing.Drawing2D.LinearGradientBrush(grRect, clrGadient2, clrGadient1, System.Drawing.Drawing2D.LinearGradientMode.Vertical)
            newGraphics.FillRectangle(MyLinearGradientBrush, grRect)
            MyLinearGradientBrush.Dispose()
            newGraphics.Dispose()

            Dim oldImage As Image = Me.Panel2.BackgroundImage
            Me.Panel2.BackgroundImage = bmp
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' The bitmap is sized to the panel, so it is redrawn on every resize to keep filling it.
    ''' </summary>
    Private Sub Panel2_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel2.Resize
        SetPanel2Gradient()
    End Sub

    Private Sub SetLabel6Gradient()
        If Label6.Width > 0 And Label6.Height > 0 Then
            Dim bmp As New Bitmap(Label6.Width, Label6.Height)

            Dim grRect As New Rectangle(0, 0, Me.Label6.Width, Me.Label6.Height)
            Dim newGraphics As Graphics = Graphics.FromImage(bmp)

            ' Horizontal mode goes from clrGadient1 on the left to clrGadient2 on the right.
            Dim MyLinearGradientBrush As New _
                        System.Drawing.Drawing2D.LinearGradientBrush(grRect, clrGadient1, clrGadient2, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
            newGraphics.FillRectangle(MyLinearGradientBrush, grRect)
            MyLinearGradientBrush.Dispose()
            newGraphics.Dispose()

            Dim oldImage As Image = Me.Label6.BackgroundImage
            Me.Label6.BackgroundImage = bmp
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
    End Sub

    Private Sub SetLabel3Gradient()
        If Label3.Width > 0 And Label3.Height > 0 Then
            Dim bmp As New Bitmap(Label3.Width, Label3.Height)

            Dim grRect As New Rectangle(0, 0, Me.Label3.Width, Me.Label3.Height)
            Dim newGraphics As Graphics = Graphics.FromImage(bmp)

            Dim MyLinearGradientBrush As New _
                        System.Drawing.Drawing2D.LinearGradientBrush(grRect, clrGadient1, clrGadient2, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
            newGraphics.FillRectangle(MyLinearGradientBrush, grRect)
            MyLinearGradientBrush.Dispose()
            newGraphics.Dispose()

            Dim oldImage As Image = Me.Label3.BackgroundImage
            Me.Label3.BackgroundImage = bmp
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
    End Sub

    Private Sub Label6_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.Resize
        SetLabel6Gradient()
    End Sub

    Private Sub Label3_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Resize
        SetLabel3Gradient()
    End Sub

    ''' <summary>
    ''' Controls lists only direct children. Panel3 sits inside Panel1, so it needs its own loop.
    ''' </summary>
    Private Sub SetLabelColors()
        Dim ctrl As Windows.Forms.Control
        For Each ctrl In Me.Panel3.Controls
            If TypeOf ctrl Is Label Then
                Dim text As Windows.Forms.Label
                text = CType(ctrl, Windows.Forms.Label)
                text.ForeColor = clrLabelFont
            End If
        Next

        For Each ctrl In Me.Panel1.Controls
            If TypeOf ctrl Is Label Then
                Dim text As Windows.Forms.Label
                text = CType(ctrl, Windows.Forms.Label)
                text.ForeColor = clrLabelFont
            End If
        Next

        For Each ctrl In Me.Panel2.Controls
            If TypeOf ctrl Is Button Then
                Dim text As Windows.Forms.Button
                text = CType(ctrl, Windows.Forms.Button)
                text.ForeColor = clrLabelFont
            End If
        Next
    End Sub

End Class
