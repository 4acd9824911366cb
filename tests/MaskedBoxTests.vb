<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The assembly attribute above makes xUnit run all test classes one after another. They share the
''' clipboard, the program's shared fields and the database file.
''' </summary>
Public Class MaskedBoxTests

    ''' <summary>Reaches the box's keyboard and message handling as a user's keys would.</summary>
    Private Class TypedBox
        Inherits MaskedBox.MaskedBox
        ''' <summary>
        ''' Each character goes through OnKeyPress, so the mask filters it exactly as it would
        ''' filter a typed key.
        ''' </summary>
        Public Sub Type(ByVal keys As String)
            For Each c As Char In keys
                OnKeyPress(New KeyPressEventArgs(c))
            Next
        End Sub
        ''' <summary>
        ''' ProcessCmdKey gets an empty Message, and True means the key was handled, either by the
        ''' box or further up.
        ''' </summary>
        Public Function Press(ByVal keyData As Keys) As Boolean
            Return ProcessCmdKey(New Message(), keyData)
        End Function
        ''' <summary>
        ''' Reading Handle creates the box's window if it does not exist yet, so the message has a
        ''' target.
        ''' </summary>
        Public Sub Send(ByVal msg As Integer)
            WndProc(Message.Create(Handle, msg, IntPtr.Zero, IntPtr.Zero))
        End Sub
    End Class

    ''' <summary>
    ''' The mask is set before any typing, because the slots decide which characters are kept.
    ''' </summary>
    Private Function NewBox(ByVal mask As String, Optional ByVal typed As String = "") As TypedBox
        Dim box As New TypedBox
        box.Mask = mask
        box.Type(typed)
        Return box
    End Function

    <Fact>
    Public Sub TypingFillsTheSlotsAndCopyTakesOnlySlotCharacters()
        ' The letter a is refused by a # slot, so the ten digits fill all ten slots in order.
        Using box = NewBox("(###) ###-####", "555a1234567")
            Assert.Equal("(555) 123-4567", box.Text)
            Assert.Equal("5551234567", box.Value)
            box.SelectAll()
            Assert.True(box.Press(Keys.Control Or Keys.C))
            Assert.Equal("5551234567", Clipboard.GetText())
            ' A key the box leaves alone reaches the form's menu shortcut.
            Dim saved = 0
            ' The box is put inside a form whose menu has Ctrl+S, so a key the box does not use
            ' can travel up to the menu.
            Using form As New Form With {.Menu = New MainMenu}
                Dim item = form.Menu.MenuItems.Add("Save", Sub() saved += 1)
                item.Shortcut = Shortcut.CtrlS
                form.Controls.Add(box)
                Assert.True(box.Press(Keys.Control Or Keys.S))
            End Using
            ' The shortcut's handler ran exactly once.
            Assert.Equal(1, saved)
        End Using
    End Sub

    <Fact>
    Public Sub AmpersandSlotTakesAnyCharacterAndUnfilledSlotsShowUnderscores()
        ' The two & slots take a and b, and each empty # slot shows as an underscore in both Text
        ' and Value.
        Using box = NewBox("&&-##", "ab")
            Assert.Equal("ab-__", box.Text)
            Assert.Equal("ab__", box.Value)
        End Using
    End Sub

    <Fact>
    Public Sub TypingBeforeEntriesPushesThemRight()
        Using box = NewBox("##-##", "1234")
            box.SelectionStart = 0
            box.Type("9")
            ' Inserting 9 at slot 0 shifts 1, 2 and 3 right, 4 drops off the end, and the caret
            ' moves to 1.
            Assert.Equal("91-23", box.Text)
            Assert.Equal(1, box.SelectionStart)
        End Using
    End Sub

    <Fact>
    Public Sub BackspaceWalksBackOverFixedCharacters()
        Using box = NewBox("##-##", "1234")
            ' The caret sits before the 3 in "12-34".
            box.SelectionStart = 3
            box.Press(Keys.Back)
            ' The character before the caret is the fixed dash, so Backspace deletes the 2
            ' instead. The 3 and 4 shift left, and the caret ends at 1.
            Assert.Equal("13-4_", box.Text)
            Assert.Equal(1, box.SelectionStart)
        End Using
    End Sub

    <Fact>
    Public Sub CutMessageTakesSlotCharactersAndLeavesTheMask()
        Using box = NewBox("##-##", "1234")
            box.SelectAll()
            ' The box's WndProc treats this message as a cut: the clipboard gets only the slot
            ' characters, and the slots are emptied.
            box.Send(&H300)
            Assert.Equal("1234", Clipboard.GetText())
            Assert.Equal("__-__", box.Text)
        End Using
        ' A selection that starts on fixed characters, ") 4": only the 4 goes.
        Using box = NewBox("(###) ###-####", "1234567890")
            ' Positions 4 to 6 are ")", " " and "4". Only the 4 is a slot, and after it is cut the
            ' later digits shift left.
            box.Select(4, 3)
            box.Send(&H300)
            Assert.Equal("4", Clipboard.GetText())
            Assert.Equal("(123) 567-890_", box.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PasteGoesThroughTheMask()
        Using box = NewBox("##-##")
            ' The x is refused by a # slot, so 1, 2 and 3 fill the first three slots.
            Clipboard.SetText("1x23")
            box.SelectionStart = 0
            box.Press(Keys.Control Or Keys.V)
            Assert.Equal("12-3_", box.Text)
        End Using
    End Sub

End Class
