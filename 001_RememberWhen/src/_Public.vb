Imports System.Data
Imports System.Data.OleDb

Module _Public
    ''' <summary>
    ''' Holds the text of the most recent statement; each data method below overwrites it before
    ''' building its command.
    ''' </summary>
    Public strSQL As String
    'Declare Connection Object and Initialize
    Public cn As New OleDbConnection
    Public DemoVersion As Boolean = True
    Public CriticalError As Boolean = False
    ''' <summary>
    ''' These are shared and replaced on every call, so an adapter or builder kept from an earlier
    ''' call is never the one a later method uses.
    ''' </summary>
    Public SQLCommand As OleDbCommand
    Public SQLAdapter As OleDbDataAdapter
    Public SQLCommandBuilder As OleDbCommandBuilder

    ''' <summary>
    ''' Each table is refilled by the Get methods, and each row field doubles as a loop variable.
    ''' PopulateTreeView and FillListBoxInfo iterate with these fields, so their values change
    ''' during those calls.
    ''' </summary>
    Public CategoryTable As DataTable
    Public CategoryRow As DataRow

    Public MemCatTable As DataTable
    Public MemCatRow As DataRow

    Public MemoryTable As DataTable
    Public MemoryRow As DataRow

    Public MemoryCountTable As DataTable
    Public MemoryCountRow As DataRow

    Public PropertiesTable As DataTable
    Public PropertiesRow As DataRow

    ''' <summary>
    ''' These form instances are created once, when the module is first used, and are then reused
    ''' for every open.
    ''' </summary>
    Public formCatAdd As New frmCatAdd
    Public formCatRename As New frmCatRename
    Public formCatDelete As New frmCatDelete

    ''' <summary>
    ''' These are built-in defaults; GetProperties replaces these colours and the counts below with
    ''' the values stored in the Properties row.
    ''' </summary>
    Public clrGadient1 As Color = Color.FromArgb(221, 236, 254)
    Public clrGadient2 As Color = Color.FromArgb(135, 173, 228)

    Public Papercolor As Color = Color.FromArgb(244, 243, 234)
    Public WorkspaceColor As Color = Color.FromArgb(234, 242, 234)

    Public CurrentMemory_ID As Int32
    ''' <summary>
    ''' These are parallel arrays: index i in both describes the same tree node. FillTreeInfo
    ''' rebuilds them, index 0 is the "All" root with ID 0, and SelectFullPath and SelectCategory_ID
    ''' read them.
    ''' </summary>
    Public MemCatCategory_Id() As Int32
    Public MemCatFullPath() As String

    Public clrPopulation1 As Color = Color.FromArgb(255, 225, 196)
    Public clrPopulation2 As Color = Color.FromArgb(255, 160, 66)
    Public clrPopulation3 As Color = Color.FromArgb(255, 128, 0)

    Public clrLabelFont As Color = Color.FromArgb(25, 25, 112)
    Public clrPaperFont As Color = Color.FromArgb(0, 0, 0)
    Public clrWorkSpaceFont As Color = Color.FromArgb(25, 25, 112)

    Public intPopulation1 As Int32 = 1
    Public intPopulation2 As Int32 = 2
    Public intPopulation3 As Int32 = 3

    Public DataBasePath As String
    Public PicturePath As String

    Public RWCDKey As String
    Public SpellCheckLanuage As String

    ''' <summary>
    ''' PicturePath ends in a backslash so a file name can be appended directly.
    ''' </summary>
    Public Sub GetPaths()
        DataBasePath = Application.StartupPath & "\MyMemory.mdb"
        PicturePath = Application.StartupPath & "\"
    End Sub
    ''' <summary>
    ''' DBNull maps to 0; any other value goes through CLng, which throws if it is not numeric.
    ''' </summary>
    Public Function GetRowLong(ByRef locDataRow As DataRow, ByVal Field As String) As Long
        If locDataRow.IsNull(Field) Then
            GetRowLong = 0
        Else
            GetRowLong = CLng(locDataRow.Item(Field))
        End If

    End Function
    ''' <summary>
    ''' DBNull maps to the empty string instead of throwing.
    ''' </summary>
    Public Function GetRowString(ByRef locDataRow As DataRow, ByVal Field As String) As String
        If locDataRow.IsNull(Field) Then
            GetRowString = ""
        Else
            GetRowString = CStr(locDataRow.Item(Field))
        End If

    End Function

    ''' <summary>
    ''' Focus is only requested when the control can take it, such as when it is visible and
    ''' enabled.
    ''' </summary>
    Public Sub ControlSetFocus(ByVal control As System.Windows.Forms.Control)

        If control.CanFocus Then control.Focus()

    End Sub
    
    ''' <summary>
    ''' Needs MemCatTable loaded by GetMemCat or GetMemCatByCategory, and the path arrays built by
    ''' FillTreeInfo. The parameter is untyped, so the calls are late bound.
    ''' </summary>
    Public Sub FillListBoxInfo(ByRef ListBox)

        ListBox.BeginUpdate()

        ListBox.Items.Clear()

        For Each MemCatRow In MemCatTable.Rows
            ' A row marked Deleted cannot have its fields read, so it is skipped.
            If MemCatRow.RowState <> DataRowState.Deleted Then
                ' Paths begin with "All\", so Substring(4) turns "All\Trips\Summer" into
                ' "Trips\Summer". The length test drops unknown IDs (empty path) and the bare root
                ' "All".
                If SelectFullPath(GetRowLong(MemCatRow, "Category_ID")).Length > 4 Then
                    ListBox.Items.Add(SelectFullPath(GetRowLong(MemCatRow, "Category_ID")).Substring(4))
                End If
            End If
        Next

        ListBox.EndUpdate()
    End Sub

    ''' <summary>
    ''' Scans linearly and returns the last match, or "" if the ID is absent. It throws if
    ''' FillTreeInfo has not yet created the arrays.
    ''' </summary>
    Public Function SelectFullPath(Category_ID As Integer) As String
        Dim i As Integer
        Dim varCat As String = ""
        For i = 0 To MemCatCategory_Id.GetUpperBound(0)
            If MemCatCategory_Id(i) = Category_ID Then
                varCat = MemCatFullPath(i)
            End If
        Next i

        SelectFullPath = varCat
    End Function

    ''' <summary>
    ''' Returns 0 when the path is not found, which is also the root's ID.
    ''' </summary>
    Public Function SelectCategory_ID(FullPath As String) As Integer
        Dim i As Integer
        Dim varCat As Integer = 0
        For i = 0 To MemCatFullPath.GetUpperBound(0)
            If MemCatFullPath(i) = FullPath Then
                varCat = MemCatCategory_Id(i)
            End If
        Next i

        SelectCategory_ID = varCat
    End Function


    ''' <summary>
    ''' Clears the tree, adds the "All" root tagged 0, resets the path arrays to that one entry, and
    ''' then loads categories depth-first beneath parent 0. Categories whose Parent_ID chain never
    ''' reaches 0 are not shown.
    ''' </summary>
    Public Sub FillTreeInfo(ByRef TreeView)
        TreeView.BeginUpdate()

        TreeView.Nodes.Clear()
        TreeView.Nodes.Add(New TreeNode("All"))

        Dim rootNode As New TreeNode

        With TreeView
            rootNode = .Nodes(0)
            rootNode.ImageIndex = -1
            rootNode.SelectedImageIndex = -1
            rootNode.Tag = 0
            ReDim MemCatCategory_Id(0)
            ReDim MemCatFullPath(0)
            ' The root has no parent, so its FullPath is just "All".
            MemCatCategory_Id(0) = rootNode.Tag
            MemCatFullPath(0) = rootNode.FullPath
            PopulateTreeView(0, rootNode)
        End With

        ' The tree is expanded only after EndUpdate, once every node exists.
        TreeView.EndUpdate()
        rootNode.ExpandAll()
    End Sub

    ''' <summary>
    ''' Runs one query per tree level and then recurses into each child. Siblings are ordered by
    ''' Info, so the arrays are filled in depth-first, alphabetical order.
    ''' </summary>
    Private Sub PopulateTreeView(ByVal inParentID As Integer, ByRef inTreeNode As TreeNode)
        strSQL = "select * from Category Where Parent_ID = " & inParentID.ToString & " Order By Info"
        SQLCommand = New OleDbCommand(strSQL, cn)
        SQLCommand.CommandType = CommandType.Text
        SQLCommand.CommandTimeout = 300
        SQLAdapter = New OleDbDataAdapter(SQLCommand)
        CategoryTable = New DataTable("Category")
        SQLAdapter.Fill(CategoryTable)

        Dim trvIconNode As TreeNode
        For Each CategoryRow In CategoryTable.Rows
            trvIconNode = New TreeNode(GetRowString(CategoryRow, "Info"))
            trvIconNode.ImageIndex = GetRowLong(CategoryRow, "IconID")
            trvIconNode.SelectedImageIndex = GetRowLong(CategoryRow, "IconID")
            trvIconNode.Tag = GetRowLong(CategoryRow, "Category_ID")

            inTreeNode.Nodes.Add(trvIconNode)
            ' Grows each array by one. A length of 3 (indices 0 to 2) becomes ReDim (3), a length
            ' of 4, and the new slot 3 is filled next.
            ReDim Preserve MemCatCategory_Id(MemCatCategory_Id.GetLength(0))
            ReDim Preserve MemCatFullPath(MemCatFullPath.GetLength(0))
            MemCatCategory_Id(MemCatCategory_Id.GetUpperBound(0)) = CInt(trvIconNode.Tag)
            ' FullPath is read only after the node has been added, because a node that is not in a
            ' TreeView cannot report its path.
            MemCatFullPath(MemCatFullPath.GetUpperBound(0)) = trvIconNode.FullPath

            ' The first column is used as the category's ID. It is read before recursing because
            ' the recursive call reassigns CategoryTable and CategoryRow. The For Each loop keeps
            ' enumerating the table it started with.
            PopulateTreeView(CategoryRow(0), trvIconNode)
        Next
    End Sub

    ''' <summary>
    ''' Loads the whole Category table, appends a row without setting Category_ID, inserts it
    ''' through a command builder, and rebuilds the tree so the arrays include the new node.
    ''' </summary>
    Public Sub AddCategory(ByVal Info As String, ByVal ImageIndex As Integer, ByVal Parent_ID As Integer, ByRef TreeView As Object)
        strSQL = "select * from Category"
        SQLCommand = New OleDbCommand(strSQL, cn)
        SQLCommand.CommandType = CommandType.Text
        SQLCommand.CommandTimeout = 300
        SQLAdapter = New OleDbDataAdapter(SQLCommand)
        CategoryTable = New DataTable("Category")
        SQLAdapter.Fill(CategoryTable)
        ' FillSchema supplies the key information that the command builder needs to generate its
        ' statements.
        SQLAdapter.FillSchema(CategoryTable, SchemaType.Mapped)
        CategoryRow = CategoryTable.NewRow
        CategoryRow.Item("Info") = Info
        CategoryRow.Item("IconID") = ImageIndex
        CategoryRow.Item("Parent_ID") = Parent_ID

        CategoryTable.Rows.Add(CategoryRow)

        ' The builder attaches to a fresh adapter over the same select; Update then sends only the
        ' rows added or changed since the fill.
        SQLAdapter = New OleDbDataAdapter(SQLCommand)
        SQLCommandBuilder = New OleDbCommandBuilder(SQLAdapter)
        SQLAdapter.Update(CategoryTable)
        FillTreeInfo(TreeView)
    End Sub
    ''' <summary>
    ''' Expects exactly one row. Rows(0) throws when the ID is not present.
    ''' </summary>
    Public Sub RenameCategory(ByVal Info As String, ByVal ImageIndex As Integer, ByVal Category_ID As Integer, ByRef TreeView As Object)
        strSQL = "select * from Category Where Category_ID = " & Category_ID.ToString
        SQLCommand = New OleDbCommand(strSQL, cn)
        SQLCommand.CommandType = CommandType.Text
        SQLCommand.CommandTimeout = 300
        SQLAdapter = New OleDbDataAdapter(SQLCommand)
        CategoryTable = New DataTable("Category")
        SQLAdapter.Fill(CategoryTable)
        SQLAdapter.FillSchema(CategoryTable, SchemaType.Mapped)
        CategoryRow = CategoryTable.Rows(0)
        CategoryRow.Item("Info") = Info
        CategoryRow.Item("IconID") = ImageIndex

        SQLAdapter = New OleDbDataAdapter(SQLCommand)
        SQLCommandBuilder = New OleDbCommandBuilder(SQLAdapter)
        SQLAdapter.Update(CategoryTable)
        FillTreeInfo(TreeView)
    End Sub
    ''' <summary>
    ''' Writes Parent_ID directly, so the category moves with its whole subtree, since children
    ''' point at it by their own Parent_ID. The connection must already be open.
    ''' </summary>
    Public Sub SetCategoryParent(ByVal Parent_ID As Integer, ByVal Category_ID As Integer, ByRef TreeView As Object)
        strSQL = "Update Category SET Parent_ID = " & Parent_ID.ToString & " Where Category_ID = " & Category_ID.ToString
        SQLCommand = New OleDbCommand(strSQL, cn)
        SQLCommand.CommandType = CommandType.Text
        SQLCommand.CommandTimeout = 300
        SQLCommand.ExecuteNonQuery()

        FillTreeInfo(TreeView)
    End Sub

    ''' <summary>
    ''' Removes only this row, and does not refresh the tree. Child categories and MemCat links are
    ''' not touched here, and children left pointing at the removed ID no longer appear under the
    ''' root.
    ''' </summary>
    Public Sub DeleteCategory(ByVal Category_ID As Integer)
        strSQL = "select * from Category Where Category_ID = " & Category_ID.ToString
        SQLCommand = New OleDbCommand(strSQL, cn)
        SQLCommand.CommandType = CommandType.Text
        SQLCommand.CommandTimeout = 300
        SQLAdapter = New OleDbDataAdapter(SQLCommand)
        CategoryTable = New DataTable("Category")
        SQLAdapter.Fill(CategoryTable)
        SQLAdapter.FillSchema(CategoryTable, SchemaType.Mapped)
        ' Delete only marks the row; the following Update sends the DELETE.
        CategoryTable.Rows(0).Delete()

        SQLAdapter = New OleDbDataAdapter(SQLCommand)
        SQLCommandBuilder = New OleDbCommandBuilder(SQLAdapter)
        SQLAdapter.Update(CategoryTable)
    End Sub

    ''' <summary>
    ''' The loaded links are meant to be edited in MemCatTable and written back with SetMemCat.
    ''' </summary>
    Public Sub GetMemCat(ByVal Memory_ID As Integer)
        strSQL = "select * from MemCat Where Memory_ID = " & Memory_ID.ToString & " Order By Category_ID"
        SQLCommand = New OleDbCommand(strSQL, cn)
        SQLCommand.CommandType = CommandType.Text
        SQLCommand.CommandTimeout = 300
        SQLAdapter = New OleDbDataAdapter(SQLCommand)
        MemCatTable = New DataTable("MemCat")
        SQLAdapter.Fill(MemCatTable)
        SQLAdapter.FillSchema(MemCatTable, SchemaType.Mapped)
    End Sub
    Public Sub GetMemCatByCategory(ByVal Category_ID As Integer)
        strSQL = "select * from MemCat Where Category_ID = " & Category_ID.ToString
        SQLCommand = New OleDbCommand(strSQL, cn)
        SQLCommand.CommandType = CommandType.Text
        SQLCommand.CommandTimeout = 300
        SQLAdapter = New OleDbDataAdapter(SQLCommand)
        MemCatTable = New DataTable("MemCat")
        SQLAdapter.Fill(MemCatTable)
        SQLAdapter.FillSchema(MemCatTable, SchemaType.Mapped)

    End Sub
    ''' <summary>
    ''' The Memory_ID = 0 select gives the command builder only the table's shape. Update then
    ''' applies MemCatTable's pending inserts, edits and deletes. No value is assigned, so the
    ''' function returns 0.
    ''' </summary>
    Public Function SetMemCat() As Integer
        strSQL = "select * from MemCat Where Memory_ID = 0 Order By Category_ID"
        SQLCommand = New OleDbCommand(strSQL, cn)
        SQLCommand.CommandType = CommandType.Text
        SQLCommand.CommandTimeout = 300
        SQLAdapter = New OleDbDataAdapter(SQLCommand)
        SQLCommandBuilder = New OleDbCommandBuilder(SQLAdapter)
        SQLAdapter.Update(MemCatTable)
    End Function

    Public Sub GetMemory(ByVal Memory_ID As Integer)
        strSQL = "select * from Memory Where Memory_ID = " & Memory_ID.ToString
        SQLCommand = New OleDbCommand(strSQL, cn)
        SQLCommand.CommandType = CommandType.Text
        SQLCommand.CommandTimeout = 300
        SQLAdapter = New OleDbDataAdapter(SQLCommand)
        MemoryTable = New DataTable("Memory")
        SQLAdapter.Fill(MemoryTable)
        SQLAdapter.FillSchema(MemoryTable, SchemaType.Mapped)
    End Sub
    ''' <summary>
    ''' Writes MemoryTable's pending changes. A failure is shown to the user and is rethrown only
    ''' when SetID is set. With SetID the result is the largest Memory_ID after the save; otherwise
    ''' it is 0.
    ''' </summary>
    Public Function SetMemory(ByVal SetID As Boolean) As Integer
        strSQL = "select * from Memory Where Memory_ID = 0"
        SQLCommand = New OleDbCommand(strSQL, cn)
        SQLCommand.CommandType = CommandType.Text
        SQLCommand.CommandTimeout = 300
        SQLAdapter = New OleDbDataAdapter(SQLCommand)
        SQLCommandBuilder = New OleDbCommandBuilder(SQLAdapter)
        Try
            SQLAdapter.Update(MemoryTable)
        Catch exc As Exception
            MessageBox.Show(exc.ToString)
            ' A new memory that was not stored has no ID, and must not take the largest one.
            If SetID Then Throw
        End Try
        ' Reruns the shape query, so the connection must be open here.
        SQLCommand.ExecuteNonQuery()
        If SetID Then
            ' This takes the new row's ID to be the largest one in the table.
            strSQL = "select max(Memory_ID) from Memory"
            Dim command As New OleDbCommand(strSQL, cn)
            Dim reader As String = CStr(command.ExecuteScalar)
            SetMemory = CInt(reader)
        End If
    End Function
    Public Sub GetMemoryByCat(ByVal Category_ID As Integer)
        ' ID 0 is the "All" root, so no join is made and every memory is listed.
        If Category_ID = 0 Then
            strSQL = "select Memory.Memory_ID,Memory.MemoryDate,Memory.Review,Memory.Subject from Memory"
        Else
            strSQL = "select Memory.Memory_ID,Memory.MemoryDate,Memory.Review,Memory.Subject from Memory,MemCat Where MemCat.Category_ID = " & Category_ID.ToString & " and Memory.Memory_ID = MemCat.Memory_ID"
        End If

        SQLCommand = New OleDbCommand(strSQL, cn)
        SQLCommand.CommandType = CommandType.Text
        SQLCommand.CommandTimeout = 300
        SQLAdapter = New OleDbDataAdapter(SQLCommand)
        MemoryTable = New DataTable("Memory")
        SQLAdapter.Fill(MemoryTable)
        SQLAdapter.FillSchema(MemoryTable, SchemaType.Mapped)

    End Sub
    ''' <summary>
    ''' Keeps the memories linked to every category in the array. Rows are fetched with OR and
    ''' ordered by memory, then all but the n-th row of each memory are marked Deleted. Rows are
    ''' only marked, so readers must skip Deleted rows.
    ''' </summary>
    Public Sub GetMemoryByManyCats(ByRef arrCategory_ID As System.Array)
        Dim i As Int32
        Dim strWhere As String
        ' strWhere starts as Nothing, which concatenates as "". For {3,7} this yields
        ' "MemCat.Category_ID = 3 or MemCat.Category_ID = 7".
        For i = 0 To arrCategory_ID.GetUpperBound(0)
            strWhere = strWhere & "MemCat.Category_ID = " & arrCategory_ID(i).ToString
            If i <> arrCategory_ID.GetUpperBound(0) Then
                strWhere = strWhere & " or "
            End If
        Next
        strSQL = "select Memory.Memory_ID,Memory.MemoryDate,Memory.Review,Memory.Subject,MemCat.Category_ID " _
               & "from Memory,MemCat Where Memory.Memory_ID = MemCat.Memory_ID and (" _
               & strWhere & ") order by Memory.Memory_ID"
        SQLCommand = New OleDbCommand(strSQL, cn)
        SQLCommand.CommandType = CommandType.Text
        SQLCommand.CommandTimeout = 300
        SQLAdapter = New OleDbDataAdapter(SQLCommand)
        MemoryTable = New DataTable("Memory")
        SQLAdapter.Fill(MemoryTable)
        SQLAdapter.FillSchema(MemoryTable, SchemaType.Mapped)
        Dim Memory_ID As Int32
        ' Trace for {3,7} (upper bound 1). Memory 5 has rows for 3 and 7: the first is deleted and
        ' sets i = 1, and the second is kept because i equals 1. Memory 6 has only a row for 3,
        ' which is deleted. With a single category, the first row is kept and any repeat is
        ' deleted.
        For Each MemoryRow In MemoryTable.Rows
            If Memory_ID = MemoryRow.Item("Memory_ID") Then
                If i <> arrCategory_ID.GetUpperBound(0) Then MemoryRow.Delete()
                i = i + 1
            Else
                i = 1
                Memory_ID = MemoryRow.Item("Memory_ID")
                If arrCategory_ID.GetUpperBound(0) <> 0 Then MemoryRow.Delete()
            End If
        Next
    End Sub

    ''' <summary>
    ''' WhereStr is inserted verbatim, typically built with AddToWhere. An empty string lists every
    ''' memory. Results are ordered by date.
    ''' </summary>
    Public Sub FindMemories(ByVal WhereStr As String)
        If WhereStr = "" Then
            strSQL = "select Memory.Memory_ID,Memory.MemoryDate,Memory.Review,Memory.Subject from Memory order by MemoryDate"
        Else
            strSQL = "select Memory.Memory_ID,Memory.MemoryDate,Memory.Review,Memory.Subject from Memory Where " & WhereStr & " order by MemoryDate"
        End If

        SQLCommand = New OleDbCommand(strSQL, cn)
        SQLCommand.CommandType = CommandType.Text
        SQLCommand.CommandTimeout = 300
        SQLAdapter = New OleDbDataAdapter(SQLCommand)
        MemoryTable = New DataTable("Memory")
        SQLAdapter.Fill(MemoryTable)
        SQLAdapter.FillSchema(MemoryTable, SchemaType.Mapped)
    End Sub

    ''' <summary>
    ''' Counts memories per distinct MemoryDate within the year from 1 January to 31 December. Year
    ''' must convert with CInt or it throws.
    ''' </summary>
    Public Sub CountMemories(ByVal Year As String)
        strSQL = "SELECT Count(Memory.Memory_ID) AS CountOfMemory_ID, Memory.MemoryDate FROM Memory where MemoryDate >= ? And MemoryDate <= ? GROUP BY Memory.MemoryDate"
        SQLCommand = New OleDbCommand(strSQL, cn)
        SQLCommand.CommandType = CommandType.Text
        SQLCommand.CommandTimeout = 300
        ' OleDb binds "?" markers by position, not by name, so these two parameters must be added
        ' in this order.
        SQLCommand.Parameters.Add("@FromDate", OleDbType.Date).Value = New Date(CInt(Year), 1, 1)
        SQLCommand.Parameters.Add("@ToDate", OleDbType.Date).Value = New Date(CInt(Year), 12, 31)
        SQLAdapter = New OleDbDataAdapter(SQLCommand)
        MemoryCountTable = New DataTable("Memory")
        SQLAdapter.Fill(MemoryCountTable)
        SQLAdapter.FillSchema(MemoryCountTable, SchemaType.Mapped)
    End Sub
    Public Sub GetListOfAllMemories()

        strSQL = "select Memory.Memory_ID from Memory "


        SQLCommand = New OleDbCommand(strSQL, cn)
        SQLCommand.CommandType = CommandType.Text
        SQLCommand.CommandTimeout = 300
        SQLAdapter = New OleDbDataAdapter(SQLCommand)
        MemoryTable = New DataTable("Memory")
        SQLAdapter.Fill(MemoryTable)
        SQLAdapter.FillSchema(MemoryTable, SchemaType.Mapped)
    End Sub
    ''' <summary>
    ''' At most five rows are fetched, and the result is True only when five come back, meaning at
    ''' least five memories exist.
    ''' </summary>
    Public Function Is10Memories() As Boolean

        strSQL = "select top 5 Memory.Memory_ID from Memory "
        SQLCommand = New OleDbCommand(strSQL, cn)
        SQLCommand.CommandType = CommandType.Text
        SQLCommand.CommandTimeout = 300
        SQLAdapter = New OleDbDataAdapter(SQLCommand)
        Dim dtbTable As New DataTable("Memory")
        SQLAdapter.Fill(dtbTable)
        SQLAdapter.FillSchema(dtbTable, SchemaType.Mapped)
        If dtbTable.Rows.Count > 4 Then
            Is10Memories = True
        Else
            Is10Memories = False
        End If
    End Function

    ''' <summary>
    ''' Reads the single settings row whose key is the string '100'. Rows(0) throws if that row is
    ''' missing. Each colour component must be 0 to 255 or Color.FromArgb throws.
    ''' </summary>
    Public Sub GetProperties()
        strSQL = "select * from Properties Where Properties_ID = '100'"
        SQLCommand = New OleDbCommand(strSQL, cn)
        SQLCommand.CommandType = CommandType.Text
        SQLCommand.CommandTimeout = 300
        SQLAdapter = New OleDbDataAdapter(SQLCommand)
        PropertiesTable = New DataTable("Properties")
        SQLAdapter.Fill(PropertiesTable)
        SQLAdapter.FillSchema(PropertiesTable, SchemaType.Mapped)
        PropertiesRow = PropertiesTable.Rows(0)

        clrPopulation1 = Color.FromArgb(PropertiesRow("ColorOneR"), PropertiesRow("ColorOneG"), PropertiesRow("ColorOneB"))
        clrPopulation2 = Color.FromArgb(PropertiesRow("ColorTwoR"), PropertiesRow("ColorTwoG"), PropertiesRow("ColorTwoB"))
        clrPopulation3 = Color.FromArgb(PropertiesRow("ColorThreeR"), PropertiesRow("ColorThreeG"), PropertiesRow("ColorThreeB"))

        clrGadient1 = Color.FromArgb(PropertiesRow("ColorGradient1R"), PropertiesRow("ColorGradient1G"), PropertiesRow("ColorGradient1B"))
        clrGadient2 = Color.FromArgb(PropertiesRow("ColorGradient2R"), PropertiesRow("ColorGradient2G"), PropertiesRow("ColorGradient2B"))

        Papercolor = Color.FromArgb(PropertiesRow("ColorPaperR"), PropertiesRow("ColorPaperG"), PropertiesRow("ColorPaperB"))
        WorkspaceColor = Color.FromArgb(PropertiesRow("ColorWorkspaceR"), PropertiesRow("ColorWorkspaceG"), PropertiesRow("ColorWorkspaceB"))

        clrLabelFont = Color.FromArgb(PropertiesRow("ColorLabelFontR"), PropertiesRow("ColorLabelFontG"), PropertiesRow("ColorLabelFontB"))
        clrPaperFont = Color.FromArgb(PropertiesRow("ColorPaperFontR"), PropertiesRow("ColorPaperFontG"), PropertiesRow("ColorPaperFontB"))
        clrWorkSpaceFont = Color.FromArgb(PropertiesRow("ColorWorkspaceFontR"), PropertiesRow("ColorWorkspaceFontG"), PropertiesRow("ColorWorkspaceFontB"))

        intPopulation1 = PropertiesRow("CountOne")
        intPopulation2 = PropertiesRow("CountTwo")
        intPopulation3 = PropertiesRow("CountThree")

        SpellCheckLanuage = PropertiesRow("SpellCheckLanguage")

    End Sub
    ''' <summary>
    ''' Saves edits made to PropertiesRow in the loaded PropertiesTable, then reruns the select, so
    ''' the connection must be open. No value is assigned, so the function returns 0.
    ''' </summary>
    Public Function SetProperties() As Integer
        strSQL = "select * from Properties Where Properties_ID = '100'"
        SQLCommand = New OleDbCommand(strSQL, cn)
        SQLCommand.CommandType = CommandType.Text
        SQLCommand.CommandTimeout = 300
        SQLAdapter = New OleDbDataAdapter(SQLCommand)
        SQLCommandBuilder = New OleDbCommandBuilder(SQLAdapter)
        SQLAdapter.Update(PropertiesTable)
        SQLCommand.ExecuteNonQuery()
    End Function

    ''' <summary>
    ''' ("", "B") gives "B", and ("A", "B") gives "A and B".
    ''' </summary>
    Public Function AddToWhere(ByVal strWhere As String, ByVal NewWhere As String) As String
        If strWhere = "" Then
            AddToWhere = NewWhere
        Else
            AddToWhere = strWhere & " and " & NewWhere
        End If
    End Function

    ''' <summary>
    ''' Returns field number byNumber (zero-based) of a separated record. A separator between double
    ''' quotes does not split a field, and the quotes are kept in the result. For x,"y,z",w with ','
    ''' field 1 is "y,z" including its quotes. A field past the end returns "".
    ''' </summary>
    Public Function ParseField(ByVal strRecord As String, ByVal byNumber As Integer, ByVal Seperator As Char) As String
        ' An empty record must return early, since Chars(0) below would throw.
        If strRecord = "" Then
            ParseField = ""
            Exit Function
        End If
        Dim ndx, fld As Integer
        Dim stg As String
        Dim Quote As Boolean
        Dim RecordLenght As Integer
        RecordLenght = strRecord.Length
        fld = 0
        ndx = 0
        Quote = False
        ' Counts unquoted separators until the wanted field starts. The scan stops before the last
        ' character, so ndx is always a valid index afterwards.
        While (ndx < (RecordLenght - 1)) And (fld < byNumber)


            If strRecord.Chars(ndx) = Chr(34) Then
                Quote = Not (Quote)
            End If
            If (Not Quote) And (strRecord.Chars(ndx) = Seperator) Then
                fld = fld + 1
            End If
            ndx = ndx + 1
        End While
        ' A field that opens with a quote starts in quoted mode, so its inner separators are
        ' copied.
        If strRecord.Chars(ndx) = Chr(34) Then
            Quote = True
        Else
            Quote = False
        End If
        If fld = byNumber Then
            stg = ""
            ' Copies characters up to the next unquoted separator. Each newly reached character is
            ' tested for a quote before the next test, so a closing quote ends quoted mode.
            While (ndx < (RecordLenght - 1)) And (Quote Or (strRecord.Chars(ndx) <> Seperator))
                stg = stg & strRecord.Chars(ndx)
                ndx = ndx + 1
                If strRecord.Chars(ndx) = Chr(34) Then

                    Quote = Not (Quote)
                End If
            End While
            ' The loop never copies the final character, so it is appended here when the field
            ' runs to the end of the record. For "a,b" field 1 this yields "b".
            If (ndx = RecordLenght - 1) And (strRecord.Chars(ndx) <> Seperator) Then
                stg = stg & strRecord.Chars(ndx)
            End If
            ParseField = stg
        Else
            ParseField = ""
        End If
    End Function


End Module
