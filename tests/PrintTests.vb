Imports System.Drawing.Printing
Imports System.IO
Imports System.Reflection
Imports RememberWhen

''' <summary>The memory's text box: printing through frmMain, its formatting and links, and FormatRange's page breaks.</summary>
Public Class PrintTests

    ''' <summary>A main window on a fresh database, set up as on activation, holding a memory of so many paragraphs.</summary>
    Private Function NewMain(ByVal paragraphs As Integer) As frmMain
        FreshDatabase()
        Dim main As New frmMain
        main.Show()
        GetType(Form).GetMethod("OnActivated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main, {EventArgs.Empty})
        Application.DoEvents()
        main.txtSubject.Text = "Seaside"
        main.txtInfo.Text = String.Join(vbLf, Enumerable.Repeat("We walked along the beach and watched the waves roll in.", paragraphs))
        Return main
    End Function

    Private Sub Close(ByVal main As Form)
        WithDialogs(Sub() main.Close(), Answer(DialogResult.No))
    End Sub

    ''' <summary>The pages File > Print Preview shows, read from Mono's preview control.</summary>
    Private Function Preview(ByVal main As frmMain) As Bitmap()
        Dim pages() As Bitmap = Nothing
        WithDialogs(Sub() main.mnuPrintPreview.PerformClick(),
                    Sub(f As Form)
                        Dim control As PrintPreviewControl = CType(f, PrintPreviewDialog).PrintPreviewControl
                        control.Refresh()
                        Dim infos = CType(GetType(PrintPreviewControl).GetField("page_infos", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(control), PreviewPageInfo())
                        pages = infos.Select(Function(p) New Bitmap(p.Image)).ToArray()
                        f.DialogResult = DialogResult.Cancel
                    End Sub)
        Return pages
    End Function

    ''' <summary>
    ''' Rightmost column in the band of rows (0 if none) holding a pixel of nearly that colour; the
    ''' right margin (where frmMain draws its frames) is left out.
    ''' </summary>
    Private Function RightEdge(ByVal page As Bitmap, ByVal top As Integer, ByVal bottom As Integer, ByVal colour As Color) As Integer
        For x As Integer = page.Width - 100 To 0 Step -1
            For y As Integer = top To bottom
                Dim p As Color = page.GetPixel(x, y)
                If p.A > 128 AndAlso Math.Abs(CInt(p.R) - colour.R) + Math.Abs(CInt(p.G) - colour.G) + Math.Abs(CInt(p.B) - colour.B) < 60 Then Return x
            Next
        Next
        Return 0
    End Function

    <Fact>
    Public Sub PrintPreviewShowsTheHeaderAndTextAndALongMemoryContinuesWithAFooter()
        Dim main = NewMain(60)
        Dim pages = Preview(main)
        Assert.Equal(2, pages.Length)
        ' Margins 100 at the sides, 170 at the top and 120 at the bottom of an A4 page (in hundredths of an inch).
        Dim top As Integer = 170, bottom As Integer = pages(0).Height - 120
        Assert.True(RightEdge(pages(0), top - 60, top - 25, _Public.clrGadient2) > 100)
        Assert.True(RightEdge(pages(0), top - 20, top - 5, Color.Blue) > 100)
        Assert.True(RightEdge(pages(0), top, bottom, main.txtInfo.ForeColor) > 300)
        Assert.True(RightEdge(pages(1), top, top + 20, main.txtInfo.ForeColor) > 100)
        ' Page 1's footer reads "Seaside continues...", page 2's only "Seaside".
        Dim footer1 As Integer = RightEdge(pages(0), bottom + 20, bottom + 40, Color.Blue)
        Dim footer2 As Integer = RightEdge(pages(1), bottom + 20, bottom + 40, Color.Blue)
        Assert.True(footer2 > 100 AndAlso footer1 > footer2 + 50)
        Close(main)
    End Sub

    <Fact>
    Public Sub AMemoryThatFitsOnOnePageHasNoFooter()
        Dim main = NewMain(3)
        Dim pages = Preview(main)
        Assert.Equal(1, pages.Length)
        Assert.Equal(0, RightEdge(pages(0), pages(0).Height - 100, pages(0).Height - 80, Color.Blue))
        Close(main)
    End Sub

    <Fact>
    Public Sub PageSetupMarginsMoveThePrintedText()
        Dim main = NewMain(3)
        Dim left As Integer = -1
        AddHandler main.PrintDocument1.PrintPage, Sub(s, e) left = e.MarginBounds.Left
        ' Mono's page setup gives margins in millimetres: 50 mm is about 197 hundredths of an inch.
        WithDialogs(Sub() main.mnuPageSetup.PerformClick(),
                    Sub(f As Form)
                        f.Controls.Find("textbox_left", True)(0).Text = "50"
                        CType(f.Controls.Find("button_ok", True)(0), Button).PerformClick()
                    End Sub)
        Preview(main)
        Assert.InRange(left, 195, 199)
        Close(main)
    End Sub

    <Fact>
    Public Sub PrintSendsThePagesToTheDefaultPrinterAlsoAfterAPreview()
        ' Needs a default printer; with Debian's cups-pdf (see the README) the pages land as a PDF in ~/PDF.
        Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim started As Date = Now
        Dim main = NewMain(60)
        Preview(main)
        main.mnuPrint.PerformClick()
        Dim pdf As FileInfo = Nothing
        Dim wait As Stopwatch = Stopwatch.StartNew()
        Do While pdf Is Nothing AndAlso wait.ElapsedMilliseconds < 30000
            Threading.Thread.Sleep(200)
            If Directory.Exists(folder) Then pdf = New DirectoryInfo(folder).GetFiles("*.pdf").FirstOrDefault(Function(p) p.LastWriteTime >= started.AddSeconds(-1))
        Loop
        Assert.NotNull(pdf)
        Threading.Thread.Sleep(500)
        Assert.Equal(2, Text.RegularExpressions.Regex.Matches(File.ReadAllText(pdf.FullName, Text.Encoding.ASCII), "/Type\s*/Page[^s]").Count)
        Close(main)
    End Sub

    <Fact>
    Public Sub BoldItalicAndUnderlineAreSavedInTheMemorysRtf()
        Dim main = NewMain(1)
        main.txtInfo.Select(3, 6)
        main.mnuFormatBold.PerformClick()
        main.mnuFormatItalic.PerformClick()
        main.mnuFormatUnderlin.PerformClick()
        main.mnuFileSave.PerformClick()
        ' Saving reloads the memory from the database, so the box now holds the saved RTF.
        Dim info As String = CStr(New OleDbCommand("select Info from Memory", _Public.cn).ExecuteScalar())
        Assert.Contains("\b", info)
        main.txtInfo.Select(4, 1)
        Assert.Equal(FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline, main.txtInfo.SelectionFont.Style)
        main.txtInfo.Select(1, 1)
        Assert.Equal(FontStyle.Regular, main.txtInfo.SelectionFont.Style)
        Close(main)
    End Sub

    <Fact>
    Public Sub AWordSelectedWithTheKeyboardTakesBoldAndItalicTogetherAndBoldComesOffAgain()
        ' Mono's own RichTextBox reports the font before a selection made with the keyboard.
        Dim main = NewMain(0)
        main.txtInfo.Text = "one two three"
        Dim selectTwo = Sub()
                            main.txtInfo.Focus()
                            main.txtInfo.Select(4, 0)
                            Dim at As Point = main.txtInfo.PointToScreen(main.txtInfo.GetPositionFromCharIndex(1))
                            Process.Start("xdotool", "mousemove " & at.X & " " & at.Y + 5 & " key shift+Right shift+Right shift+Right").WaitForExit()
                            Dim wait As Stopwatch = Stopwatch.StartNew()
                            Do While main.txtInfo.SelectionLength < 3 AndAlso wait.ElapsedMilliseconds < 5000
                                Application.DoEvents()
                            Loop
                        End Sub
        selectTwo()
        main.mnuFormatBold.PerformClick()
        main.mnuFormatItalic.PerformClick()
        main.mnuFileSave.PerformClick()
        Assert.Contains("\i two\b0\i0", CStr(New OleDbCommand("select Info from Memory", _Public.cn).ExecuteScalar()))
        ' Opened again, the word shows as bold and italic, and Bold takes the bold off.
        main.mnuFileNew.PerformClick()
        WithDialogs(Sub() main.mnuFileOpen.PerformClick(), Sub(f As Form) CType(f, frmBrowse).btnOK.PerformClick())
        selectTwo()
        Assert.Equal(FlatStyle.Flat, main.btnFontBold.FlatStyle)
        Assert.Equal(FlatStyle.Flat, main.btnFontItalic.FlatStyle)
        main.mnuFormatBold.PerformClick()
        main.txtInfo.Select(5, 1)
        Assert.Equal(FontStyle.Italic, main.txtInfo.SelectionFont.Style)
        Close(main)
    End Sub

    <Fact>
    Public Sub EnterStartsANewLineThoughTheWindowSwallowsTheEnterCharacter()
        Dim main = NewMain(0)
        main.txtInfo.Text = "firstsecond"
        main.txtInfo.Select(5, 0)
        ' Enter goes down (WM_KEYDOWN), then its character comes (WM_CHAR), as from the keyboard.
        For Each msg As Integer In {&H100, &H102}
            GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main.txtInfo, {Message.Create(main.txtInfo.Handle, msg, New IntPtr(13), IntPtr.Zero)})
        Next
        Assert.Equal("first" & vbLf & "second", main.txtInfo.Text)
        Close(main)
    End Sub

    <Fact>
    Public Sub TheWrappedFirstParagraphCanBeCentredFromItsSecondLine()
        ' Mono's own RichTextBox fails to read the alignment there, which frmMain does on every move of the caret.
        Dim main = NewMain(0)
        main.txtInfo.Text = String.Join(" ", Enumerable.Repeat("sand", 200)) & vbLf & "Home again."
        main.txtInfo.Select(500, 0)
        main.btnJustCenter.PerformClick()
        Assert.Equal(HorizontalAlignment.Center, main.txtInfo.SelectionAlignment)
        Assert.Equal(FlatStyle.Flat, main.btnJustCenter.FlatStyle)
        main.txtInfo.Select(main.txtInfo.TextLength - 2, 0)
        Assert.Equal(HorizontalAlignment.Left, main.txtInfo.SelectionAlignment)
        Close(main)
    End Sub

    <Fact>
    Public Sub ClickingALinkOpensItWithTheDesktop()
        ' xdg-open is replaced by a script that notes what it was asked to open.
        Dim bin As String = Path.Combine(Path.GetTempPath(), "xdg-open-stand-in")
        Directory.CreateDirectory(bin)
        Dim opened As String = Path.Combine(bin, "opened")
        File.Delete(opened)
        File.WriteAllText(Path.Combine(bin, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > " & opened & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(bin, "xdg-open")).WaitForExit()
        Dim oldPath As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", bin & ":" & oldPath)
        Dim main = NewMain(0)
        main.txtInfo.Text = "See http://example.com/beach today"
        main.txtInfo.Refresh()
        Application.DoEvents()
        Dim at As Point = main.txtInfo.GetPositionFromCharIndex(10)
        ' Mono finds the link under the pointer as it moves, and opens it on the press.
        For Each name As String In {"OnMouseMove", "OnMouseDown", "OnMouseUp"}
            Dim button As MouseButtons = If(name = "OnMouseMove", MouseButtons.None, MouseButtons.Left)
            GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main.txtInfo, {New MouseEventArgs(button, 1, at.X + 2, at.Y + 5, 0)})
        Next
        Dim wait As Stopwatch = Stopwatch.StartNew()
        Do Until File.Exists(opened) OrElse wait.ElapsedMilliseconds > 5000
            Threading.Thread.Sleep(100)
        Loop
        ' The stand-in is taken off PATH again, so the real xdg-open serves the other tests.
        Environment.SetEnvironmentVariable("PATH", oldPath)
        Assert.Equal("http://example.com/beach", File.ReadAllText(opened).Trim())
        Close(main)
    End Sub

    ''' <summary>Lays out box's text from charFrom on a page whose margins are the rectangle; the next page's first character.</summary>
    Private Function Page(ByVal box As RichTextBoxEx, ByVal margins As Rectangle, ByVal charFrom As Integer, Optional ByVal picture As Bitmap = Nothing, Optional ByVal measureOnly As Boolean = True) As Integer
        Using g As Graphics = Graphics.FromImage(If(picture, New Bitmap(1, 1)))
            g.PageUnit = GraphicsUnit.Display
            Return box.FormatRange(measureOnly, New PrintPageEventArgs(g, margins, New Rectangle(0, 0, 850, 1100), Nothing), charFrom, box.TextLength)
        End Using
    End Function

    <Fact>
    Public Sub FormatRangeStopsAtTheBottomMarginAndTheNextPageResumesThere()
        Dim box As New RichTextBoxEx
        box.Text = String.Join(vbLf, Enumerable.Range(1, 40).Select(Function(i) "Line " & i & " goes on and on for a good few words."))
        Dim margins As New Rectangle(100, 100, 150, 200)
        Dim ends As New List(Of Integer)
        Dim at As Integer = 0
        Do While at < box.TextLength
            at = Page(box, margins, at)
            ends.Add(at)
        Loop
        box.FormatRangeDone()
        ' Each page ends where a line starts, and each takes some text.
        Assert.True(ends.Count > 3)
        For i As Integer = 0 To ends.Count - 2
            Assert.Contains(CStr(box.Text(ends(i) - 1)), " " & vbLf)
            Assert.True(i = 0 OrElse ends(i) > ends(i - 1))
        Next
        Assert.Equal(box.TextLength, ends.Last())
    End Sub

    <Fact>
    Public Sub AWordWiderThanThePageIsCutAndOnlyDrawnWhenAsked()
        Dim box As New RichTextBoxEx
        box.Text = New String("W"c, 300)
        box.Font = New Font("Verdana", 40)
        Dim picture As New Bitmap(850, 1100)
        ' Lines taller than the page still go one to a page, so printing always gets to the end.
        Dim first As Integer = Page(box, New Rectangle(100, 100, 600, 10), 0, picture)
        Assert.InRange(first, 2, 299)
        Assert.Equal(0, RightEdge(picture, 0, 1099, Color.Black))
        Assert.Equal(first * 2, Page(box, New Rectangle(100, 100, 600, 10), first, picture, False))
        Assert.InRange(RightEdge(picture, 100, 200, Color.Black), 600, 700)
        box.FormatRangeDone()
    End Sub

End Class
