Imports System.IO
Imports System.Linq
Imports System.Reflection
Imports RememberWhen

''' <summary>The jobs that read and write MyMemory.mdb, through frmMain: the OleDb stand-in and the schema.</summary>
Public Class DatabaseTests

    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    Private Function Count(ByVal table As String) As Integer
        ' The table name is joined straight into the SQL text. CInt turns the Object that
        ' ExecuteScalar returns into the row count that the tests compare against.
        Return CInt(New OleDbCommand("select count(*) from " & table, cn).ExecuteScalar())
    End Function

    ''' <summary>Stores a new memory as a user does: New, fill in, Save; with the categories selected first.</summary>
    Private Sub Store(ByVal main As frmMain, ByVal day As Date, ByVal subject As String, Optional ByVal text As String = "",
                      Optional ByVal draft As Boolean = False, Optional ByVal categories() As TreeNode = Nothing)
        main.mnuFileNew.PerformClick()
        main.txtEnterDate.Text = day.ToShortDateString()
        main.cbReview.Checked = draft
        main.txtSubject.Text = subject
        main.txtInfo.Text = text
        ' When no categories are passed, If falls back to an empty array, so the loop does nothing
        ' and the memory is saved with no links. Each category is selected in the tree and then
        ' added with Category > Select, so the links exist before Save runs.
        For Each category As TreeNode In If(categories, {})
            main.TreeView1.SelectedNode = category
            main.mnuCategorySelect.PerformClick()
        Next
        main.mnuFileSave.PerformClick()
    End Sub

    ''' <summary>The subjects of the memories a dialog lists (MemoryTable's rows not marked deleted).</summary>
    Private Function Listed() As String
        ' Deleted rows are skipped because reading a field of a deleted DataRow throws. The
        ' subjects are sorted so that the result does not depend on row order. For example, the
        ' memories Swim and Picnic give "Picnic,Swim".
        Return String.Join(",", From r In MemoryTable.Rows.Cast(Of DataRow)() Where r.RowState <> DataRowState.Deleted
                                Select s = CStr(r("Subject")) Order By s)
    End Function

    ''' <summary>
    ''' This is a depth-first search that checks each node before its children and returns the first
    ''' node whose Text matches, or Nothing if none does. When nodes is Nothing the search starts at
    ''' the tree's top level, so callers only pass the text.
    ''' </summary>
    Private Function Node(ByVal main As frmMain, ByVal text As String, Optional ByVal nodes As TreeNodeCollection = Nothing) As TreeNode
        For Each n As TreeNode In If(nodes, main.TreeView1.Nodes)
            If n.Text = text Then Return n
            Dim below = Node(main, text, n.Nodes)
            If below IsNot Nothing Then Return below
        Next
        Return Nothing
    End Function

    Private Sub Close(ByVal main As Form)
        ' Any box raised while the window closes is answered No, so an open unsaved memory does
        ' not keep the form open and the test always ends with frmMain closed.
        WithDialogs(Sub() main.Close(), Answer(DialogResult.No))
    End Sub

    <Fact>
    Public Sub StartOpensTheFileAndLoadsTheSettings()
        Dim main = StartedMain()
        Assert.Equal("All", main.TreeView1.Nodes(0).Text)
        Assert.Equal("en_US.dic", SpellCheckLanuage)
        ' Row 0 is still in the Added state after the start, so the table holds a row that has not
        ' been written to the file.
        Assert.Equal(DataRowState.Added, MemoryTable.Rows(0).RowState)
        Close(main)
    End Sub

    <Fact>
    Public Sub StartWithoutTheFileSaysSoAndCloses()
        ' The database path that FreshDatabase returns is deleted, so the constructor starts
        ' without the file.
        File.Delete(FreshDatabase())
        Dim main As frmMain = Nothing
        ' The missing file is reported during construction, and no answer is given because only
        ' that single box is expected.
        Dim seen = WithDialogs(Sub() main = New frmMain())
        Try
            Assert.Contains("Cannot find MyMemory.mdb", seen.Single())
            Assert.False(File.Exists(Path.Combine(Application.StartupPath, "MyMemory.mdb")))
            main.Show()
            ' OnActivated is Protected on Form, so it is called through reflection. After
            ' activation the form must have disposed itself.
            GetType(Form).GetMethod("OnActivated", Hidden).Invoke(main, {EventArgs.Empty})
            Assert.True(main.IsDisposed)
        Finally
            ' The shared CriticalError flag is reset even when an assertion fails, so later starts
            ' in the same process are not treated as failed.
            CriticalError = False
        End Try
    End Sub

    <Fact>
    Public Sub NewSaveOpenThroughBrowseEditAndDeleteAMemory()
        Dim main = StartedMain()
        ' Save is greyed until there is something to save, and again once File > Save has saved it.
        Assert.False(main.mnuFileSave.Enabled)
        Store(main, #3/5/2024#, "Beach day", "We swam", draft:=True)
        ' The draft flag is stored too, and Save is greyed again straight after the save.
        Assert.False(main.mnuFileSave.Enabled)
        main.mnuFileNew.PerformClick()
        Assert.Equal("", main.txtSubject.Text)
        ' Only one memory exists, so OK in the browse dialog opens it.
        WithDialogs(Sub() main.mnuFileOpen.PerformClick(), Sub(f As Form) CType(f, frmBrowse).btnOK.PerformClick())
        Assert.Equal("Beach day", main.txtSubject.Text)
        Assert.Equal("We swam", main.txtInfo.Text)
        Assert.Equal(#3/5/2024#.ToShortDateString(), main.txtEnterDate.Text)
        Assert.True(main.cbReview.Checked)
        ' A stored memory is updated in place.
        main.txtSubject.Text = "Beach"
        ' Editing the opened memory enables Save again.
        Assert.True(main.mnuFileSave.Enabled)
        main.mnuFileSave.PerformClick()
        ' Only one row exists, so a single-value query shows the edit was written over the stored
        ' row and not added as a second one.
        Assert.Equal("Beach", New OleDbCommand("select Subject from Memory", cn).ExecuteScalar())
        Assert.Equal("We swam", New OleDbCommand("select InfoText from Memory", cn).ExecuteScalar())
        ' The delete is confirmed with Yes.
        WithDialogs(Sub() main.mnuFileDelete.PerformClick(), Answer(DialogResult.Yes))
        Assert.Equal(0, Count("Memory"))
        Close(main)
    End Sub

    <Fact>
    Public Sub DemoRefusesASixthMemory()
        Dim main = StartedMain()
        ' Now is used for every date, so only the count matters here: exactly five memories are
        ' allowed.
        For i = 1 To 5
            Store(main, Now, "Memory " & i)
        Next
        Assert.Equal(5, Count("Memory"))
        main.mnuFileNew.PerformClick()
        main.txtSubject.Text = "Sixth"
        ' The box that refuses the sixth memory is answered OK, and it must be the only box shown.
        Dim seen = WithDialogs(Sub() main.mnuFileSave.PerformClick(), Answer(DialogResult.OK))
        Assert.Contains("Only 5 memories can be saved", seen.Single())
        Assert.Equal(5, Count("Memory"))
        ' Save stays enabled because the sixth memory is still on screen unsaved.
        Assert.True(main.btnSave.Enabled)
        Close(main)
    End Sub

    <Fact>
    Public Sub CategoriesAreRenamedMovedLinkedAndDeletedWithTheirLinks()
        Dim main = StartedMain()
        AddCategory("Trips", 0, 0, main.TreeView1)
        AddCategory("Family", 0, 0, main.TreeView1)
        main.TreeView1.SelectedNode = Node(main, "Trips")
        WithDialogs(Sub() main.mnuCategoryRename.PerformClick(),
                    Sub(f As Form)
                        CType(f, frmCatRename).txtNewCategory.Text = "Holidays"
                        CType(f, frmCatRename).btnOK.PerformClick()
                    End Sub)
        ' Drag Holidays onto Family: the drop makes it a subcategory and selects it for the memory.
        Dim dragged = Node(main, "Holidays")
        main.TreeView1.SelectedNode = dragged
        ' The drag start is not simulated, so the private DraggedNode field is set by reflection
        ' to the node's Tag as an Integer, which is the form the drop handler reads.
        GetType(frmMain).GetField("DraggedNode", Hidden).SetValue(main, CInt(dragged.Tag))
        ' DragEventArgs carries screen coordinates. The point is moved 2 pixels into Family's
        ' bounds so that it lands on the node and not on its edge.
        Dim drop = main.TreeView1.PointToScreen(Node(main, "Family").Bounds.Location + New Size(2, 2))
        ' OnDragDrop is Protected, so it is called by reflection with a Move drag of the Holidays
        ' node.
        GetType(TreeView).GetMethod("OnDragDrop", Hidden).Invoke(main.TreeView1, {New DragEventArgs(New DataObject(dragged), 0, drop.X, drop.Y, DragDropEffects.Move, DragDropEffects.Move)})
        ' The memory's category list shows the path without the top "All" node.
        Assert.Equal("Family.Holidays", main.lbMemCat.Items(0))
        main.txtSubject.Text = "Paris"
        main.mnuFileSave.PerformClick()
        ' One link row is stored: Paris to Holidays.
        Assert.Equal(1, Count("MemCat"))
        ' Deleting a category deletes its links too.
        main.TreeView1.SelectedNode = Node(main, "Holidays")
        ' The category delete dialog is answered OK.
        WithDialogs(Sub() main.mnuCategoryDelete.PerformClick(), Answer(DialogResult.OK))
        ' Only Family is left.
        Assert.Equal(1, Count("Category"))
        Assert.Equal(0, Count("MemCat"))
        Assert.Equal(0, main.lbMemCat.Items.Count)
        ' Select with its subcategories takes the category itself too; deleting the memory drops the links not yet saved.
        AddCategory("Beach", 0, CInt(Node(main, "Family").Tag), main.TreeView1)
        main.TreeView1.SelectedNode = Node(main, "Family")
        main.mnuCategorySelectAll.PerformClick()
        Assert.Equal({"Family", "Family.Beach"}, main.lbMemCat.Items.Cast(Of String)())
        WithDialogs(Sub() main.mnuFileDelete.PerformClick(), Answer(DialogResult.Yes))
        ' The memory on screen, Paris, is the one deleted, so no memory rows are left.
        Assert.Equal(0, Count("Memory"))
        ' Deleting a category deletes the links of its subcategories too.
        Store(main, Now, "Swim", categories:={Node(main, "Beach")})
        main.TreeView1.SelectedNode = Node(main, "Family")
        WithDialogs(Sub() main.mnuCategoryDelete.PerformClick(), Answer(DialogResult.OK))
        ' The subcategory Beach goes with Family, so no category rows are left.
        Assert.Equal(0, Count("Category"))
        Assert.Equal(0, Count("MemCat"))
        Close(main)
    End Sub

    <Fact>
    Public Sub BrowseByOneAndBySeveralCategories()
        Dim main = StartedMain()
        AddCategory("Beach", 0, 0, main.TreeView1)
        AddCategory("Family", 0, 0, main.TreeView1)
        ' Beach holds Swim and Picnic, Family holds Picnic and Dinner, and only Picnic is in both.
        Store(main, Now, "Swim", categories:={Node(main, "Beach")})
        Store(main, Now, "Picnic", categories:={Node(main, "Beach"), Node(main, "Family")})
        Store(main, Now, "Dinner", categories:={Node(main, "Family")})
        Dim one, several As String
        WithDialogs(Sub() main.mnuFileOpen.PerformClick(),
                    Sub(f As Form)
                        Dim browse = CType(f, frmBrowse)
                        ' With Ctrl held each category is added to the list; with several, only the
                        ' memories in all of them are shown.
                        Dim at = browse.PointToScreen(New Point(browse.Width \ 2, browse.Height \ 2))
                        ' Control.ModifierKeys reads the real keyboard state, so a synthetic event
                        ' cannot fake Ctrl. xdotool holds the key down with the pointer over the
                        ' dialog.
                        Process.Start("xdotool", "mousemove " & at.X & " " & at.Y & " keydown ctrl").WaitForExit()
                        Dim wait = Stopwatch.StartNew()
                        ' Events are pumped until Ctrl is seen as held, or for at most 5 seconds.
                        While Control.ModifierKeys <> Keys.Control AndAlso wait.ElapsedMilliseconds < 5000
                            Application.DoEvents()
                        End While
                        ' Nodes(0).Nodes(0) is Beach, the first category added, and it lists Swim
                        ' and Picnic.
                        browse.TreeView1.SelectedNode = browse.TreeView1.Nodes(0).Nodes(0)
                        one = Listed()
                        ' Family is added to the selection with Ctrl held, so only Picnic, which
                        ' is in both categories, remains.
                        browse.TreeView1.SelectedNode = browse.TreeView1.Nodes(0).Nodes(1)
                        several = Listed()
                        ' Ctrl is released before the dialog closes, so later tests do not see it
                        ' held.
                        Process.Start("xdotool", "keyup ctrl").WaitForExit()
                        browse.btnCancel.PerformClick()
                    End Sub)
        Assert.Equal("Picnic,Swim", one)
        Assert.Equal("Picnic", several)
        Close(main)
    End Sub

    <Fact>
    Public Sub OkAndDoubleClickOnAnEmptyListOfBrowseOrFindOpenNothing()
        Dim main = StartedMain()
        AddCategory("Trips", 0, 0, main.TreeView1)
        Store(main, #3/5/2024#, "Beach day")
        Dim stayed As New List(Of Boolean)
        ' tryOpen clicks OK, then double-clicks the focused grid through the Protected
        ' OnDoubleClick. It records True only if the dialog is still visible with no DialogResult,
        ' meaning neither action opened anything.
        Dim tryOpen = Sub(f As Form, grid As Control, ok As Button)
                          ok.PerformClick()
                          grid.Select()
                          GetType(Control).GetMethod("OnDoubleClick", Hidden).Invoke(grid, {EventArgs.Empty})
                          stayed.Add(f.Visible AndAlso f.DialogResult = DialogResult.None)
                      End Sub
        WithDialogs(Sub() main.mnuFileOpen.PerformClick(),
                    Sub(f As Form)
                        Dim browse = CType(f, frmBrowse)
                        browse.TreeView1.SelectedNode = Node(main, "Trips") ' no memories
                        tryOpen(browse, browse.dgMemory, browse.btnOK)
                        browse.btnCancel.PerformClick()
                    End Sub)
        WithDialogs(Sub() main.mnuFind.PerformClick(),
                    Sub(f As Form)
                        Dim search = CType(f, frmSearch)
                        ' A subject word that no memory has leaves the result grid empty.
                        search.txtSubject.Text = "zzz"
                        search.btnFind.PerformClick()
                        tryOpen(search, search.dgMemory, search.btnOK)
                        search.btnCancel.PerformClick()
                    End Sub)
        ' The first value comes from the browse dialog and the second from the find dialog.
        Assert.Equal({True, True}, stayed)
        Close(main)
    End Sub

    <Fact>
    Public Sub ReopenedBrowseHighlightsOnlyTheRowOkOpens()
        Dim main = StartedMain()
        Store(main, #3/5/2024#, "Beach day")
        Store(main, #3/6/2024#, "Mountain hike")
        Dim highlighted As Boolean
        WithDialogs(Sub() main.mnuFileOpen.PerformClick(),
                    Sub(f As Form)
                        Dim grid = CType(f, frmBrowse).dgMemory
                        ' The cell at row 1, column 2 is in the second row, which is Mountain
                        ' hike.
                        Dim cell = grid.GetCellBounds(1, 2)
                        ' OnMouseDown is Protected, so the left click 5 pixels inside the cell is
                        ' sent through reflection.
                        GetType(MyDataGrid.RowSelectGrid).GetMethod("OnMouseDown", Hidden).Invoke(grid, {New MouseEventArgs(MouseButtons.Left, 1, cell.X + 5, cell.Y + 5, 0)})
                        CType(f, frmBrowse).btnOK.PerformClick()
                    End Sub)
        Assert.Equal("Mountain hike", main.txtSubject.Text)
        WithDialogs(Sub() main.mnuFileOpen.PerformClick(),
                    Sub(f As Form)
                        ' The reopened dialog is checked for whether row 1 is still highlighted.
                        highlighted = CType(f, frmBrowse).dgMemory.IsSelected(1)
                        CType(f, frmBrowse).btnOK.PerformClick()
                    End Sub)
        Assert.False(highlighted)
        ' OK then opens row 0, Beach day, so the highlight and the row OK opens agree.
        Assert.Equal("Beach day", main.txtSubject.Text)
        Close(main)
    End Sub

    <Fact>
    Public Sub SearchByDraftFlagDateRangeTitleWordsAndTextWords()
        Dim main = StartedMain()
        Store(main, #3/5/2024#, "Beach trip", "sand and sun", draft:=True)
        Store(main, #3/6/2024#, "Mountain trip", "deep snow")
        Store(main, #4/1/2024#, "Beach party", "music")
        Dim found As New List(Of String)
        WithDialogs(Sub() main.mnuFind.PerformClick(),
                    Sub(f As Form)
                        Dim search = CType(f, frmSearch)
                        Dim find = Sub()
                                       search.btnFind.PerformClick()
                                       found.Add(Listed())
                                   End Sub
                        ' Draft only gives Beach trip, and no-draft gives the other two.
                        search.rbDraft.Checked = True : find()
                        search.rbNoDraft.Checked = True : find()
                        search.rbAll.Checked = True
                        search.cbDataSearch.Checked = True
                        ' The dates are typed month first, and the range includes both ends, so
                        ' 3/5 and 3/6 give Beach trip and Mountain trip but not 4/1.
                        search.txtStartDate.Text = "3/5/2024" : search.txtEndDate.Text = "3/6/2024" : find()
                        ' The labels hold dates as the locale writes them, also day first.
                        Dim before = Threading.Thread.CurrentThread.CurrentCulture
                        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
                        Try
                            ' Under en-GB, ToShortDateString writes 05/03/2024, and this must
                            ' select the same two memories.
                            search.txtStartDate.Text = #3/5/2024#.ToShortDateString() : search.txtEndDate.Text = #3/6/2024#.ToShortDateString() : find()
                        Finally
                            ' The culture is restored even on failure, so later dates are written
                            ' as before.
                            Threading.Thread.CurrentThread.CurrentCulture = before
                        End Try
                        search.cbDataSearch.Checked = False
                        ' The words may come in any order and all must be in the subject: Beach
                        ' party lacks "trip", and Mountain trip lacks "beach".
                        search.txtSubject.Text = "trip beach" : find()
                        search.txtSubject.Clear()
                        search.txtInfo.Text = "snow" : find()
                        ' The last search found only Mountain trip, so OK opens it.
                        search.btnOK.PerformClick()
                    End Sub)
        Assert.Equal({"Beach trip", "Beach party,Mountain trip", "Beach trip,Mountain trip", "Beach trip,Mountain trip", "Beach trip", "Mountain trip"}, found)
        Assert.Equal("Mountain trip", main.txtSubject.Text)
        Close(main)
    End Sub

    <Fact>
    Public Sub PropertiesAreSavedAndReadBackAtTheNextStart()
        Dim main = StartedMain()
        WithDialogs(Sub() main.mnuConfigure.PerformClick(),
                    Sub(f As Form)
                        Dim props = CType(f, frmProperties)
                        props.nudOne.Value = 2 : props.nudTwo.Value = 5 : props.nudThree.Value = 9
                        props.lblPapercolor.BackColor = Color.FromArgb(10, 20, 30)
                        props.cbDraftDefault.Checked = True
                        props.btnClose.PerformClick()
                    End Sub)
        Close(main)
        ' The shared values are cleared so that the assertions below can only pass if the restart
        ' reads them back from storage.
        intPopulation2 = 0
        Papercolor = Color.Empty
        ' fresh:=False starts again on the same database file.
        main = StartedMain(fresh:=False)
        ' 5 comes from nudTwo and 9 from nudThree.
        Assert.Equal(5, intPopulation2)
        Assert.Equal(9, intPopulation3)
        ' The paper colour is applied as the background of the memory text.
        Assert.Equal(Color.FromArgb(10, 20, 30), main.txtInfo.BackColor)
        ' With the draft default on, the new memory shown at start is already marked as a draft.
        Assert.True(main.cbReview.Checked)
        Close(main)
    End Sub

    <Fact>
    Public Sub MemoryOfTheDayShowsARandomMemoryAndAnotherOne()
        Dim main = StartedMain()
        Store(main, #1/2/2020#, "Snow")
        Store(main, #7/8/2021#, "Sun")
        ' Picnic stays on screen unsaved while the dialog picks stored memories.
        main.mnuFileNew.PerformClick()
        main.txtSubject.Text = "Picnic"
        Dim shown As New List(Of String)
        WithDialogs(Sub() main.mnuRandomMemory.PerformClick(),
                    Sub(f As Form)
                        Dim day = CType(f, frmMemoryOfTheDay)
                        shown.Add(day.txtSubject.Text & " " & day.txtEnterDate.Text)
                        ' Another pick replaces the shown memory in the same dialog.
                        day.btnAnother.PerformClick()
                        shown.Add(day.txtSubject.Text & " " & day.txtEnterDate.Text)
                        day.Close()
                    End Sub)
        ' The first pick is never the first row, and another pick never repeats the last.
        Assert.Equal({"Sun " & #7/8/2021#.ToShortDateString(), "Snow " & #1/2/2020#.ToShortDateString()}, shown)
        ' The new memory on screen is then saved as a row of its own.
        main.mnuFileSave.PerformClick()
        Dim rows As New DataTable
        ' A VB statement cannot begin with New, so Call is needed to use the adapter without
        ' naming it.
        Call New OleDbDataAdapter(New OleDbCommand("select Subject from Memory order by Subject", cn)).Fill(rows)
        ' Three rows exist, so Picnic did not overwrite the memory the dialog showed.
        Assert.Equal("Picnic,Snow,Sun", String.Join(",", From r In rows.Rows.Cast(Of DataRow)() Select r(0)))
        Close(main)
    End Sub

    <Fact>
    Public Sub OnceStartShowsTheMemoryOfTheDayOnlyIfAskedAndCloses()
        Dim main = StartedMain()
        Store(main, Now, "Snow")
        Close(main)
        ' The built program is run under mono with the argument Once, from its own folder, so it
        ' finds the database the tests use.
        Dim program As New ProcessStartInfo("mono", "RememberWhen.exe Once")
        program.WorkingDirectory = Application.StartupPath
        program.UseShellExecute = False
        ' With the memory of the day off, the Once start must exit by itself within 60 seconds
        ' with code 0.
        Using once = Process.Start(program)
            Assert.True(once.WaitForExit(60000))
            Assert.Equal(0, once.ExitCode)
        End Using
        main = StartedMain(fresh:=False)
        WithDialogs(Sub() main.mnuConfigure.PerformClick(),
                    Sub(f As Form)
                        CType(f, frmProperties).cbShowMemoryLogin.Checked = True
                        CType(f, frmProperties).btnClose.PerformClick()
                    End Sub)
        Close(main)
        ' Now the memory of the day is shown first; closing it closes the program.
        Using once = Process.Start(program)
            ' xdotool waits for a window titled Memory of the day, moves the pointer into it, and
            ' after one second sends Alt+C to close it.
            Assert.True(Process.Start("xdotool", "search --sync --name ""Memory of the day"" mousemove --window %1 20 20 sleep 1 key alt+c").WaitForExit(60000))
            Assert.True(once.WaitForExit(60000))
            Assert.Equal(0, once.ExitCode)
        End Using
    End Sub

End Class
