Public Class MaskedBox

#Region "Fields"
    Private aMask As String
    Private aValue As String
#End Region

#Region "Properties"
    Public Property Mask() As String
        Get
            Return aMask
        End Get
        Set(ByVal Value As String)
            ' Setting Mask discards any entered text and shows the blank pattern.
            aMask = Value
            SetText(aMask)
        End Set
    End Property

    Public ReadOnly Property Value() As String
        Get
            ' Unfilled slots come back as "_".
            Return ExtractTextFromMask(Me.Text, 0)
        End Get
    End Property
#End Region

#Region "Methods"
    ''' <summary>
    ''' The text is always rebuilt from Mask, with each '#' or '&amp;' slot shown as "_".
    ''' </summary>
    Private Sub SetText(ByVal txt As String)
        txt = Mask
        txt = txt.Replace("#", "_")
        txt = txt.Replace("&", "_")
        Me.Text = txt
    End Sub
    Public Sub InsertText(ByVal txtString As String)
        InsertSelection(txtString)
    End Sub
#End Region

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Edit Commands"
#Region "Overrides"
    ''' <summary>
    ''' Messages sent to the control, e.g. from the context menu, are handled here instead of by the
    ''' base TextBox, so edits go through the mask.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)

        Const WM_CUT As Integer = &H300
        Const WM_COPY As Integer = &H301
        Const WM_PASTE As Integer = &H302
        Const WM_CLEAR As Integer = &H303

        Select Case m.Msg
            Case WM_CUT
                ' Only slot characters go to the clipboard, so fixed characters are not pasted
                ' back as input.
                Clipboard.SetDataObject(ExtractTextFromMask(Me.SelectedText, Me.SelectionStart))
                RemoveSelection(Direction.Right)

            Case WM_COPY
                Clipboard.SetDataObject(ExtractTextFromMask(Me.SelectedText, Me.SelectionStart))

            Case WM_PASTE
                Dim clipboardData As IDataObject = Clipboard.GetDataObject()
                If clipboardData.GetDataPresent(DataFormats.Text) Then
                    If SelectionLength > 0 Then
                        RemoveSelection(Direction.Right)
                    End If
                    InsertSelection(CStr(clipboardData.GetData(DataFormats.Text)))
                End If

            Case WM_CLEAR
                RemoveSelection(Direction.Right)

            Case Else
                MyBase.WndProc(m)
        End Select
    End Sub
    ''' <summary>
    ''' Returning True stops the base TextBox from also applying these keys to the text.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean

        Dim handled As Boolean = False
        If keyData = Keys.Control + Keys.C Then
            Clipboard.SetDataObject(ExtractTextFromMask(Me.SelectedText, Me.SelectionStart))
            handled = True
        End If
        If keyData = Keys.Control + Keys.X Then
            Clipboard.SetDataObject(ExtractTextFromMask(Me.SelectedText, Me.SelectionStart))
            RemoveSelection(Direction.Right)
            handled = True
        End If
        If keyData = Keys.Control + Keys.V Then
            Dim clipboardData As IDataObject = Clipboard.GetDataObject()
            If clipboardData.GetDataPresent(DataFormats.Text) Then
                If SelectionLength > 0 Then
                    RemoveSelection(Direction.Right)
                End If
                InsertSelection(CStr(clipboardData.GetData(DataFormats.Text)))
            End If
            ' Handled even without text on the clipboard, so nothing else is pasted.
            handled = True
        End If
        If keyData = Keys.Delete Then
            RemoveSelection(Direction.Right)
            handled = True
        End If
        If keyData = Keys.Back Then
            If SelectionLength > 0 Then
                RemoveSelection(Direction.Right)
            Else
                RemoveSelection(Direction.Left)
            End If
            handled = True
        End If
        ' Other keys go on to the base class, which passes them to the form's menu shortcuts.
        Return handled OrElse MyBase.ProcessCmdKey(msg, keyData)
    End Function
    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)

        ' Control characters are left to ProcessCmdKey and the base class; e.Handled stops the
        ' TextBox inserting the typed character itself.
        If Not Char.IsControl(e.KeyChar) Then

            'If there is a selection then treat as delete
            If SelectionLength > 0 Then
                RemoveSelection(Direction.Right)
            End If

            InsertSelection(CStr(e.KeyChar))
            e.Handled = True
        End If

    End Sub

