' Runs the main window's memory-editing workflow. It covers first-activation setup,
' new/save/open/find/delete of a memory, linking categories by dragging tree nodes, clipboard
' commands with an undo/redo history of the rich text, and print setup. Row 0 of MemoryTable is
' the memory on screen; if its RowState is Added, it is a new memory that has not been stored yet.
' MemCatTable holds that memory's category links, and btnSave.Enabled doubles as the
' unsaved-changes flag that every command checks before leaving the current memory. DoOnce must
' run before anything else, because it creates the undo stacks and the first row 0 that the other
' methods rely on.
Option Explicit On 

Imports System.Windows.Forms.Control
Imports System.Windows.Forms
Imports System.Drawing
Imports Microsoft.Win32
Imports System.ComponentModel
Imports System.IO


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Activated fires each time the window regains focus. OnlyOnce makes the setup run on the
    ''' first activation only, and a CriticalError closes the form before any setup.
    ''' </summary>
    Private Sub frmMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        If CriticalError Then
            Close()
            Exit Sub
        End If

        If OnlyOnce Then
            DoOnce()
            OnlyOnce = False
        End If
    End Sub

    Private Sub btnDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDate.Click
        formEditDate.lblTitle.Text = "Date"

        ' The calendar opens on the date already typed, so the text box must hold something CDate
        ' can parse.
        formEditDate.calEditDate.SetDate(CDate(txtEnterDate.Text))

        If formEditDate.ShowDialog() = DialogResult.OK Then
            ' ToShortDateString writes the same format that NewMemory, Browse and Find use, so
            ' CDate can read it back on the next click.
            txtEnterDate.Text = formEditDate.calEditDate.SelectionStart.ToShortDateString()
            SetSaveButtons(True)
        End If

    End Sub

    ''' <summary>
    ''' The order matters: the stacks must exist before NewMemory, because NewMemory ends in
    ''' SetSaveButtons(False), which clears UndoInfo and RedoInfo.
    ''' </summary>
    Private Sub DoOnce()

        Cursor.Current = Cursors.WaitCursor

        GetCDKey()
        FillTreeInfo(TreeView1)

        UndoInfo = New Stack
        RedoInfo = New Stack

        ' PageSettings margins are in hundredths of an inch, so the top margin becomes 1.7 inches
        ' and the bottom 1.2 inches.
        PageSetupDialog1.PageSettings.Margins.Top = 170
        PageSetupDialog1.PageSettings.Margins.Bottom = 120

        NewMemory()

        Cursor.Current = Cursors.Default
    End Sub

    Private Sub GetCDKey()

        Dim objsubKey As RegistryKey

        ' CreateSubKey opens the key under the current user, or creates it if it is absent, so
        ' objsubKey is a live key here.
        objsubKey = Registry.CurrentUser.CreateSubKey("SOFTWARE\\RALNEZO\\RememberWhen")

        RWCDKey = CStr(objsubKey.GetValue("CDKey"))


        ' An empty key or one starting with D or d means demo, e.g. "D12" is demo and "X12" is
        ' full. If RWCDKey is Nothing, DemoVersion keeps whatever value it already had. The Length
        ' test comes first, so Chars(0) is never read on an empty string.
        If RWCDKey IsNot Nothing Then
            If RWCDKey.Length < 1 Then
                DemoVersion = True
            ElseIf RWCDKey.Chars(0) = "D" Or RWCDKey.Chars(0) = "d" Then
                DemoVersion = True
            Else
                DemoVersion = False
            End If
        End If

        objsubKey.Close()

        mnuUpdate.Visible = DemoVersion

        If DemoVersion Then
            ' The demo label is appended to the current title, while the full version replaces the
            ' title outright.
            Me.Text = Me.Text & " DEMO"
        Else
            Me.Text = "Remember When ..."
        End If

    End Sub

    ''' <summary>
    ''' Loads every link row for one category into MemCatTable, marks each one deleted, and lets
    ''' SetMemCat store the deletions.
    ''' </summary>
    Private Sub RemoveAllMemCat(ByVal Category_ID As Integer)

        Dim CRowCount As Integer

        GetMemCatByCategory(Category_ID)

        For CRowCount = 0 To MemCatTable.Rows.Count - 1
            MemCatRow = MemCatTable.Rows(CRowCount)

            If MemCatRow.RowState <> DataRowState.Deleted Then
                MemCatRow.Delete()
            End If
        Next

        SetMemCat()

    End Sub

    ''' <summary>
    ''' Links the tree's selected category to the current memory, unless a live link to it already
    ''' exists, so the same category is never listed twice.
    ''' </summary>
    Private Sub CatSelect()

        Dim Found As Boolean = False

        For Each MemCatRow In MemCatTable.Rows
            ' AndAlso keeps Category_ID from being read on a deleted row, which would throw. The
            ' loop reuses the shared MemCatRow field, so that field ends up pointing at the last
            ' row.
            If MemCatRow.RowState <> DataRowState.Deleted AndAlso MemCatRow("Category_ID") = TreeView1.SelectedNode.Tag Then
                Found = True
            End If
        Next

        If Not Found Then
            MemCatRow = MemCatTable.NewRow()
            ' A new memory may not have its real ID yet. SaveMemory rewrites Memory_ID on every
            ' live link row once SetMemory returns the ID.
            MemCatRow("Memory_ID") = CurrentMemory_ID
            MemCatRow("Category_ID") = TreeView1.SelectedNode.Tag
            MemCatTable.Rows.Add(MemCatRow)
        End If

    End Sub
