' Main window of the program, holding the designer-declared controls, the startup sequence and the
' shared state of the form. The constructor first builds the controls, then resolves paths, opens
' the OLE DB connection to the Access database file, reads properties and points the spell-checker
' dictionary at a DIC folder under the startup directory. Any exception in that sequence produces
' one error box and sets CriticalError instead of being thrown, so the form is still constructed.
' Child dialog forms are created once with each frmMain instance. Integer, Stack and Boolean
' fields hold state that the form's other members share.
Imports KMMenuDesignerComponent.KMMenuDesignerComponent
''' http://www.codeproject.com/cs/menu/menudesigner.asp
Imports System.Data.OleDb

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code"
    ' Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the form's other members bind to these controls' events,
    ''' and Friend makes the controls reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents btnMoveRight As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnMoveLeft As System.Windows.Forms.Button
    Friend WithEvents btnFontBold As System.Windows.Forms.Button
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents btnFontItalic As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnFontUnderline As System.Windows.Forms.Button
    Friend WithEvents btnBullet As System.Windows.Forms.Button
    Friend WithEvents btnFont As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnJustRight As System.Windows.Forms.Button
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents btnJustCenter As System.Windows.Forms.Button
    Friend WithEvents lbMemCat As System.Windows.Forms.ListBox
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents btnJustLeft As System.Windows.Forms.Button
    Friend WithEvents ListBoxMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents TreeMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents btnImgae As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents btnHyperLink As System.Windows.Forms.Button
    Friend WithEvents mnuInsert As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFormat As System.Windows.Forms.MenuItem
    Friend WithEvents mnuInsertPicture As System.Windows.Forms.MenuItem
    Friend WithEvents mnuInsertHyperlink As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditDelete As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFormatFont As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFormatBold As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFormatItalic As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFormatUnderlin As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFormatBullets As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditPaste As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFormatMoveLeft As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFormatMoveRight As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditCopy As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFormatAlignLeft As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditCut As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFormatAlignRight As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFormatAlignCenter As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem29 As System.Windows.Forms.MenuItem
    Friend WithEvents btnCalendar As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents mnuEditUndo As System.Windows.Forms.MenuItem
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents mnuEdit As System.Windows.Forms.MenuItem
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents mnuPageSetup As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileExit As System.Windows.Forms.MenuItem
    Friend WithEvents txtInfo As RichTextBoxEx
    Friend WithEvents mnuFileDelete As System.Windows.Forms.MenuItem
    Friend WithEvents txtEnterDate As System.Windows.Forms.Label
    Friend WithEvents mnuPrintPreview As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem23 As System.Windows.Forms.MenuItem
    Friend WithEvents txtSubject As System.Windows.Forms.TextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents mnuFileSave As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPrint As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSearch As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileOpen As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileNew As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCalendarView As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFind As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents cbReview As System.Windows.Forms.CheckBox
    Friend WithEvents btnDate As System.Windows.Forms.Button
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents mnuContents As System.Windows.Forms.MenuItem
    Friend WithEvents btnOpen As System.Windows.Forms.Button
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents mnuRandomMemory As System.Windows.Forms.MenuItem
    Friend WithEvents btnCut As System.Windows.Forms.Button
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents btnPaste As System.Windows.Forms.Button
    Friend WithEvents mnuBrowse As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCategoryRemoveAll As System.Windows.Forms.MenuItem
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents mnuCategoryRemove As System.Windows.Forms.MenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents mnuCategorySelectAll As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCategorySelect As System.Windows.Forms.MenuItem
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents mnuCategoryRename As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCategoryDelete As System.Windows.Forms.MenuItem
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents mnuCategoryAdd As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditPersonalDic As System.Windows.Forms.MenuItem
    Friend WithEvents mnuConfigure As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents btnSpellCheck As System.Windows.Forms.Button
    ''' <summary>
    ''' Two Spelling components and one WordDictionary are declared, but the constructor configures
    ''' only WordDictionary1.
    ''' </summary>
    Friend WithEvents Spelling2 As NetSpell.SpellChecker.Spelling
    Friend WithEvents KmMenuSkinner1 As KMMenuDesignerComponent.KMMenuDesignerComponent.KMMenuSkinner
    Friend WithEvents Spelling1 As NetSpell.SpellChecker.Spelling
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents WordDictionary1 As NetSpell.SpellChecker.Dictionary.WordDictionary
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents cbDateUncertain As System.Windows.Forms.CheckBox
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSpellChecker As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditRedo As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTools As System.Windows.Forms.MenuItem
    Friend WithEvents mnuUpdate As System.Windows.Forms.MenuItem


    ''' <summary>
    ''' The order matters: InitializeComponent must run before WordDictionary1 is touched, because
    ''' that field is Nothing until the designer code creates it. GetPaths runs before the
    ''' connection string is built, because DataBasePath is read there.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call

        'Read Foldernames for Datafiles and Graphics and - if running from VSS
        'for executables inclusive
        'When DataBasePath is like "..\MyMemory.mdb"
        '....it is assumed we are running from VSS, and we need small adjustion
        'glGetPaths sets static CriticalError
        'with errormessge in text
        GetPaths()

        'Do we have access to Data?
        Try
            ' DataBasePath is appended directly after "Data source=", so the path text becomes
            ' part of the connection string exactly as it stands.
            cn.ConnectionString = _
                "Provider=Microsoft.Jet.OLEDB.4.0;Data source=" & DataBasePath
            ' If Open throws, GetProperties and the dictionary setup are skipped, because control
            ' jumps straight to the Catch.
            cn.Open()
            GetProperties() 'Read additional imformation for all forms
            'Do we have all directories for spellchecking
            WordDictionary1.DictionaryFolder =
                Application.StartupPath & "\DIC"
            ' The dictionary file name comes from SpellCheckLanuage, and the folder is fixed
            ' relative to Application.StartupPath. For example, a startup path of C:\App gives the
            ' folder C:\App\DIC.
            WordDictionary1.DictionaryFile = SpellCheckLanuage
        Catch ex As Exception
            ' Every exception from the four steps above lands here and shows the same message,
            ' whichever step failed. Nothing is rethrown, so CriticalError is the only record of
            ' the failure once the constructor returns.
            MessageBox.Show("Cannot find MyMemory.mdb", "MyMemory Error",
               MessageBoxButtons.OK, MessageBoxIcon.Error)
            CriticalError = True
        End Try
    End Sub 'New

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True when Dispose is called explicitly and False when called from the
        ' finalizer. In the finalizer case, the managed components container must not be touched.
        If disposing Then
            ' components can be Nothing when the designer code added nothing to it, so it is
            ' checked before Dispose is called.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Form dispose runs in both cases, so window handles and base resources are
        ' released even when disposing is False.
        MyBase.Dispose(disposing)
    End Sub

