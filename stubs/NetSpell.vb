' Stand-in for the NetSpell spell checker (NetSpell.SpellChecker), which no registry here serves.
' It holds only the members the program calls; the spelling work is handed to WeCantSpell.Hunspell
' with a Hunspell .dic from the dictionary folder, its .aff and the personal word list user.dic kept
' in the folder's Data subfolder, so that the folder itself holds only the dictionaries.
Imports System.ComponentModel
Imports System.IO
Imports System.Text.RegularExpressions
Imports WeCantSpell.Hunspell

Namespace NetSpell.SpellChecker

    ''' <summary>A word of the text and its index in the text as it stood when the event was raised.</summary>
    Public Class SpellingEventArgs
        Inherits EventArgs

        Private _textIndex As Integer
        Private _word As String

        Public Sub New(ByVal textIndex As Integer, ByVal word As String)
            _textIndex = textIndex
            _word = word
        End Sub

        Public ReadOnly Property TextIndex() As Integer
            Get
                Return _textIndex
            End Get
        End Property

        Public ReadOnly Property Word() As String
            Get
                Return _word
            End Get
        End Property
    End Class

    Public Class ReplaceWordEventArgs
        Inherits SpellingEventArgs

        Private _replacementWord As String

        Public Sub New(ByVal textIndex As Integer, ByVal word As String, ByVal replacementWord As String)
            MyBase.New(textIndex, word)
            _replacementWord = replacementWord
        End Sub

        Public ReadOnly Property ReplacementWord() As String
            Get
                Return _replacementWord
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Walks the words of Text and asks about each one the dictionary does not hold. Replace and
    ''' Delete edit Text here too, so the index of every later word matches the caller's box once the
    ''' caller has made the same edit in its ReplacedWord/DeletedWord handler.
    ''' </summary>
    Public Class Spelling
        Inherits Component

        ' A word is a run of letters and digits, with apostrophes inside it ("don't").
        Private Shared ReadOnly WordPattern As New Regex("\w+(?:'\w+)*")

        Private _text As String = ""

        Public Property AlertComplete As Boolean = True
        Public Property Dictionary As Global.NetSpell.SpellChecker.Dictionary.WordDictionary

        Public Event DeletedWord(ByVal sender As Object, ByVal e As SpellingEventArgs)
        Public Event ReplacedWord(ByVal sender As Object, ByVal e As ReplaceWordEventArgs)

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Text() As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
            End Set
        End Property

        ''' <summary>Cancel ends the check at once, without the completion message.</summary>
        Public Sub SpellCheck()
            If Not Dictionary.Initialized Then Dictionary.Initialize()

            Dim position As Integer = 0
            Do
                Dim m As Match = WordPattern.Match(_text, position)
                If Not m.Success Then Exit Do
                position = m.Index + m.Length
                ' Numbers and words with digits in them are not checked.
                If Regex.IsMatch(m.Value, "\d") OrElse Dictionary.Contains(m.Value) Then Continue Do

                Using dlg As New SpellingForm(m.Value, Dictionary.Suggest(m.Value))
                    Select Case dlg.ShowDialog()
                        Case DialogResult.OK
                            Dim replacement As String = dlg.txtReplace.Text
                            _text = _text.Remove(m.Index, m.Length).Insert(m.Index, replacement)
                            position = m.Index + replacement.Length
                            RaiseEvent ReplacedWord(Me, New ReplaceWordEventArgs(m.Index, m.Value, replacement))
                        Case DialogResult.Abort
                            _text = _text.Remove(m.Index, m.Length)
                            position = m.Index
                            RaiseEvent DeletedWord(Me, New SpellingEventArgs(m.Index, m.Value))
                        Case DialogResult.Ignore
                        Case Else
                            Return
                    End Select
                End Using
            Loop

            If AlertComplete Then
                MessageBox.Show("The spelling check is complete.", "Spell Checker", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Sub
    End Class

    ''' <summary>
    ''' The question about one misspelt word: Replace (DialogResult.OK) with txtReplace, Ignore,
    ''' Delete (DialogResult.Abort) or Cancel. Picking a suggestion copies it into txtReplace.
    ''' </summary>
    Friend Class SpellingForm
        Inherits Form

        Friend WithEvents lblPrompt As Label
        Friend WithEvents lblWord As Label
        Friend WithEvents txtReplace As TextBox
        Friend WithEvents lstSuggestions As ListBox
        Friend WithEvents btnReplace As Button
        Friend WithEvents btnIgnore As Button
        Friend WithEvents btnDelete As Button
        Friend WithEvents btnCancel As Button

        Public Sub New(ByVal word As String, ByVal suggestions As List(Of String))
            InitializeComponent()
            lblWord.Text = word
            lstSuggestions.Items.AddRange(suggestions.ToArray())
            If lstSuggestions.Items.Count > 0 Then
                lstSuggestions.SelectedIndex = 0
            Else
                txtReplace.Text = word
            End If
        End Sub

        Private Sub InitializeComponent()
            Me.lblPrompt = New Label
            Me.lblWord = New Label
            Me.txtReplace = New TextBox
            Me.lstSuggestions = New ListBox
            Me.btnReplace = New Button
            Me.btnIgnore = New Button
            Me.btnDelete = New Button
            Me.btnCancel = New Button
            Me.SuspendLayout()
            '
            'lblPrompt
            '
            Me.lblPrompt.Name = "lblPrompt"
            Me.lblPrompt.Location = New Point(8, 10)
            Me.lblPrompt.Size = New Size(130, 20)
            Me.lblPrompt.Text = "Not in dictionary:"
            '
            'lblWord
            '
            Me.lblWord.Font = New Font("Verdana", 9.75!, FontStyle.Bold)
            Me.lblWord.ForeColor = Color.Firebrick
            Me.lblWord.Name = "lblWord"
            Me.lblWord.Location = New Point(140, 10)
            Me.lblWord.Size = New Size(180, 20)
            '
            'txtReplace
            '
            Me.txtReplace.Name = "txtReplace"
            Me.txtReplace.Location = New Point(8, 36)
            Me.txtReplace.Size = New Size(210, 20)
            Me.txtReplace.TabIndex = 0
            '
            'lstSuggestions
            '
            Me.lstSuggestions.Name = "lstSuggestions"
            Me.lstSuggestions.Location = New Point(8, 62)
            Me.lstSuggestions.Size = New Size(210, 120)
            Me.lstSuggestions.TabIndex = 1
            '
            'btnReplace
            '
            Me.btnReplace.DialogResult = DialogResult.OK
            Me.btnReplace.Name = "btnReplace"
            Me.btnReplace.Location = New Point(228, 34)
            Me.btnReplace.Size = New Size(92, 26)
            Me.btnReplace.TabIndex = 2
            Me.btnReplace.Text = "Replace"
            '
            'btnIgnore
            '
            Me.btnIgnore.DialogResult = DialogResult.Ignore
            Me.btnIgnore.Name = "btnIgnore"
            Me.btnIgnore.Location = New Point(228, 66)
            Me.btnIgnore.Size = New Size(92, 26)
            Me.btnIgnore.TabIndex = 3
            Me.btnIgnore.Text = "Ignore"
            '
            'btnDelete
            '
            Me.btnDelete.DialogResult = DialogResult.Abort
            Me.btnDelete.Name = "btnDelete"
            Me.btnDelete.Location = New Point(228, 98)
            Me.btnDelete.Size = New Size(92, 26)
            Me.btnDelete.TabIndex = 4
            Me.btnDelete.Text = "Delete"
            '
            'btnCancel
            '
            Me.btnCancel.DialogResult = DialogResult.Cancel
            Me.btnCancel.Name = "btnCancel"
            Me.btnCancel.Location = New Point(228, 156)
            Me.btnCancel.Size = New Size(92, 26)
            Me.btnCancel.TabIndex = 5
            Me.btnCancel.Text = "Cancel"
            '
            'SpellingForm
            '
            Me.AcceptButton = Me.btnReplace
            Me.CancelButton = Me.btnCancel
            Me.ClientSize = New Size(330, 192)
            Me.Controls.AddRange(New Control() {Me.lblPrompt, Me.lblWord, Me.txtReplace, Me.lstSuggestions, Me.btnReplace, Me.btnIgnore, Me.btnDelete, Me.btnCancel})
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.Name = "SpellingForm"
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.ShowInTaskbar = False
            Me.StartPosition = FormStartPosition.CenterParent
            Me.Text = "Spell Checker"
            Me.ResumeLayout(False)
            Me.PerformLayout()
        End Sub

        Private Sub lstSuggestions_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lstSuggestions.SelectedIndexChanged
            If lstSuggestions.SelectedItem IsNot Nothing Then txtReplace.Text = CStr(lstSuggestions.SelectedItem)
        End Sub

        Private Sub lstSuggestions_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lstSuggestions.DoubleClick
            Me.DialogResult = DialogResult.OK
        End Sub
    End Class

End Namespace

Namespace NetSpell.SpellChecker.Dictionary

    ''' <summary>
    ''' The word list: DictionaryFile (a Hunspell .dic) in DictionaryFolder, with its .aff and the
    ''' personal words of user.dic (one a line) in the Data subfolder, out of the list of
    ''' dictionaries that frmProperties makes of DictionaryFolder. Initialize (re)loads both.
    ''' </summary>
    Public Class WordDictionary
        Inherits Component

        Friend Const DataFolder As String = "Data"
        Friend Const UserFile As String = "user.dic"

        Private _words As WordList

        Public Property DictionaryFolder As String = ""
        Public Property DictionaryFile As String = ""

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub Initialize()
            Dim dataPath As String = Path.Combine(DictionaryFolder, DataFolder)
            Dim words As WordList = WordList.CreateFromFiles(Path.Combine(DictionaryFolder, DictionaryFile),
                Path.Combine(dataPath, Path.ChangeExtension(DictionaryFile, ".aff")))
            Dim userPath As String = Path.Combine(dataPath, UserFile)
            If File.Exists(userPath) Then
                For Each word As String In File.ReadAllLines(userPath)
                    If word.Trim() <> "" Then words.Add(word.Trim())
                Next
            End If
            _words = words
        End Sub

        Friend ReadOnly Property Initialized() As Boolean
            Get
                Return _words IsNot Nothing
            End Get
        End Property

        Friend Function Contains(ByVal word As String) As Boolean
            Return _words.Check(word)
        End Function

        Friend Function Suggest(ByVal word As String) As List(Of String)
            Return New List(Of String)(_words.Suggest(word))
        End Function
    End Class

End Namespace