#Region " Drag and Drop "
    Private Sub TreeView1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView1.MouseDown
        ' Selecting on MouseDown is what makes SelectedNode the node being dragged in ItemDrag and
        ' the node CatSelect links on drop. Clicking empty space selects Nothing.
        TreeView1.SelectedNode = TreeView1.GetNodeAt(e.X, e.Y)
    End Sub

    Private Sub TreeView1_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles TreeView1.ItemDrag
        ' The drop handlers read the category ID from DraggedNode, not from the drag data.
        ' DoDragDrop does not return until the drop ends.
        DraggedNode = CInt(TreeView1.SelectedNode.Tag)
        Me.DoDragDrop(e.Item, DragDropEffects.Move)
    End Sub

    Private Sub TreeView1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeView1.DragEnter
        ' All three drop targets accept only TreeNode data and refuse everything else.
        If e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub TreeView1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeView1.DragDrop

        If e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) Then

            Dim pos As Point = New Point(e.X, e.Y)
            Dim OverNode As TreeNode

            ' e.X and e.Y are screen coordinates, so they are converted to the tree's client area
            ' before hit-testing.
            OverNode = CType(TreeView1.GetNodeAt(CType(sender, TreeView).PointToClient(pos)), TreeNode)

            ' Dropping on empty space or on the dragged node itself changes nothing.
            If Not OverNode Is Nothing AndAlso OverNode.Tag <> DraggedNode Then

                ' Re-parents using the target's ID and the dragged ID. CatSelect then also links
                ' the selected category to the memory, so a drop on the tree counts as an edit
                ' too.
                SetCategoryParent(CInt(OverNode.Tag), DraggedNode, TreeView1)
                CatSelect()

                FillListBoxInfo(lbMemCat)

                SetSaveButtons(True)
            End If

        End If
    End Sub

    Private Sub lbMemCat_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lbMemCat.DragEnter
        If e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub lbMemCat_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lbMemCat.DragDrop
        If e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) Then

            ' Dropping a node onto the list or the text box only links the selected category to
            ' the memory. The list is then refilled to show the new link.
            CatSelect()

            FillListBoxInfo(lbMemCat)

            SetSaveButtons(True)

        End If
    End Sub

    Private Sub txtInfo_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtInfo.DragEnter
        If e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub txtInfo_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtInfo.DragDrop
        If e.Data.GetDataPresent("System.Windows.Forms.TreeNode", True) Then
            CatSelect()
            FillListBoxInfo(lbMemCat)
            SetSaveButtons(True)
        End If
    End Sub