#End Region

#Region "Enumerations"
    ''' <summary>
    ''' Left deletes before the caret like Backspace; Right deletes from the caret like Delete.
    ''' </summary>
    Public Enum Direction
        Left
        Right
    End Enum
#End Region

#Region "Implimentation"
    ''' <summary>
    ''' Deletes the entered characters and shifts the later ones left over the gap, keeping fixed
    ''' characters in place. With mask "##-##", text "12-34" and caret 3, a backspace walks back
    ''' over '-' to index 1. It gives "13-4_" with the caret at 1.
    ''' </summary>
    Private Sub RemoveSelection(ByVal delDirection As Direction)

        Dim sPosition As Integer
        Dim sLength As Integer
        Dim cllPastActiveItems As Boolean
        Dim tmpMask As String
        Dim cPosition As Integer
        Dim eCursor As Integer

        'Store the original text
        tmpMask = Me.Text

        'Work out the start position and the number of characters to delete
        If delDirection = Direction.Left Then

            'Get selection start and length
            If Me.SelectionLength = 0 Then

                'Get current sPosition minus one
                sPosition = Me.SelectionStart - 1

                'Check for < 0
                If sPosition < 0 Then
                    sPosition = 0
                    sLength = 0
                Else
                    sLength = 1
                End If
            Else
                sPosition = Me.SelectionStart
                sLength = Me.SelectionLength
            End If

            'Check to see if the first character is a mask character
            cllPastActiveItems = False
            ' Index 0 is never tested, so the walk stops there even when it is a fixed character.
            ' sLength is kept, so the slot reached is what gets deleted.
            Do While sPosition > 0 And Not cllPastActiveItems
                Select Case aMask.Chars(sPosition)
                    Case "#"c, "&"c
                        cllPastActiveItems = True
                    Case Else
                        sPosition -= 1
                End Select
            Loop
        Else

            'Get selection and length
            If Me.SelectionLength = 0 Then
                sLength = 1
            Else
                sLength = Me.SelectionLength
            End If
            sPosition = Me.SelectionStart

            'Check to see if the first character is a maskable character
            cllPastActiveItems = False
            Do While sPosition < aMask.Length And Not cllPastActiveItems
                Select Case aMask.Chars(sPosition)
                    Case "#"c, "&"c
                        cllPastActiveItems = True
                    Case Else
                        sPosition += 1
                End Select
            Loop
            'Only the slots inside the selection are removed
            If Me.SelectionLength > 0 Then sLength = Math.Max(0, sLength - (sPosition - Me.SelectionStart))
        End If

        'Keep the characters before the deletion point
        cPosition = sPosition
        ' Truncate before the Apply calls, because they append to Me.Text.
        Me.Text = tmpMask.Substring(0, cPosition)

        'Extract the remaining text
        sPosition = sPosition + sLength
        If sPosition < tmpMask.Length Then
            tmpMask = CStr(ExtractTextFromMask(tmpMask.Substring(sPosition), sPosition))
        Else
            tmpMask = ""
        End If

        'Add the remaining characters to the text
        eCursor = cPosition + ApplyTextToMask(CStr(tmpMask), cPosition)

        'If the remaining text was less than the original text then mask complete it
        ApplyMask(eCursor)

        'Return the cursor to its original position
        Me.SelectionStart = cPosition

    End Sub
    ''' <summary>
    ''' Writes insString from the first slot at or after the caret and pushes existing entries
    ''' right. Entries pushed past the mask end are lost. With mask "##-##", text "12-34" and caret
    ''' 0, typing "9" gives "91-23" with the caret at 1.
    ''' </summary>
    Private Sub InsertSelection(ByVal insString As String)

        Dim tmpMask As String
        Dim cllPastActiveItems As Boolean
        Dim sPosition As Integer
        Dim cPosition As Integer
        Dim playDis As Integer

        tmpMask = Me.Text
        sPosition = Me.SelectionStart

        'Check to see if the first character is a mask character
        cllPastActiveItems = False
        Do While sPosition < aMask.Length And Not cllPastActiveItems
            Select Case aMask.Chars(sPosition)
                Case "#"c, "&"c
                    cllPastActiveItems = True
                Case Else
                    sPosition += 1
            End Select
        Loop

        cPosition = sPosition

        If cPosition > tmpMask.Length Then
            'If they've selected beyond the existing text then take
            'the mask up to the cursor position.

            Me.Text = aMask.Substring(0, cPosition)
        Else
            'Otherwise keep the part of tmpMask between the start and cPosition
            Me.Text = tmpMask.Substring(0, cPosition)
        End If


        'Apply the insString to the mask and get the number of the insertion point
        playDis = ApplyTextToMask(insString, sPosition)

        'Extract any existing text from behind the insertion/change point
        Dim eostr As String
        If sPosition > tmpMask.Length Then
            'If they've selected too far then nothing will be left to add back
            eostr = ""
        Else
            ' Read from the saved text, not Me.Text, which was already cut back.
            eostr = CStr(eostr + ExtractTextFromMask(tmpMask.Substring(sPosition), sPosition))
        End If

        'Add the extractedString to the insertPosition.
        sPosition += playDis

        'Apply eostr to the mask and get the number of the change point
        sPosition = sPosition + ApplyTextToMask(eostr, sPosition)

        'If eostr was less than tmpMask then mask to complete text
        ApplyMask(sPosition)

        'Set cPosition
        Me.SelectionStart = cPosition + playDis

    End Sub

    ''' <summary>
    ''' Appends insString to Me.Text from mask index insPostition, so Me.Text must already be cut to
    ''' that index. Fixed mask characters are written without using any input. A '#' slot skips
    ''' input that is neither a digit nor "_" and retries the same slot. Input left over once the
    ''' mask is full is dropped. Returns the number of characters appended. With mask "(##)" at 0,
    ''' input "a12" appends "(12" and returns 3.
    ''' </summary>
    Private Function ApplyTextToMask(ByVal insString As String, ByVal insPostition As Integer) As Integer

        'Add a string to the text
        Dim extractedChars As Integer
        Dim itemCount As Integer
        extractedChars = 0
        itemCount = 0

        Do While insPostition < aMask.Length And itemCount < insString.Length
            Select Case aMask.Chars(insPostition)
                Case "#"c
                    'Only insert if the character is a Number
                    If Char.IsDigit(insString.Chars(itemCount)) Or CStr(insString.Chars(itemCount)) = "_" Then
                        Me.Text = Me.Text + CStr(insString.Chars(itemCount))
                        extractedChars += 1
                        insPostition = insPostition + 1
                    End If
                    itemCount += 1
                Case "&"c
                    Me.Text = Me.Text + CStr(insString.Chars(itemCount))
                    extractedChars += 1
                    itemCount += 1
                    insPostition = insPostition + 1
                Case Else
                    Me.Text = Me.Text + CStr(aMask.Chars(insPostition))
                    insPostition += 1
                    extractedChars += 1
            End Select
        Loop

        Return extractedChars
    End Function
    Private Sub ApplyMask(ByVal insPostition As Integer)

        'Add mask from insPostition onwards
        Do While insPostition < aMask.Length

            Select Case aMask.Chars(insPostition)
                Case "#"c, "&"c
                    Me.Text = Me.Text + "_"
                    insPostition += 1
                Case Else
                    Me.Text = Me.Text + aMask.Chars(insPostition)
                    insPostition += 1
            End Select
        Loop
    End Sub

    ''' <summary>
    ''' extPosition is the mask index of extString's first character. Only characters on '#' or
    ''' '&amp;' slots are kept, "_" placeholders included. With mask "##-##", "12-3_" gives "123_".
    ''' </summary>
    Private Function ExtractTextFromMask(ByVal extString As String, ByVal extPosition As Integer) As Object

        Dim tmpString As String
        Dim itemCount As Integer

        'Take the characters of extString that stand on mask positions
        tmpString = ""

        itemCount = 0

        Do While itemCount < extString.Length And extPosition < aMask.Length

            Select Case aMask.Chars(extPosition)
                Case "#"c, "&"c
                    tmpString = tmpString + CStr(extString.Chars(itemCount))
                Case Else
            End Select

            itemCount = itemCount + 1
            extPosition = extPosition + 1
        Loop

        Return tmpString
    End Function

#End Region
#End Region
End Class