#End Region
    ''' <summary>
    ''' These field initializers run after MyBase.New and before the rest of the constructor body,
    ''' so each dialog instance exists before InitializeComponent. Each is created once per frmMain,
    ''' so every later use of the field refers to that same instance and whatever state it holds.
    ''' </summary>
    Private formEditDate As New frmEditDate
    Private formNotSavedContinue As New frmNotSavedContinue
    Private formNotSaved As New frmNotSaved
    Private formBrowse As New frmBrowse
    Private formSearch As New frmSearch
    Private formAbout As New frmAbout
    Private formProperties As New frmProperties
    Private formUpgrade As New frmUpgrade
    Private formFormatImage As New frmFormatImage
    Private formEditUserDic As New frmEditUserDic
    ''' <summary>
    ''' OnlyOnce starts True, so the first check of it succeeds until some member sets it False.
    ''' </summary>
    Private OnlyOnce As Boolean = True
    ''' <summary>
    ''' DraggedNode, FirstCharOnPage and PageNo are not initialized here, so each starts at 0 until
    ''' assigned.
    ''' </summary>
    Private DraggedNode As Integer
    Private FirstCharOnPage As Integer
    ''' <summary>
    ''' These declarations do not create Stack objects, so UndoInfo and RedoInfo are Nothing until
    ''' something assigns them. Calling Push or Pop before that would throw a
    ''' NullReferenceException.
    ''' </summary>
    Private UndoInfo As Stack
    Private RedoInfo As Stack
    ''' <summary>
    ''' A fixed value of 500, given in pixels according to the trailing comment. It stays the same
    ''' for the life of the form unless reassigned.
    ''' </summary>
    Private BiggestImage As Integer = 500 'pixels
    Private PageNo As Integer

End Class