#End Region

    Private Sub lbMemCat_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbMemCat.MouseDown
        ' IndexFromPoint returns -1 when the pointer is below the last item, which clears the
        ' selection.
        lbMemCat.SelectedIndex = lbMemCat.IndexFromPoint(e.X, e.Y)
    End Sub

    ''' <summary>
    ''' True asks for saving to be enabled, but the buttons stay off while both subject and info are
    ''' empty. For example, typing one letter in an empty subject enables them, and erasing it
    ''' disables them again. False marks a clean state and also wipes the undo/redo history.
    ''' </summary>
    Private Sub SetSaveButtons(ByVal State As Boolean)

        If State Then
            If txtSubject.Text = "" And txtInfo.Text = "" Then State = False
        Else
            UndoInfo.Clear()
            RedoInfo.Clear()
            mnuEditUndo.Enabled = False
            mnuEditRedo.Enabled = False
        End If

        btnSave.Enabled = State
        mnuFileSave.Enabled = State

    End Sub

    Private Sub New_Click()

        ' Only a new, unstored memory with content gets the prompt. On Yes, the code moves on only
        ' if the save really went through, which is shown by btnSave being disabled again. Any
        ' answer other than Yes or No leaves the memory on screen. Edits to a stored memory are
        ' saved without asking.
        If btnSave.Enabled And MemoryTable.Rows(0).RowState = DataRowState.Added Then
            formNotSavedContinue.ShowDialog()

            If formNotSavedContinue.DialogResult = DialogResult.Yes Then
                Save_Click()
                If btnSave.Enabled = False Then NewMemory()
            End If

            If formNotSavedContinue.DialogResult = DialogResult.No Then NewMemory()

        Else

            If btnSave.Enabled Then
                Save_Click()
            End If

            NewMemory()

        End If

    End Sub

    Private Sub NewMemory()

        ' Both tables are reloaded for ID 0 before a blank row is added, so row 0 of MemoryTable
        ' is the new Added row.
        GetMemory(0)
        GetMemCat(0)

        FillListBoxInfo(lbMemCat)

        txtEnterDate.Text = Now.ToShortDateString
        ' Setting these controls and clearing the text boxes fires the change handlers, which can
        ' briefly enable saving. The SetSaveButtons(False) at the end puts the form back into a
        ' clean state.
        cbReview.Checked = CBool(PropertiesRow("DefaultDraft"))
        cbDateUncertain.Checked = False

        txtSubject.Clear()

        txtInfo.Clear()

        MemoryRow = MemoryTable.NewRow()
        MemoryTable.Rows.Add(MemoryRow)

        SetSaveButtons(False)

    End Sub

    Private Sub Save_Click()

        ' An empty subject stops the save and leaves btnSave enabled, which is how the callers
        ' know the save failed.
        If txtSubject.Text = "" Then
            MessageBox.Show("A subject is required", "Save Memeory", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ControlSetFocus(txtSubject)
            Exit Sub
        End If

        If DemoVersion Then

            ' The demo limit applies only when inserting a new memory. Updates to stored memories
            ' always go through.
            If Is10Memories() And MemoryTable.Rows(0).RowState = DataRowState.Added Then

                MessageBox.Show("This is a Demo version of Rememeber When.  Only 5 memories can be saved.  The regular version of Remember When can save unlimited memories", "Remember When Demo Version", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Else
                SaveMemory()
            End If

        Else
            SaveMemory()
        End If

    End Sub

    Private Sub SaveMemory()

        Dim CRowCount As Integer

        Cursor = Cursors.WaitCursor

        MemoryRow("MemoryDate") = txtEnterDate.Text
        MemoryRow("Review") = cbReview.Checked
        MemoryRow("DateUncertain") = cbDateUncertain.Checked
        MemoryRow("Subject") = txtSubject.Text
        ' Both the plain text and the RTF of the info are stored.
        MemoryRow("InfoText") = txtInfo.Text
        MemoryRow("Info") = txtInfo.Rtf

        ' An Added row 0 means insert, which returns the new ID. Any other state means update.
        ' After the reload below, row 0 is no longer Added, so later saves update.
        If MemoryTable.Rows(0).RowState = DataRowState.Added Then
            Try
                CurrentMemory_ID = SetMemory(True)
            Catch
                ' SetMemory has shown the error. The memory stays on screen, not saved.
                Cursor = Cursors.Default
                Exit Sub
            End Try
        Else
            SetMemory(False)
        End If

        ' Every live link row is stamped with the final ID before SetMemCat writes them.
        For CRowCount = 0 To MemCatTable.Rows.Count - 1
            MemCatRow = MemCatTable.Rows(CRowCount)
            If MemCatRow.RowState <> DataRowState.Deleted Then
                MemCatRow("Memory_ID") = CurrentMemory_ID
            End If
        Next

        SetMemCat()
        GetMemCat(CurrentMemory_ID)
        GetMemory(CurrentMemory_ID)
        ' MemoryRow is re-pointed at row 0 of the reloaded table, so the next save writes into the
        ' row now in MemoryTable.
        MemoryRow = MemoryTable.Rows(0)

        SetSaveButtons(False)

        Cursor = Cursors.Default

    End Sub

    Private Sub Open_Click()

        If btnSave.Enabled And MemoryTable.Rows(0).RowState = DataRowState.Added Then
            formNotSavedContinue.ShowDialog()

            If formNotSavedContinue.DialogResult = DialogResult.Yes Then
                Save_Click()
                If btnSave.Enabled = False Then Browse()
            End If

            If formNotSavedContinue.DialogResult = DialogResult.No Then Browse()

        Else

            If btnSave.Enabled Then
                Save_Click()
            End If

            Browse()

        End If

    End Sub

    Private Sub Browse()
        Dim MemoryDate As Date

        ' After OK, MemoryRow is read as the memory picked in the browser. Cancelling starts a
        ' fresh memory instead.
        formBrowse.ShowForm(ImageList2)
        If formBrowse.DialogResult = DialogResult.OK Then

            Cursor = Cursors.WaitCursor

            CurrentMemory_ID = CInt(GetRowLong(MemoryRow, "Memory_ID"))

            MemoryDate = CDate(MemoryRow("MemoryDate"))
            txtEnterDate.Text = MemoryDate.ToShortDateString()

            cbReview.Checked = CBool(MemoryRow("Review"))
            cbDateUncertain.Checked = CBool(MemoryRow("DateUncertain"))
            txtSubject.Text = GetRowString(MemoryRow, "Subject")

            ' Info may hold plain text rather than RTF. Setting Rtf to text that is not valid RTF
            ' throws, so that text is shown as plain text instead.
            Try
                txtInfo.Rtf = GetRowString(MemoryRow, "Info")
            Catch ex As Exception
                txtInfo.Text = GetRowString(MemoryRow, "Info")
            End Try

            GetMemCat(CurrentMemory_ID)
            FillListBoxInfo(lbMemCat)
            ' Loading the controls fires their change handlers. Resetting here marks the loaded
            ' memory unchanged and starts a new undo history.
            SetSaveButtons(False)

            Cursor = Cursors.Default

        Else
            NewMemory()
        End If

    End Sub

    Private Sub Exit_Click()
        Me.Close()
    End Sub

    Private Sub Delete_Click()
        Dim r As DialogResult = MessageBox.Show("Are you sure you wish to delete?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If r = DialogResult.Yes Then

            ' A memory that was never stored has nothing to delete in the data, so only stored
            ' memories are removed before the form moves to a blank one.
            If MemoryTable.Rows(0).RowState <> DataRowState.Added Then

                Cursor = Cursors.WaitCursor

                Dim CRowCount As Integer

                MemoryRow.Delete()
                SetMemory(False)

                ' The loop walks backward because Delete on an Added row removes it from the
                ' collection. Going from the end keeps the indexes not yet visited valid.
                For CRowCount = MemCatTable.Rows.Count - 1 To 0 Step -1
                    MemCatRow = MemCatTable.Rows(CRowCount)
                    If MemCatRow.RowState <> DataRowState.Deleted Then MemCatRow.Delete()
                Next

                SetMemCat()

                Cursor = Cursors.Default

            End If

            NewMemory()

        End If

    End Sub

    Private Sub cbReview_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbReview.CheckedChanged
        SetSaveButtons(True)
    End Sub

    Private Sub txtSubject_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubject.TextChanged
        SetSaveButtons(True)
    End Sub

    Private Sub txtInfo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInfo.TextChanged
        SetSaveButtons(True)
    End Sub

    Private Sub frmMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        If btnSave.Enabled Then
            formNotSaved.ShowDialog()

            ' On Yes, closing is cancelled if the save did not complete, e.g. because the subject
            ' is empty. Cancel keeps the window open, and any other answer closes without saving.
            If formNotSaved.DialogResult = DialogResult.Yes Then
                Save_Click()
                If btnSave.Enabled Then
                    e.Cancel = True
                End If
            End If

            If formNotSaved.DialogResult = DialogResult.Cancel Then
                e.Cancel = True
            End If

        End If

        'For memory dump to fix error in word being left behind
        'after using panel filled with rich text box

        Try

            ' The Word object is created late-bound and quit at once. Any failure, such as Word
            ' not being available, is ignored so closing continues.
            Dim wdApp As Object = New Word.Application

            With wdApp
                .Visible = False
                .WindowState() = 0
                .Top() = 0
                .Quit()
            End With
        Catch ex As Exception
        End Try

    End Sub
#Region " Menu Items "
#Region " File "
    ''' <summary>
    ''' Pushes a full RTF snapshot of the info before an edit command changes it. Typing directly
    ''' into txtInfo only marks the memory dirty and pushes nothing.
    ''' </summary>
    Private Sub AddUndoInfo()

        UndoInfo.Push(txtInfo.Rtf)
        mnuEditUndo.Enabled = True

    End Sub
#End Region

    Private Sub mnuEditUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditUndo.Click

        ' The current text is pushed to redo before the snapshot is restored. For example, going
        ' from A to B pushes A; Undo gives redo=[B] and shows A, and Redo pushes A back and shows
        ' B.
        If UndoInfo.Count > 0 Then
            RedoInfo.Push(txtInfo.Rtf)
            mnuEditRedo.Enabled = True
            txtInfo.Rtf = CStr(UndoInfo.Pop())
        End If

        If UndoInfo.Count = 0 Then
            mnuEditUndo.Enabled = False
        End If

    End Sub

    Private Sub mnuEditRedo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditRedo.Click

        If RedoInfo.Count > 0 Then
            AddUndoInfo()
            ' Setting Rtf fires TextChanged, which calls SetSaveButtons(True). That path leaves
            ' the stacks intact.
            txtInfo.Rtf = CStr(RedoInfo.Pop())
        End If

        If RedoInfo.Count = 0 Then
            mnuEditRedo.Enabled = False
        End If

    End Sub

    Private Sub Copy_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Whenever focus is not on txtSubject, the command acts on txtInfo.
        If Me.ActiveControl Is txtSubject Then
            If txtSubject.SelectionLength > 0 Then
                txtSubject.Copy()
            End If
        Else
            AddUndoInfo()
            txtInfo.Copy()
        End If

        SetSaveButtons(True)

    End Sub

    Private Sub Cut_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        If Me.ActiveControl Is txtSubject Then
            If txtSubject.SelectionLength > 0 Then
                txtSubject.Cut()
            End If
        Else
            AddUndoInfo()
            txtInfo.Cut()
        End If

        SetSaveButtons(True)

    End Sub

    Private Sub Paste_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim imgImage As Bitmap
        Dim mycb As IDataObject = Clipboard.GetDataObject

        ' Clipboard content that is a list of dropped files is ignored entirely. txtSubject
        ' accepts only text.
        If Not mycb.GetDataPresent(DataFormats.FileDrop) Then
            If Me.ActiveControl Is txtSubject Then
                If mycb.GetDataPresent(DataFormats.Text) Then
                    txtSubject.Paste()
                    SetSaveButtons(True)
                End If
            Else

                If mycb.GetDataPresent(DataFormats.Bitmap) Then

                    imgImage = CType(mycb.GetData(DataFormats.Bitmap), Bitmap)

                    ' An image whose longer side exceeds BiggestImage is scaled so that side
                    ' equals the limit, keeping the aspect ratio. With a limit of 800, a 1600 by
                    ' 1200 image scales by 0.5 to 800 by 600.
                    If imgImage.Height > BiggestImage Or imgImage.Width > BiggestImage Then

                        ' The tag is preset to OK, and the paste happens only if it still reads OK
                        ' after the resize.
                        formFormatImage.ProgressBar1.Tag = DialogResult.OK

                        Dim imgScale As Double

                        If imgImage.Height > imgImage.Width Then
                            imgScale = BiggestImage / imgImage.Height
                        Else
                            imgScale = BiggestImage / imgImage.Width
                        End If

                        Cursor = Cursors.WaitCursor

                        formFormatImage.Show()
                        imgImage = CType(myTrueResize(imgImage, CInt(imgImage.Width * imgScale), CInt(imgImage.Height * imgScale), formFormatImage.ProgressBar1), Bitmap)

                        formFormatImage.Hide()
                        Cursor = Cursors.Default

                        If formFormatImage.ProgressBar1.Tag = DialogResult.OK Then
                            ' The scaled copy replaces the clipboard content, because
                            ' txtInfo.Paste reads only from the clipboard.
                            Clipboard.SetDataObject(CType(imgImage.Clone, Bitmap), True)
                            AddUndoInfo()
                            txtInfo.Paste()
                            SetSaveButtons(True)
                        End If

                    Else
                        AddUndoInfo()
                        txtInfo.Paste()
                        SetSaveButtons(True)
                    End If

                Else
                    AddUndoInfo()
                    txtInfo.Paste()
                    SetSaveButtons(True)
                End If

            End If
        End If

    End Sub

    Private Sub Delete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim mycb As IDataObject = Clipboard.GetDataObject

        If Me.ActiveControl Is txtSubject Then
            ' In txtSubject, the selection is removed only when the clipboard holds text.
            If mycb.GetDataPresent(DataFormats.Text) Then
                txtSubject.SelectedText = ""
            End If
        Else
            AddUndoInfo()
            txtInfo.SelectedText = ""
        End If

        SetSaveButtons(True)
    End Sub

    Private Sub Find_Click()
        ' This follows the same save-before-leaving pattern as New_Click and Open_Click, ending in
        ' Find.
        If btnSave.Enabled And MemoryTable.Rows(0).RowState = DataRowState.Added Then
            formNotSavedContinue.ShowDialog()

            If formNotSavedContinue.DialogResult = DialogResult.Yes Then
                Save_Click()
                If btnSave.Enabled = False Then Find()
            End If

            If formNotSavedContinue.DialogResult = DialogResult.No Then Find()

        Else

            If btnSave.Enabled Then
                Save_Click()
            End If

            Find()

        End If
    End Sub

    Private Sub Find()
        Dim MemoryDate As Date


        ' The search range defaults to today through today.
        formSearch.txtStartDate.Text = Now.ToShortDateString
        formSearch.txtEndDate.Text = Now.ToShortDateString

        formSearch.ShowForm(False)
        If formSearch.DialogResult = DialogResult.OK Then

            ' After OK, MemoryRow is read as the memory the search picked, and it is loaded the
            ' same way Browse loads one.
            CurrentMemory_ID = CInt(GetRowLong(MemoryRow, "Memory_ID"))

            MemoryDate = CDate(MemoryRow("MemoryDate"))
            txtEnterDate.Text = MemoryDate.ToShortDateString()

            cbReview.Checked = CBool(MemoryRow("Review"))
            cbDateUncertain.Checked = CBool(MemoryRow("DateUncertain"))
            txtSubject.Text = GetRowString(MemoryRow, "Subject")

            Try
                txtInfo.Rtf = GetRowString(MemoryRow, "Info")
            Catch ex As Exception
                txtInfo.Text = GetRowString(MemoryRow, "Info")
            End Try

            GetMemCat(CurrentMemory_ID)
            FillListBoxInfo(lbMemCat)
            SetSaveButtons(False)

        Else
            NewMemory()
        End If

    End Sub

#Region " Printing "

    Private Sub Print_Click()

        ' The printout uses the margins that DoOnce set and any changes made in page setup.
        PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
        ' Mono's print preview leaves its own controller on the document, which would take every
        ' later print; the document gets the standard one back.
        PrintDocument1.PrintController = New Printing.StandardPrintController
        PrintDocument1.Print()

    End Sub


    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint

        ' Both counters go back to zero at the start of every print job, so a second printout
        ' starts again at page one from the first character.
        FirstCharOnPage = 0
        PageNo = 0

    End Sub

#End Region

#End Region

#Region " UI Functions "

#End Region
End Class
