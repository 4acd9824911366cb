' Handles frmMain's label colouring, edits that mark the record as unsaved or take undo snapshots,
' and the two NetSpell checkers' word fixes. SetLabelColors sets clrLabelFont on labels, check
' boxes and buttons across several panels. Spelling1 works on txtSubject and Spelling2 on txtInfo;
' each deletion or replacement edits the text at the reported index and then restores the user's
' selection. Space and Return in txtInfo call AddUndoInfo, so undo steps fall at word and line
' breaks.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Events"
    ''' <summary>
    ''' Only direct children of each panel are recoloured; controls nested inside child containers
    ''' keep their colour.
    ''' </summary>
    Private Sub SetLabelColors()
		Dim cntrl As Control
		Dim Label As Label
		Dim BTN As Button
		Dim CB As CheckBox

		For Each cntrl In Panel3.Controls
			If TypeOf cntrl Is Label Then
				Label = CType(cntrl, Label)
                Label.ForeColor = clrLabelFont
            End If
		Next

		For Each cntrl In Panel5.Controls
			If TypeOf cntrl Is Label Then
				Label = CType(cntrl, Label)
                Label.ForeColor = clrLabelFont
            End If
		Next

		For Each cntrl In Panel4.Controls
			If TypeOf cntrl Is Label Then
				Label = CType(cntrl, Label)
                Label.ForeColor = clrLabelFont
            End If
		Next

		For Each cntrl In Panel11.Controls
			If TypeOf cntrl Is Label Then
				Label = CType(cntrl, Label)
                Label.ForeColor = clrLabelFont
            End If
		Next

		' Panel5 is walked a second time for its check boxes, after its labels were done above.
		For Each cntrl In Panel5.Controls
			If TypeOf cntrl Is CheckBox Then
				CB = CType(cntrl, CheckBox)
                CB.ForeColor = clrLabelFont
            End If
		Next

		' On Panel2 only buttons are recoloured; its labels are left as they are.
		For Each cntrl In Panel2.Controls
			If TypeOf cntrl Is Button Then
				BTN = CType(cntrl, Button)
                BTN.ForeColor = clrLabelFont
            End If

		Next

	End Sub

	''' <summary>
	''' Toggling the uncertain-date flag counts as an edit, so the save buttons are enabled.
	''' </summary>
	Private Sub cbDateUncertain_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbDateUncertain.CheckedChanged
		SetSaveButtons(True)
	End Sub
	Private Sub txtInfo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInfo.KeyPress
		'This gets triggered after a Key has been depressed
		'A ' ' is the character is spacebar pressed
		If e.KeyChar = Chr(32) Then AddUndoInfo()
	End Sub
	Private Sub txtInfo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtInfo.KeyDown
		'This triggers on the initial down-stroke of a key.
		If e.KeyValue = Keys.Return Then
			AddUndoInfo()
		End If
	End Sub
    ''' <summary>
    ''' The selection is saved first because Select moves it onto the flagged word at TextIndex;
    ''' setting SelectedText to empty then removes that word.
    ''' </summary>
    Private Sub Spelling1_DeletedWord(ByVal sender As Object, ByVal e As NetSpell.SpellChecker.SpellingEventArgs) Handles Spelling1.DeletedWord
        Dim startPos As Integer = txtSubject.SelectionStart
        Dim SelLen As Integer = txtSubject.SelectionLength
        txtSubject.Select(e.TextIndex, e.Word.Length)
        txtSubject.SelectedText = ""
        ' Example: with 20 characters, a selection at 15 of length 4 and a 3-letter word deleted,
        ' 17 remain; 15 + 4 exceeds 17, so only the caret at 15 is restored.
        If startPos + SelLen > txtSubject.Text.Length Then SelLen = 0
        txtSubject.Select(startPos, SelLen)
    End Sub

    Private Sub Spelling2_DeletedWord(ByVal sender As Object, ByVal e As NetSpell.SpellChecker.SpellingEventArgs) Handles Spelling2.DeletedWord
        Dim startPos As Integer = txtInfo.SelectionStart
        Dim SelLen As Integer = txtInfo.SelectionLength
        txtInfo.Select(e.TextIndex, e.Word.Length)
        txtInfo.SelectedText = ""
        If startPos + SelLen > txtInfo.Text.Length Then SelLen = 0
        txtInfo.Select(startPos, SelLen)

    End Sub

    Private Sub Spelling1_ReplacedWord(ByVal sender As Object, ByVal e As NetSpell.SpellChecker.ReplaceWordEventArgs) Handles Spelling1.ReplacedWord
        Dim startPos As Integer = txtSubject.SelectionStart
        Dim SelLen As Integer = txtSubject.SelectionLength
        txtSubject.Select(e.TextIndex, e.Word.Length)
        txtSubject.SelectedText = e.ReplacementWord
        If startPos + SelLen > txtSubject.Text.Length Then SelLen = 0
        txtSubject.Select(startPos, SelLen)
    End Sub

    Private Sub Spelling2_ReplacedWord(ByVal sender As Object, ByVal e As NetSpell.SpellChecker.ReplaceWordEventArgs) Handles Spelling2.ReplacedWord
        Dim startPos As Integer = txtInfo.SelectionStart
        Dim SelLen As Integer = txtInfo.SelectionLength
        txtInfo.Select(e.TextIndex, e.Word.Length)
        txtInfo.SelectedText = e.ReplacementWord
        If startPos + SelLen > txtInfo.Text.Length Then SelLen = 0
        txtInfo.Select(startPos, SelLen)
    End Sub

    ''' <summary>
    ''' The dictionary is reinitialized after the editor form returns, so its words are reloaded.
    ''' </summary>
    Private Sub mnuEditPersonalDic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuEditPersonalDic.Click
        formEditUserDic.ShowForm()
        WordDictionary1.Initialize()
    End Sub

#End Region
End Class
