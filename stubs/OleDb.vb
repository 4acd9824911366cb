' A stand-in for the Jet 4.0 OLE DB provider as System.Data.OleDb reaches it: the Jet engine can't be
' had here. These classes sit in the global namespace, so the program's lines bind to them before
' their Imports System.Data.OleDb, and they hand the work on to SQLite through Mono.Data.Sqlite: the
' file named by "Data source" is a SQLite database. They hold only what the program calls, and
' translate the Jet dialect its SQL uses: "select top N" and #m/d/yyyy# date literals; its ?
' parameters are bound by place, and True/False compare with Yes/No columns kept as 1/0.
' Dates are kept as text "yyyy-MM-dd HH:mm:ss", the form Mono.Data.Sqlite writes a DateTime in.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

''' <summary>Stand-in for System.Data.OleDb.OleDbType: the type of a parameter.</summary>
Public Enum OleDbType
    [Date] = DbType.DateTime
    VarChar = DbType.AnsiString
End Enum

''' <summary>Stand-in for System.Data.OleDb.OleDbConnection.</summary>
Public Class OleDbConnection
    Friend ReadOnly Connection As New SqliteConnection

    ''' <summary>
    ''' "Provider=...;Data source=path": the path's backslashes are read as folder separators. A
    ''' missing file is not made anew, so Open fails as Jet's does. Each main window sets it and
    ''' opens the file anew, so a file opened before is closed first.
    ''' </summary>
    Public WriteOnly Property ConnectionString() As String
        Set(ByVal value As String)
            Connection.Close()
            Dim given As New System.Data.Common.DbConnectionStringBuilder
            given.ConnectionString = value
            Dim builder As New SqliteConnectionStringBuilder
            builder.DataSource = CStr(given("Data source")).Replace("\"c, IO.Path.DirectorySeparatorChar)
            builder.FailIfMissing = True
            Connection.ConnectionString = builder.ConnectionString
        End Set
    End Property

    Public Sub Open()
        Connection.Open()
    End Sub
End Class

''' <summary>Stand-in for System.Data.OleDb.OleDbCommand.</summary>
Public Class OleDbCommand
    Friend ReadOnly Command As SqliteCommand

    Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
        Command = New SqliteCommand(JetToSqlite(cmdText), connection.Connection)
    End Sub

    Public WriteOnly Property CommandType() As CommandType
        Set(ByVal value As CommandType)
            Command.CommandType = value
        End Set
    End Property

    Public WriteOnly Property CommandTimeout() As Integer
        Set(ByVal value As Integer)
            Command.CommandTimeout = value
        End Set
    End Property

    Public ReadOnly Property Parameters() As OleDbParameterCollection
        Get
            Return New OleDbParameterCollection(Command.Parameters)
        End Get
    End Property

    Public Function ExecuteNonQuery() As Integer
        Return Command.ExecuteNonQuery()
    End Function

    Public Function ExecuteScalar() As Object
        Return Command.ExecuteScalar()
    End Function

    ''' <summary>
    ''' "select top N ..." becomes "select ... limit N", and a date literal #m/d/yyyy# (outside a
    ''' quoted text) becomes the text the dates are stored as.
    ''' </summary>
    Private Shared Function JetToSqlite(ByVal sql As String) As String
        Dim top As Match = Regex.Match(sql, "^\s*select\s+top\s+(\d+)\s", RegexOptions.IgnoreCase)
        If top.Success Then sql = "select " & sql.Substring(top.Length) & " limit " & top.Groups(1).Value
        Return Regex.Replace(sql, "'(?:[^']|'')*'|#([^#']*)#",
                             Function(m As Match) If(m.Groups(1).Success, "'" & Date.Parse(m.Groups(1).Value, CultureInfo.InvariantCulture).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "'", m.Value))
    End Function
End Class

''' <summary>
''' Stand-in for System.Data.OleDb.OleDbParameterCollection. Jet's parameters are positional ? marks,
''' each bound by its place in the list, whatever its name.
''' </summary>
Public Class OleDbParameterCollection
    Private ReadOnly Items As SqliteParameterCollection

    Friend Sub New(ByVal parameters As SqliteParameterCollection)
        Items = parameters
    End Sub

    Public Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType) As System.Data.Common.DbParameter
        Return Items.Add(Nothing, CType(oleDbType, DbType))
    End Function
End Class

''' <summary>Stand-in for System.Data.OleDb.OleDbDataAdapter.</summary>
Public Class OleDbDataAdapter
    Friend ReadOnly Adapter As SqliteDataAdapter

    Public Sub New(ByVal selectCommand As OleDbCommand)
        Adapter = New SqliteDataAdapter(selectCommand.Command)
    End Sub

    Public Function Fill(ByVal dataTable As DataTable) As Integer
        Return Adapter.Fill(dataTable)
    End Function

    ''' <summary>
    ''' Marks the key and autoincrement columns of the one table the select reads. A select over
    ''' several tables (a join) gets no marks: its rows may repeat a table's key.
    ''' </summary>
    Public Function FillSchema(ByVal dataTable As DataTable, ByVal schemaType As SchemaType) As DataTable
        Dim tables As New List(Of String)
        Using reader As SqliteDataReader = Adapter.SelectCommand.ExecuteReader(CommandBehavior.KeyInfo Or CommandBehavior.SchemaOnly)
            For Each column As DataRow In reader.GetSchemaTable().Rows
                Dim table As String = column("BaseTableName").ToString()
                If table <> "" AndAlso Not tables.Contains(table) Then tables.Add(table)
            Next
        End Using
        If tables.Count > 1 Then Return dataTable
        Return Adapter.FillSchema(dataTable, schemaType)
    End Function

    Public Function Update(ByVal dataTable As DataTable) As Integer
        Return Adapter.Update(dataTable)
    End Function
End Class

''' <summary>
''' Stand-in for System.Data.OleDb.OleDbCommandBuilder: makes the adapter's insert, update and
''' delete commands from its select command.
''' </summary>
Public Class OleDbCommandBuilder
    Private ReadOnly Builder As SqliteCommandBuilder

    Public Sub New(ByVal adapter As OleDbDataAdapter)
        Builder = New SqliteCommandBuilder(adapter.Adapter)
    End Sub
End Class
