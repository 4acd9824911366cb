Imports System.Drawing.Printing

' In the global namespace, so that the forms' Imports of RichTextBoxEx find it.
Namespace Global

''' <summary>
''' The memory's text box: a RichTextBox that can lay its text out on printed pages. Mono's
''' RichTextBox cannot format a range onto a printer, so FormatRange draws the text itself, line
''' by line, in the fonts and colours the box reports for each character.
''' </summary>
Public Class RichTextBoxEx
    Inherits RichTextBox

    ' What a print job keeps from its first page to FormatRangeDone: the text, and the font and
    ' colour of each of its characters.
    Private PrintText As String
    Private PrintFonts() As Font
    Private PrintColors() As Color

    ' Set while SelectionAlignment moves the selection for a moment, so that no SelectionChanged
    ' is raised for it.
    Private MovingSelection As Boolean

    ''' <summary>
    ''' The alignment of the paragraphs the selection covers. Mono's RichTextBox throws a
    ''' NullReferenceException when the selection starts on a wrapped line of the first paragraph
    ''' other than its first one, and frmMain reads the alignment on every selection change; the
    ''' selection is then stretched back to the first character, which covers the same paragraphs,
    ''' while the alignment is read or set.
    ''' </summary>
    Public Shadows Property SelectionAlignment() As HorizontalAlignment
        Get
            Try
                Return MyBase.SelectionAlignment
            Catch ex As NullReferenceException
                Dim SelStart As Integer = SelectionStart
                Dim SelLength As Integer = SelectionLength
                MovingSelection = True
                Try
                    MyBase.Select(0, SelStart + SelLength)
                    Return MyBase.SelectionAlignment
                Finally
                    MyBase.Select(SelStart, SelLength)
                    MovingSelection = False
                End Try
            End Try
        End Get
        Set(ByVal value As HorizontalAlignment)
            Try
                MyBase.SelectionAlignment = value
            Catch ex As NullReferenceException
                Dim SelStart As Integer = SelectionStart
                Dim SelLength As Integer = SelectionLength
                MovingSelection = True
                Try
                    MyBase.Select(0, SelStart + SelLength)
                    MyBase.SelectionAlignment = value
                Finally
                    MyBase.Select(SelStart, SelLength)
                    MovingSelection = False
                End Try
            End Try
        End Set
    End Property

    Protected Overrides Sub OnSelectionChanged(ByVal e As EventArgs)
        If Not MovingSelection Then MyBase.OnSelectionChanged(e)
    End Sub

    ''' <summary>
    ''' The font of the selected text (Nothing when it mixes fonts). Mono's RichTextBox reads it
    ''' with a selection length that it notes only when the selection is set from code (Select,
    ''' SelectionLength, SelectAll): for a selection made with the keyboard or the mouse it gives
    ''' the font of the character before the selection. The real length is noted for the read and
    ''' the old one put back, so that the selection, and the end it grows from, are left alone.
    ''' </summary>
    Public Shadows Property SelectionFont() As Font
        Get
            Dim Noted As Reflection.FieldInfo = GetType(TextBoxBase).GetField("selection_length", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim OldLength As Object = Noted.GetValue(Me)
            Noted.SetValue(Me, SelectionLength)
            Try
                Return MyBase.SelectionFont
            Finally
                Noted.SetValue(Me, OldLength)
            End Try
        End Get
        Set(ByVal value As Font)
            MyBase.SelectionFont = value
        End Set
    End Property

    ''' <summary>
    ''' The text as RTF. Mono's writer, like Windows', ends the last line with \par, but Mono's
    ''' reader makes a line break of every \par, so each trip through Rtf (opening a memory, Undo,
    ''' Redo, the print copy) added an empty line to the end. The last \par is left out before
    ''' the RTF is read, which also reads memories saved before this without their added line.
    ''' </summary>
    Public Shadows Property Rtf() As String
        Get
            Return MyBase.Rtf
        End Get
        Set(ByVal value As String)
            MyBase.Rtf = System.Text.RegularExpressions.Regex.Replace(value, "\\par\s*}\s*$", "}")
        End Set
    End Property

    ''' <summary>
    ''' A Windows rich edit box starts the new line as Enter goes down, so frmMain, whose
    ''' KeyPreview swallows the Enter character, still gets new lines. Mono's box waits for that
    ''' character, which never comes, so the line break is put in here when the key goes down.
    ''' </summary>
    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        MyBase.OnKeyDown(e)
        If e.KeyCode = Keys.Enter AndAlso Not e.Handled AndAlso Not Me.ReadOnly Then
            SelectedText = vbLf
            e.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' Lays out the characters from charFrom up to charTo inside e.MarginBounds, wrapping lines at
    ''' spaces (a word wider than the margins is broken between characters), and draws them on
    ''' e.Graphics unless measureOnly. Stops before the first line that would cross the bottom
    ''' margin, though a page always takes at least one line. Returns the index of the first
    ''' character that did not fit, or charTo when all of them did.
    ''' </summary>
    Public Function FormatRange(ByVal measureOnly As Boolean, ByVal e As PrintPageEventArgs, ByVal charFrom As Integer, ByVal charTo As Integer) As Integer
        If PrintText Is Nothing Then KeepPrintText()

        Dim Area As Rectangle = e.MarginBounds
        Dim Last As Integer = Math.Min(charTo, PrintText.Length)
        Dim Pos As Integer = charFrom
        Dim Y As Single = Area.Top

        Do While Pos < Last
            ' Take whole words (each with the spaces after it) while the line, without its
            ' trailing spaces, still fits the width.
            Dim LineEnd As Integer = Pos
            Dim J As Integer = Pos
            Do While J < Last AndAlso Not IsLineBreak(PrintText.Chars(J))
                Dim WordEnd As Integer = J
                Do While WordEnd < Last AndAlso Not IsLineBreak(PrintText.Chars(WordEnd)) AndAlso PrintText.Chars(WordEnd) <> " "c
                    WordEnd += 1
                Loop
                If MeasureRange(e.Graphics, Pos, WordEnd) > Area.Width Then
                    If LineEnd = Pos Then
                        ' The first word alone is too wide: it is cut after the last character
                        ' that fits, keeping at least one.
                        LineEnd = Pos + 1
                        Do While LineEnd < WordEnd AndAlso MeasureRange(e.Graphics, Pos, LineEnd + 1) <= Area.Width
                            LineEnd += 1
                        Loop
                    End If
                    Exit Do
                End If
                J = WordEnd
                Do While J < Last AndAlso PrintText.Chars(J) = " "c
                    J += 1
                Loop
                LineEnd = J
            Loop

            ' The line is as tall as its tallest font; an empty line takes its line break's font.
            Dim LineHeight As Single = 0
            For I As Integer = Pos To Math.Max(LineEnd, Math.Min(Pos + 1, PrintText.Length)) - 1
                LineHeight = Math.Max(LineHeight, PrintFonts(I).GetHeight(e.Graphics))
            Next
            If Y + LineHeight > Area.Bottom AndAlso Y > Area.Top Then Exit Do

            If Not measureOnly Then DrawRange(e.Graphics, Pos, LineEnd, Area.Left, Y + LineHeight)
            Y += LineHeight

            ' A line break ends the line and is not carried to the next one.
            Pos = LineEnd
            If Pos < Last AndAlso PrintText.Chars(Pos) = vbCr Then Pos += 1
            If Pos < Last AndAlso PrintText.Chars(Pos) = vbLf Then Pos += 1
        Loop

        If Pos >= Last Then Return charTo
        Return Pos
    End Function

    ''' <summary>Releases the text, fonts and colours kept for the print job.</summary>
    Public Sub FormatRangeDone()
        PrintText = Nothing
        PrintFonts = Nothing
        PrintColors = Nothing
    End Sub

    ' The box's text is copied into a hidden RichTextBox through its RTF and read there one
    ' character at a time, so the visible selection and its events are left alone.
    Private Sub KeepPrintText()
        Using Copy As New RichTextBoxEx
            Copy.Font = Font
            Copy.ForeColor = ForeColor
            Copy.Rtf = Rtf
            PrintText = Copy.Text
            ReDim PrintFonts(PrintText.Length - 1)
            ReDim PrintColors(PrintText.Length - 1)
            For I As Integer = 0 To PrintText.Length - 1
                Copy.Select(I, 1)
                PrintFonts(I) = Copy.SelectionFont
                If PrintFonts(I) Is Nothing Then PrintFonts(I) = Font
                PrintColors(I) = Copy.SelectionColor
                If PrintColors(I).IsEmpty Then PrintColors(I) = ForeColor
            Next
        End Using
    End Sub

    Private Shared Function IsLineBreak(ByVal c As Char) As Boolean
        Return c = vbCr OrElse c = vbLf
    End Function

    ' Width of the characters from first up to last (not included), one piece per font.
    Private Function MeasureRange(ByVal g As Graphics, ByVal first As Integer, ByVal last As Integer) As Single
        Dim Width As Single = 0
        Dim PieceEnd As Integer
        Do While first < last
            PieceEnd = NextPiece(first, last)
            Width += g.MeasureString(PrintText.Substring(first, PieceEnd - first), PrintFonts(first), PointF.Empty, PrintFormat).Width
            first = PieceEnd
        Loop
        Return Width
    End Function

    ' Draws the characters from first up to last (not included) with their bottoms on baseY.
    Private Sub DrawRange(ByVal g As Graphics, ByVal first As Integer, ByVal last As Integer, ByVal x As Single, ByVal baseY As Single)
        Dim PieceEnd As Integer
        Dim Piece As String
        Do While first < last
            PieceEnd = NextPiece(first, last)
            Piece = PrintText.Substring(first, PieceEnd - first)
            Using PieceBrush As New SolidBrush(PrintColors(first))
                g.DrawString(Piece, PrintFonts(first), PieceBrush, x, baseY - PrintFonts(first).GetHeight(g), PrintFormat)
            End Using
            x += g.MeasureString(Piece, PrintFonts(first), PointF.Empty, PrintFormat).Width
            first = PieceEnd
        Loop
    End Sub

    ' End of the run of characters from first that share its font and colour, at most last.
    Private Function NextPiece(ByVal first As Integer, ByVal last As Integer) As Integer
        Dim PieceEnd As Integer = first + 1
        Do While PieceEnd < last AndAlso PrintFonts(PieceEnd).Equals(PrintFonts(first)) AndAlso PrintColors(PieceEnd) = PrintColors(first)
            PieceEnd += 1
        Loop
        Return PieceEnd
    End Function

    ' Pieces are measured without the padding GDI+ adds around a string, trailing spaces included,
    ' so that pieces drawn one after another join up.
    Private Shared ReadOnly PrintFormat As StringFormat = NewPrintFormat()

    Private Shared Function NewPrintFormat() As StringFormat
        Dim Format As StringFormat = CType(StringFormat.GenericTypographic.Clone(), StringFormat)
        Format.FormatFlags = Format.FormatFlags Or StringFormatFlags.MeasureTrailingSpaces
        Return Format
    End Function

End Class

End Namespace
