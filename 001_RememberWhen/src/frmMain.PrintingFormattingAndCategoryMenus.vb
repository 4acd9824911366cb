' Prints the open memory as rich text over as many pages as it needs, applies formatting to the
' txtInfo selection, and opens memories from a calendar. It also inserts images and hyperlinks,
' handles the category tree's context menu, and sets up colours and the startup memory on load.
' The handlers share form state: txtInfo, MemoryTable with MemoryRow, MemCatTable,
' CurrentMemory_ID, and the print counters FirstCharOnPage and PageNo. Editing actions call
' AddUndoInfo before changing the text, so undo restores the prior state, and then call
' SetSaveButtons(True) to mark the memory as changed. Loading a memory ends with
' SetSaveButtons(False). Printing runs through the bitmap wrapper into the page routine, and
' EndPrint releases the rich text formatting state.
Option Explicit On 

Imports RichTextBoxEx
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Drawing.Drawing2D

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " Fields "

#End Region

#Region "Printing"

    ''' <summary>
    ''' Mono's print surface (libgdiplus) draws text 100/72 times too large against the frames and
    ''' the band, so each page, the preview's too, is drawn on a bitmap the size of the page, three
    ''' times finer, and that bitmap is put on the page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPageOnBitmap(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The bitmap is three times the page in each dimension; a page bounds of 850 by 1100 gives
        ' a 2550 by 3300 bitmap. ScaleTransform(3, 3) lets the page routine keep drawing in
        ' ordinary page coordinates.
        Using PageImage As New Bitmap(e.PageBounds.Width * 3, e.PageBounds.Height * 3), PageG As Graphics = Graphics.FromImage(PageImage)
            PageG.ScaleTransform(3, 3)
            ' The new arguments carry the real margin and page bounds, so layout is the same as on
            ' the real page. Only the Graphics differs.
            Dim PageArgs As New PrintPageEventArgs(PageG, e.MarginBounds, e.PageBounds, e.PageSettings)
            PrintDocument1_PrintPage(sender, PageArgs)
            ' Drawing into the PageBounds rectangle shrinks the bitmap back to page size.
            e.Graphics.DrawImage(PageImage, e.PageBounds)
            ' The inner routine sets HasMorePages on its own arguments, so it must be copied back
            ' here; otherwise printing stops after the first page.
            e.HasMorePages = PageArgs.HasMorePages
        End Using
    End Sub

    ''' <summary>
    ''' FirstCharOnPage and PageNo keep their values between calls, so each page resumes where the
    ''' last one stopped. The routine draws a double frame, a gradient banner with the title, and
    ''' the subject and date line, then as much body text as fits.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim Header As String
        ' The banner is drawn off-screen first: a 650 by 45 bitmap filled with a horizontal
        ' gradient from clrGadient2 to clrGadient1.
        Dim TmpImage As New Bitmap(650, 45)
        Dim TmpG As Graphics
        Dim TmpRect As Rectangle

        ' Create a destination Bitmap and Graphics object
        Dim TmpBrush As Brush
        TmpRect = New Rectangle(0, 0, 650, 45)
        TmpG = Graphics.FromImage(TmpImage)
        Dim TmpLg As New LinearGradientBrush(TmpRect, clrGadient2, clrGadient1, LinearGradientMode.Horizontal)
        TmpG.FillRectangle(TmpLg, TmpRect)

        ' The inner frame sits 10 units outside the margins at the sides and bottom and 80 above,
        ' which leaves room for the banner. The outer frame sits 15 outside at the sides and
        ' bottom and 85 above. Both bottoms follow from top plus height: Top-80 plus Height+90
        ' ends at Bottom+10.
        Dim rect As New Rectangle(e.MarginBounds.Left - 10, e.MarginBounds.Top - 80, e.MarginBounds.Width + 20, e.MarginBounds.Height + 90)
        Dim rect2 As New Rectangle(e.MarginBounds.Left - 15, e.MarginBounds.Top - 85, e.MarginBounds.Width + 30, e.MarginBounds.Height + 100)
        TmpBrush = Brushes.Blue
        e.Graphics.DrawRectangle(Pens.Blue, rect)
        e.Graphics.DrawRectangle(Pens.Blue, rect2)

        ' The banner spans from 65 to 20 units above the top margin, ending where the subject and
        ' date line is drawn.
        e.Graphics.DrawImage(TmpImage, e.MarginBounds.Left, e.MarginBounds.Top - 65, 650, 45)
        TmpLg.Dispose()
        TmpG.Dispose()
        TmpImage.Dispose()
        ' The title is placed 140 units in from the banner's left edge, over the gradient.
        e.Graphics.DrawString("Remember When... ", formAbout.Label6.Font, TmpBrush, e.MarginBounds.Left + 140, e.MarginBounds.Top - 65)
        e.Graphics.DrawString(txtSubject.Text, txtSubject.Font, TmpBrush, e.MarginBounds.Left, e.MarginBounds.Top - 20)
        e.Graphics.DrawString(txtEnterDate.Text, txtSubject.Font, TmpBrush, e.MarginBounds.Width, e.MarginBounds.Top - 20)

        'prints it as rich text
        FirstCharOnPage = txtInfo.FormatRange(False, e, FirstCharOnPage, txtInfo.TextLength)
        ' FormatRange returns the index of the first character that did not fit. Example: with
        ' 5000 characters, if a page ends after 2200 the result is 2200, which is less than 5000,
        ' so another page follows, PageNo becomes 1 and the footer reads "subject continues...".
        If FirstCharOnPage < txtInfo.TextLength Then
            PageNo = PageNo + 1
            Header = txtSubject.Text & " continues..."

            'If more text for this Write, print another page
            e.HasMorePages = True
        Else
            ' On the last page, PageNo is above zero only if earlier pages were printed, so only a
            ' multi-page printout gets a plain subject footer here. A one-page printout that
            ' started at PageNo 0 gets no footer.
            If PageNo > 0 Then
                PageNo = PageNo + 1
                Header = txtSubject.Text
            End If
            e.HasMorePages = False
        End If

        ' Header is assigned only on the paths that also raise PageNo, so this guard keeps an
        ' unassigned Header from being drawn.
        If PageNo > 0 Then
            e.Graphics.DrawString(Header, txtSubject.Font, TmpBrush, _
            e.MarginBounds.Left, e.MarginBounds.Bottom + 20)
        End If
    End Sub

    ''' <summary>
    ''' Runs once after the last page, whether the job went to the printer or to the preview.
    ''' </summary>
    Private Sub PrintDocument1_EndPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        'Release the Global RTB object
        txtInfo.FormatRangeDone()
    End Sub

#End Region

#Region " Font Code "

    ''' <summary>
    ''' A selection that spans several fonts has no SelectionFont, so the dialog starts from the
    ''' control's base font instead.
    ''' </summary>
    Private Sub Font_Click()
        'Change the default font to a true type
        Try
            If txtInfo.SelectionFont Is Nothing Then
                FontDialog1.Font = txtInfo.Font
            Else
                FontDialog1.Font = txtInfo.SelectionFont
            End If
            FontDialog1.Color = txtInfo.SelectionColor
            FontDialog1.ShowColor = True

            ' The undo snapshot is taken only when the user confirms, so a cancelled dialog leaves
            ' no undo step.
            If FontDialog1.ShowDialog() = DialogResult.OK Then
                Me.AddUndoInfo()
                txtInfo.SelectionFont = FontDialog1.Font
                txtInfo.SelectionColor = FontDialog1.Color
            End If
        Catch ex As Exception
            ' Any exception raised while showing the dialog or applying the font lands here with
            ' the same message.
            MessageBox.Show("Only True Type Fonts are permitted", "Font Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
        ' This runs after a cancel or an error as well, so the memory is marked changed in every
        ' case.
        Me.SetSaveButtons(True)
        ControlSetFocus(txtInfo)
    End Sub

    ''' <summary>
    ''' Toggles bold and keeps the other styles. Example: a bold italic selection becomes Regular Or
    ''' Italic, which is plain italic. A selection of mixed fonts gets the control's base font made
    ''' bold, so its other differences are lost.
    ''' </summary>
    Private Sub FontBold_Click()
        'Bold highlighted text
        Dim TmpFont As Font
        Dim TmpStyle As FontStyle
        If txtInfo.SelectionFont Is Nothing Then
            TmpStyle = FontStyle.Bold
            TmpFont = New Font(txtInfo.Font, TmpStyle)
        Else
            If txtInfo.SelectionFont.Bold Then
                TmpStyle = FontStyle.Regular
            Else
                TmpStyle = FontStyle.Bold
            End If
            ' Only the other three style flags are carried over; the bold flag was decided above.
            If txtInfo.SelectionFont.Underline Then TmpStyle = TmpStyle Or FontStyle.Underline
            If txtInfo.SelectionFont.Italic Then TmpStyle = TmpStyle Or FontStyle.Italic
            If txtInfo.SelectionFont.Strikeout Then TmpStyle = TmpStyle Or FontStyle.Strikeout
            TmpFont = New Font(txtInfo.SelectionFont, TmpStyle)
        End If
        Me.AddUndoInfo()
        txtInfo.SelectionFont = TmpFont
        SetFontButtons()
        Me.SetSaveButtons(True)
        ControlSetFocus(txtInfo)
    End Sub

    ''' <summary>
    ''' Same toggle as FontBold_Click, with italic as the flipped flag and underline, bold and
    ''' strikeout carried over.
    ''' </summary>
    Private Sub FontItalic_Click()
        'Italic text
        Dim TmpFont As Font
        Dim TmpStyle As FontStyle
        If txtInfo.SelectionFont Is Nothing Then
            TmpStyle = FontStyle.Italic
            TmpFont = New Font(txtInfo.Font, TmpStyle)
        Else
            If txtInfo.SelectionFont.Italic Then
                TmpStyle = FontStyle.Regular
            Else
                TmpStyle = FontStyle.Italic
            End If
            If txtInfo.SelectionFont.Underline Then TmpStyle = TmpStyle Or FontStyle.Underline
            If txtInfo.SelectionFont.Bold Then TmpStyle = TmpStyle Or FontStyle.Bold
            If txtInfo.SelectionFont.Strikeout Then TmpStyle = TmpStyle Or FontStyle.Strikeout
            TmpFont = New Font(txtInfo.SelectionFont, TmpStyle)
        End If
        Me.AddUndoInfo()
        txtInfo.SelectionFont = TmpFont
        SetFontButtons()
        Me.SetSaveButtons(True)
        ControlSetFocus(txtInfo)
    End Sub

    ''' <summary>
    ''' Same toggle again with underline flipped. When the selection has mixed fonts, only the base
    ''' font plus underline is applied.
    ''' </summary>
    Private Sub FontUnderline_Click()
        'Underline text
        Dim TmpFont As Font
        Dim TmpStyle As FontStyle
        If txtInfo.SelectionFont Is Nothing Then
            TmpStyle = FontStyle.Underline
            TmpFont = New Font(txtInfo.Font, TmpStyle)
        Else
            If txtInfo.SelectionFont.Underline Then
                TmpStyle = FontStyle.Regular
            Else
                TmpStyle = FontStyle.Underline
            End If
            If txtInfo.SelectionFont.Bold Then TmpStyle = TmpStyle Or FontStyle.Bold
            If txtInfo.SelectionFont.Italic Then TmpStyle = TmpStyle Or FontStyle.Italic
            If txtInfo.SelectionFont.Strikeout Then TmpStyle = TmpStyle Or FontStyle.Strikeout
            TmpFont = New Font(txtInfo.SelectionFont, TmpStyle)
        End If
        Me.AddUndoInfo()
        txtInfo.SelectionFont = TmpFont
        SetFontButtons()
        Me.SetSaveButtons(True)
        ControlSetFocus(txtInfo)
    End Sub

    ''' <summary>
    ''' SelectionBullet toggles for the whole selection. SetFontButtons then brings the toolbar in
    ''' line with the new state.
    ''' </summary>
    Private Sub Bullet_Click()
        Me.AddUndoInfo()
        txtInfo.SelectionBullet = Not (txtInfo.SelectionBullet)
        SetFontButtons()
        Me.SetSaveButtons(True)
        ControlSetFocus(txtInfo)
    End Sub

    Private Sub MoveLeft_Click()
        Me.AddUndoInfo()
        ' Steps the indent back by 30 and stops at zero. An indent of 75 becomes 45, and an indent
        ' of 20 becomes 0.
        If txtInfo.SelectionIndent <= 30 Then
            txtInfo.SelectionIndent = 0
        Else
            txtInfo.SelectionIndent = txtInfo.SelectionIndent - 30
        End If
        Me.SetSaveButtons(True)
        ControlSetFocus(txtInfo)
    End Sub

    Private Sub MoveRight_Click()
        Me.AddUndoInfo()
        ' There is no upper limit here, so each click adds another 30.
        txtInfo.SelectionIndent = txtInfo.SelectionIndent + 30
        Me.SetSaveButtons(True)
        ControlSetFocus(txtInfo)
    End Sub

    ''' <summary>
    ''' Each alignment handler follows the same order: undo snapshot, change, refresh the toolbar
    ''' buttons, mark as changed, and return focus to the text.
    ''' </summary>
    Private Sub JustLeft_Click()
        Me.AddUndoInfo()
        txtInfo.SelectionAlignment = HorizontalAlignment.Left
        SetFontButtons()
        Me.SetSaveButtons(True)
        ControlSetFocus(txtInfo)
    End Sub

    Private Sub JustRight_Click()
        Me.AddUndoInfo()
        txtInfo.SelectionAlignment = HorizontalAlignment.Right
        SetFontButtons()
        Me.SetSaveButtons(True)
        ControlSetFocus(txtInfo)
    End Sub

    Private Sub JustCenter_Click()
        Me.AddUndoInfo()
        txtInfo.SelectionAlignment = HorizontalAlignment.Center
        SetFontButtons()
        Me.SetSaveButtons(True)
        ControlSetFocus(txtInfo)
    End Sub

#End Region

#Region "Memory Funcs"


    ''' <summary>
    ''' The prompt appears only for a memory that is new and unsaved: btnSave is enabled and the
    ''' first row is still Added. A result other than Yes or No does nothing, so the current memory
    ''' stays open.
    ''' </summary>
    Private Sub CalendarView_Click()
        'Choose to open another memory
        'while editing a memory
        If btnSave.Enabled And MemoryTable.Rows(0).RowState = DataRowState.Added Then
            formNotSavedContinue.ShowDialog()
            If formNotSavedContinue.DialogResult = DialogResult.Yes Then
                'if "yes" chosen then save memory and open another
                Save_Click()
                ' Save_Click disables btnSave only when the save succeeds. A failed save therefore
                ' keeps the current memory open instead of losing it.
                If btnSave.Enabled = False Then
                    'save successful
                    CalendarView()
                End If
            End If
            If formNotSavedContinue.DialogResult = DialogResult.No Then
                'if "no" chosen then open another memory
                CalendarView()
            End If
        Else
            ' An edited memory that already exists is saved without asking before the calendar
            ' opens.
            If btnSave.Enabled Then
                'if file changed
                Save_Click()
                ' The calendar opens here only after a successful save.
                If btnSave.Enabled = False Then
                    CalendarView()
                End If
            Else
                'if file unchanged
                CalendarView()
            End If
        End If
    End Sub

    ''' <summary>
    ''' ShowForm returns the chosen date as a string. After OK, the number of rows in MemoryTable
    ''' decides the path: no rows starts a new memory, one row opens that memory, and several rows
    ''' open the search list for that day.
    ''' </summary>
    Private Sub CalendarView()
        'view the calender
        Dim NewDate As String
        Dim dCalanderView As New frmCalanderView
        NewDate = dCalanderView.ShowForm()
        If dCalanderView.DialogResult = DialogResult.OK Then
            If MemoryTable.Rows.Count = 0 Then
                'no memories -> new Memory
                NewMemory()
            ElseIf MemoryTable.Rows.Count = 1 Then
                'one memory -> open Memory

                'These three statements reload the data table with the original data 
                'from the database
                'Previously we did data retrieval so that all the memories were held in sequence
                'but the search routine just has matching memories in the MemoryTable
                'they were different routines
                MemoryRow = MemoryTable.Rows(0)
                ' GetMemory reloads the table for this id. MemoryRow is then read again from row
                ' 0, because the earlier reference belongs to the contents that were replaced.
                GetMemory(CInt(MemoryRow.Item("Memory_ID")))

                MemoryRow = MemoryTable.Rows(0)
                CurrentMemory_ID = CInt(GetRowLong(MemoryRow, "Memory_ID"))

                Dim MemoryDate As Date = CDate(MemoryRow.Item("MemoryDate"))
                txtEnterDate.Text = MemoryDate.ToShortDateString()

                cbReview.Checked = CBool(MemoryRow.Item("Review"))
                cbDateUncertain.Checked = CBool(MemoryRow.Item("DateUncertain"))

                txtSubject.Text = GetRowString(MemoryRow, "Subject")

                Try
                    ' Assigning non-RTF text to Rtf throws, which sends plain-text memories to the
                    ' Text fallback.
                    txtInfo.Rtf = GetRowString(MemoryRow, "Info")
                Catch ex As Exception
                    txtInfo.Text = GetRowString(MemoryRow, "Info") 'older memory with just text
                End Try

                ' The memory's category links are loaded first, and the list box is filled from
                ' them.
                GetMemCat(CurrentMemory_ID)
                FillListBoxInfo(lbMemCat)

                ' A memory that was just loaded counts as unchanged, so the save buttons are
                ' turned off.
                Call SetSaveButtons(False)
            Else
                'More than one memory
                'This custom data grid is called to view multiple results and select one
                formSearch.txtStartDate.Text = Date.Parse(NewDate, System.Globalization.CultureInfo.InvariantCulture).ToShortDateString
                formSearch.txtEndDate.Text = Date.Parse(NewDate, System.Globalization.CultureInfo.InvariantCulture).ToShortDateString
                formSearch.ShowForm(True)
                If formSearch.DialogResult = DialogResult.OK Then
                    'normal case: select one of these memories and then display it

                    'The single memory was recovered in the search routine
                    'It is now in the MemoryTable DataTable
                    'so read it from there.
                    'the MemoryRow points to the data row in the MemoryTable
                    'The Data table was populated in the custom datagrid.
                    CurrentMemory_ID = CInt(GetRowLong(MemoryRow, "Memory_ID"))

                    ' The row is read again from MemoryRow, which at this point refers to the row
                    ' picked in the search list.
                    Dim MemoryDate As Date = CDate(MemoryRow.Item("MemoryDate"))
                    txtEnterDate.Text = MemoryDate.ToShortDateString()

                    cbReview.Checked = CBool(MemoryRow.Item("Review"))
                    cbDateUncertain.Checked = CBool(MemoryRow.Item("DateUncertain"))

                    txtSubject.Text = GetRowString(MemoryRow, "Subject")

                    Try
                        txtInfo.Rtf = GetRowString(MemoryRow, "Info")
                    Catch ex As Exception
                        txtInfo.Text = GetRowString(MemoryRow, "Info") 'older memory with just text
                    End Try

                    GetMemCat(CurrentMemory_ID)
                    FillListBoxInfo(lbMemCat)

                    Call SetSaveButtons(False)
                Else
                    ' Cancelling the search list starts a new memory.
                    NewMemory()
                End If
            End If
        End If
    End Sub


#End Region

#Region "Attach File/Hyperlink"

    ''' <summary>
    ''' Loads a picture file, shrinks it if needed, and pastes it into txtInfo through the
    ''' clipboard.
    ''' </summary>
    Private Sub InsertImage_Click()
        'Load image file
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim myBitmap As System.Drawing.Bitmap

                ' The Tag is set to OK before any resize. The paste goes ahead only if the Tag
                ' still holds OK afterwards, so anything that changes it during the resize stops
                ' the insert.
                formFormatImage.ProgressBar1.Tag = DialogResult.OK
                myBitmap = New System.Drawing.Bitmap(OpenFileDialog1.FileName)
                ' Percent scales the longer side down to BiggestImage and keeps the aspect ratio.
                ' Example: with BiggestImage at 800, a 1600 by 1200 picture gives Percent 0.5 and
                ' becomes 800 by 600.
                If myBitmap.Height > BiggestImage Or myBitmap.Width > BiggestImage Then
                    'If too big then resize
                    Dim Percent As Double
                    If myBitmap.Height > myBitmap.Width Then
                        Percent = BiggestImage / myBitmap.Height
                    Else
                        Percent = BiggestImage / myBitmap.Width
                    End If
                    Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
                    formFormatImage.Show()

                    'The formFormatImage is shown because resizing an image from file is very slow
                    Dim Resized As System.Drawing.Bitmap = myTrueResize(myBitmap, CInt(myBitmap.Width * Percent), CInt(myBitmap.Height * Percent), formFormatImage.ProgressBar1)
                    ' The original is disposed only when myTrueResize returned a different bitmap,
                    ' so the bitmap still in use is never disposed.
                    If Resized IsNot myBitmap Then myBitmap.Dispose()
                    myBitmap = Resized
                    formFormatImage.Hide()
                    Me.Cursor = System.Windows.Forms.Cursors.Default
                End If
                If formFormatImage.ProgressBar1.Tag = DialogResult.OK Then
                    ' The pasted image travels through the system clipboard, so whatever the user
                    ' had copied is replaced. A clone goes on the clipboard because myBitmap is
                    ' disposed just below.
                    Clipboard.SetDataObject(myBitmap.Clone, True)
                    Me.AddUndoInfo()
                    txtInfo.Paste()
                End If
                myBitmap.Dispose()
            Catch ex As Exception
                formFormatImage.Hide()
                Me.Cursor = System.Windows.Forms.Cursors.Default
                MessageBox.Show(ex.Message, "Image Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' Leaving here skips SetSaveButtons, so a failed insert does not mark the memory
                ' as changed.
                Exit Sub
            End Try
        End If
        ' This also runs when the file dialog is cancelled.
        Call SetSaveButtons(True)
    End Sub


    Private Sub InsertHyperlink_Click()
        'Insert hyperlink in the memory text
        Dim InsertHyperLink As New frmInsertHyperLink
        If InsertHyperLink.ShowDialog() = DialogResult.OK Then
            Me.AddUndoInfo()
            ' The typed link replaces the current selection, or is inserted at the caret when
            ' nothing is selected.
            txtInfo.SelectedText = InsertHyperLink.txtHyperLink.Text
        End If
        SetSaveButtons(True)
    End Sub

#End Region

#Region " Category Menu Items "
    ''' <summary>
    ''' The new category is created under the selected node, whose Tag holds the parent's category
    ''' id. The icon choice starts at image 0.
    ''' </summary>
    Private Sub mnuCategoryAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCategoryAdd.Click
        'add a category
        formCatAdd.txtParent.Text = TreeView1.SelectedNode.FullPath()
        formCatAdd.ImageIndex = 0
        formCatAdd.txtNewCategory.Clear()
        formCatAdd.ShowForm(Me.ImageList2)
        If formCatAdd.DialogResult = DialogResult.OK Then
            ' Nothing is added unless the dialog returns OK.
            AddCategory(formCatAdd.txtNewCategory.Text, formCatAdd.ImageIndex, CInt(TreeView1.SelectedNode.Tag), TreeView1)
        End If
    End Sub

    ''' <summary>
    ''' The dialog is filled from the selected node, so the user edits its current name and icon.
    ''' </summary>
    Private Sub mnuCategoryRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCategoryRename.Click
        'rename a category
        formCatRename.txtParent.Text = TreeView1.SelectedNode.FullPath
        formCatRename.txtNewCategory.Text = TreeView1.SelectedNode.Text
        formCatRename.ImageIndex = TreeView1.SelectedNode.ImageIndex
        formCatRename.ShowForm(Me.ImageList2)
        If formCatRename.DialogResult = DialogResult.OK Then
            RenameCategory(formCatRename.txtNewCategory.Text, formCatRename.ImageIndex, CInt(TreeView1.SelectedNode.Tag), TreeView1)
        End If
    End Sub

    Private Sub mnuCategoryDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCategoryDelete.Click
        'delete a category
        formCatDelete.txtParent.Text = TreeView1.SelectedNode.FullPath
        formCatDelete.ShowDialog()
        If formCatDelete.DialogResult = DialogResult.OK Then
            ' A node whose Tag is 0 is not deleted itself, but its descendants are still removed
            ' by the loop below.
            If TreeView1.SelectedNode.Tag <> 0 Then
                'first delete linking info
                RemoveAllMemCat(CInt(TreeView1.SelectedNode.Tag))
                DeleteCategory(CInt(TreeView1.SelectedNode.Tag))
            End If
            ' GetNodeCount(True) counts every descendant at any depth. The loop moves SelectedNode
            ' forward one visible node at a time, expanding as it goes, which visits the
            ' descendants in tree order. Example: two children, one of which has a child, gives
            ' three steps.
            For i As Integer = 1 To TreeView1.SelectedNode.GetNodeCount(True)
                TreeView1.SelectedNode.Expand()
                TreeView1.SelectedNode = TreeView1.SelectedNode.NextVisibleNode
                RemoveAllMemCat(CInt(TreeView1.SelectedNode.Tag))
                DeleteCategory(CInt(TreeView1.SelectedNode.Tag))
            Next
            ' The tree and the memory's category list are rebuilt, so deleted categories drop out
            ' of both.
            FillTreeInfo(TreeView1)
            Call GetMemCat(CurrentMemory_ID)
            FillListBoxInfo(lbMemCat)
        End If
    End Sub

    ''' <summary>
    ''' The category's path shows in lbMemCat only after FillListBoxInfo, and the memory is marked
    ''' changed so the link gets saved.
    ''' </summary>
    Private Sub mnuCategorySelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCategorySelect.Click
        'select a category for this memory
        CatSelect()
        FillListBoxInfo(lbMemCat)
        SetSaveButtons(True)
    End Sub

    Private Sub mnuCategorySelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCategorySelectAll.Click
        'select this category and its sub-categories
        CatSelect()
        ' Uses the same descendant walk as the delete menu, calling CatSelect once for each node
        ' it reaches.
        For i As Integer = 1 To TreeView1.SelectedNode.GetNodeCount(True)
            TreeView1.SelectedNode.Expand()
            TreeView1.SelectedNode = TreeView1.SelectedNode.NextVisibleNode
            'defines selected node
            CatSelect()
        Next
        FillListBoxInfo(lbMemCat)
        SetSaveButtons(True)
    End Sub

    Private Sub mnuCategoryRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCategoryRemove.Click
        'remove a category from the list associated with this memory but not deleting it
        Dim FullPath As String
        ' The loop runs backwards because deleting a row that was added and never saved removes it
        ' from the collection, and a forward loop would then skip the next row.
        For i As Integer = MemCatTable.Rows.Count - 1 To 0 Step -1
            'defines selected node
            MemCatRow = MemCatTable.Rows(i)
            ' Rows already marked Deleted are skipped, since reading their fields throws.
            If MemCatRow.RowState <> DataRowState.Deleted Then
                FullPath = SelectFullPath(CInt(GetRowString(MemCatRow, "Category_ID")))
                ' The path is shortened by its first four characters before comparing it with the
                ' list box text. The length check keeps Substring from throwing on a short path.
                If FullPath.Length > 4 Then FullPath = FullPath.Substring(4)
                ' Every link row whose path matches the selected entry is deleted, so duplicate
                ' links all go.
                If FullPath = lbMemCat.SelectedItem Then
                    MemCatRow.Delete()
                End If
            End If
        Next
        FillListBoxInfo(lbMemCat)
        SetSaveButtons(True)
    End Sub

    ''' <summary>
    ''' Link rows are marked deleted and stay in the table. The categories themselves are not
    ''' touched.
    ''' </summary>
    Private Sub mnuCategoryRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCategoryRemoveAll.Click
        'remove all categories from the list associated with this memory but not deleting them
        For i As Integer = MemCatTable.Rows.Count - 1 To 0 Step -1
            'defines selected node
            MemCatRow = MemCatTable.Rows(i)
            If MemCatRow.RowState <> DataRowState.Deleted Then
                MemCatRow.Delete()
            End If
        Next
        FillListBoxInfo(lbMemCat)
        SetSaveButtons(True)
    End Sub

#End Region

#Region "Menu and toolbar items calling other routines"

    ''' <summary>
    ''' Each menu item and its toolbar button share one routine, so both behave the same.
    ''' </summary>
    Private Sub mnuFileNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileNew.Click
        New_Click()
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        New_Click()
    End Sub

    Private Sub mnuFileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileSave.Click
        Save_Click()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Save_Click()
    End Sub

    Private Sub mnuFileOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileOpen.Click
        Open_Click()
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        Open_Click()
    End Sub

    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click
        Exit_Click()
    End Sub

    Private Sub mnuFileDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileDelete.Click
        Delete_Click()
    End Sub

    Private Sub mnuEditCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditCut.Click
        Cut_Click(sender, e)
    End Sub

    Private Sub btnCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCut.Click
        Cut_Click(sender, e)
    End Sub

    Private Sub mnuEditCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditCopy.Click
        Copy_Click(sender, e)
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Copy_Click(sender, e)
    End Sub

    Private Sub mnuEditPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditPaste.Click
        Paste_Click(sender, e)
    End Sub

    Private Sub btnPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaste.Click
        Paste_Click(sender, e)
    End Sub

#End Region

#Region "Form Load"

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles MyBase.Load


        ' Sets the fixed theme colours first, then applies the user's paper and workspace colours
        ' to the text, tree and list controls.
        Me.BackColor = Color.FromArgb(217, 233, 253)
        Call SetLabelColors()
        Splitter1.BackColor = Color.FromArgb(158, 190, 245)
        Splitter2.BackColor = Color.FromArgb(158, 190, 245)
        txtEnterDate.BackColor = Color.FromArgb(158, 190, 245)

        txtInfo.ScrollBars = RichTextBoxScrollBars.ForcedBoth

        txtInfo.BackColor = Papercolor
        txtInfo.ForeColor = clrPaperFont

        txtSubject.BackColor = Papercolor
        txtSubject.ForeColor = clrPaperFont


        TreeView1.BackColor = WorkspaceColor
        TreeView1.ForeColor = clrWorkSpaceFont
        lbMemCat.BackColor = WorkspaceColor
        lbMemCat.ForeColor = clrWorkSpaceFont
        txtEnterDate.BackColor = WorkspaceColor
        txtEnterDate.ForeColor = clrWorkSpaceFont

        ' The gradients are applied after the background colours are set.
        SetPanel1Gradient()
        SetPanel3Gradient()
        SetPanel5Gradient()
        SetLabel3Gradient()
        SetLabel6Gradient()

        Call SetupHintBoxes()

        ' Without the database no settings were read; Activated closes the form.
        If CriticalError Then Exit Sub

        ' An upper bound of 1 means exactly one argument after the program path. With "Once", the
        ' form closes just after Load (Mono fails on a form closed inside its Load), either after
        ' the memory of the day or straight away when ShowMemoryLogin is off.
        If System.Environment.GetCommandLineArgs.GetUpperBound(0) = 1 Then
            ' With exactly one argument that is not "Once", neither branch runs, so no memory of
            ' the day appears.
            If System.Environment.GetCommandLineArgs(1) = "Once" Then
                If PropertiesRow("ShowMemoryLogin") Then
                    Dim MemoryLogin As New frmMemoryOfTheDay
                    MemoryLogin.ShowDialog()
                    If System.Environment.GetCommandLineArgs(1) = "Once" Then Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
                Else
                    ' BeginInvoke puts Close in the queue so it runs after Load has returned, not
                    ' during it.
                    Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
                End If
            End If
        ElseIf PropertiesRow("ShowMemory") Then
            Dim MemoryLogin As New frmMemoryOfTheDay
            MemoryLogin.ShowDialog()
        End If
    End Sub


#End Region

End Class
