Imports System.IO

''' <summary>Spell checking through frmMain: the NetSpell stand-in, its dialog and the personal dictionary.</summary>
Public Class SpellTests

    ''' <summary>
    ''' Folder of dictionaries beside the runner; a test puts its .aff file and the personal word
    ''' list user.dic in the Data subfolder, and the .dic file at the top level.
    ''' </summary>
    Private Shared ReadOnly DicFolder As String = Path.Combine(Application.StartupPath, "DIC")

    ''' <summary>A main window on a fresh database with a memory titled subject whose text is info.</summary>
    Private Function NewMain(ByVal subject As String, ByVal info As String) As RememberWhen.frmMain
        ' StartedMain builds a fresh database, so no memory is saved yet; the subject and body
        ' then go into the two boxes the checker reads.
        Dim main = StartedMain()
        main.txtSubject.Text = subject
        main.txtInfo.Text = info
        Return main
    End Function

    ''' <summary>Answers the spell-check dialog with its button, after picking the suggestion if one is given.</summary>
    Private Function Press(ByVal button As String, Optional ByVal suggestion As String = Nothing) As Action(Of Form)
        ' WithDialogs calls the returned answer with the next spell-check dialog. With no
        ' suggestion given, the dialog's own pick stands, as when "teh" became "the" in the first
        ' test.
        Return Sub(f As Form)
                   If suggestion IsNot Nothing Then CType(f.Controls.Find("lstSuggestions", True)(0), ListBox).SelectedItem = suggestion
                   ' The button is found by name, "btn" plus the label; for example,
                   ' Press("Delete") clicks btnDelete. Find searches nested controls, and (0)
                   ' throws if no such button exists.
                   CType(f.Controls.Find("btn" & button, True)(0), Button).PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' If closing raises a dialog, it is answered No.
    ''' </summary>
    Private Sub Close(ByVal main As Form)
        WithDialogs(Sub() main.Close(), Answer(DialogResult.No))
    End Sub

    <Fact>
    Public Sub SpellCheckFixesEachMisspeltWordInItsOwnBox()
        ' There are two misspelt words in each box, so four dialogs are expected in all.
        Dim main = NewMain("Helo wrld", "teh quick brwon fox")
        ' The body is checked first, then the title; each word is offered with its suggestions.
        Dim seen = WithDialogs(Sub() main.mnuSpellChecker.PerformClick(),
                               Press("Replace"), Press("Delete"), Press("Replace", "Hello"), Press("Replace", "world"))
        ' Each entry in seen describes one dialog in the order it opened, as title, then " | ",
        ' then each label's text. So "teh | the" means the word was shown with the suggestion
        ' taken.
        Assert.Equal(4, seen.Count)
        Assert.Contains("teh | the", seen(0))
        Assert.Contains("brwon | brown", seen(1))
        ' Delete removed "brwon" but kept the spaces on both sides of it, which leaves a double
        ' space.
        Assert.Equal("the quick  fox", main.txtInfo.Text)
        Assert.Equal("Hello world", main.txtSubject.Text)
        Close(main)
    End Sub

    <Fact>
    Public Sub CorrectTextRaisesNoDialog()
        Dim main = NewMain("Hello world", "the quick brown fox in 2024")
        ' An empty list means no modal form opened; a number such as 2024 is not flagged.
        Assert.Empty(WithDialogs(Sub() main.btnSpellCheck.PerformClick()))
        Close(main)
    End Sub

    <Fact>
    Public Sub CancelEndsTheBodyCheckButTheTitleIsStillChecked()
        Dim main = NewMain("Helo", "teh brwon")
        ' Cancel on "teh" ends the body check, so the second dialog comes from the title's "Helo".
        ' Ignore leaves both boxes unchanged.
        Dim seen = WithDialogs(Sub() main.mnuSpellChecker.PerformClick(), Press("Cancel"), Press("Ignore"))
        Assert.Equal(2, seen.Count)
        Assert.Contains("Helo", seen(1))
        Assert.Equal("teh brwon", main.txtInfo.Text)
        Close(main)
    End Sub

    <Fact>
    Public Sub DictionaryListedAndChosenInPropertiesIsSavedAndUsed()
        ' A tiny dictionary that holds the misspellings as words, and a personal word list.
        File.WriteAllText(Path.Combine(DicFolder, "Data", "test.aff"), "SET UTF-8" & vbLf)
        File.WriteAllText(Path.Combine(DicFolder, "Data", "user.dic"), "")
        ' The first line counts the words, 3, and one word follows on each line. Here the
        ' misspellings are listed as correct words.
        File.WriteAllText(Path.Combine(DicFolder, "test.dic"), "3" & vbLf & "teh" & vbLf & "brwon" & vbLf & "fox" & vbLf)
        Try
            Dim main = NewMain("", "teh brwon fox")
            ' With the default dictionary the body is still flagged, so the later empty result
            ' comes from switching dictionaries.
            Assert.NotEmpty(WithDialogs(Sub() main.mnuSpellChecker.PerformClick()))
            Dim listed As New List(Of String)
            WithDialogs(Sub() main.mnuConfigure.PerformClick(),
                        Sub(f As Form)
                            Dim props = CType(f, RememberWhen.frmProperties)
                            For Each item As String In props.cmbWordDictionary.Items
                                listed.Add(item)
                            Next
                            props.cmbWordDictionary.SelectedItem = "test.dic"
                            props.btnClose.PerformClick()
                        End Sub)
            listed.Sort()
            ' Sorting removes any dependence on the order in which the files are listed.
            Assert.Equal({"en_US.dic", "test.dic"}, listed)
            Assert.Equal("test.dic", RememberWhen._Public.SpellCheckLanuage)
            Assert.Empty(WithDialogs(Sub() main.mnuSpellChecker.PerformClick()))
            Close(main)
        Finally
            ' The files are deleted even when an assertion fails, so other tests see only
            ' en_US.dic.
            File.Delete(Path.Combine(DicFolder, "Data", "test.aff"))
            File.Delete(Path.Combine(DicFolder, "Data", "user.dic"))
            File.Delete(Path.Combine(DicFolder, "test.dic"))
        End Try
    End Sub

    <Fact>
    Public Sub WordAddedToThePersonalDictionaryIsNoLongerFlagged()
        Dim main = NewMain("", "brwon")
        Try
            Assert.NotEmpty(WithDialogs(Sub() main.mnuSpellChecker.PerformClick()))
            WithDialogs(Sub() main.mnuEditPersonalDic.PerformClick(),
                        Sub(f As Form)
                            Dim dic = CType(f, RememberWhen.frmEditUserDic)
                            dic.txtWord.Text = "brwon"
                            dic.btnAdd.PerformClick()
                            dic.btnOK.PerformClick()
                        End Sub)
            ' After Add and OK, the personal list holds "brwon" and the check raises no dialog.
            Assert.Empty(WithDialogs(Sub() main.mnuSpellChecker.PerformClick()))
            Close(main)
        Finally
            ' Deleting the list makes "brwon" flagged again for any later test.
            File.Delete(Path.Combine(DicFolder, "Data", "user.dic"))
        End Try
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowClosesIt()
        Dim main = NewMain("Hello", "")
        Close(main)
        ' The window is disposed, so answering No did not stop it from closing.
        Assert.True(main.IsDisposed)
    End Sub

End Class
