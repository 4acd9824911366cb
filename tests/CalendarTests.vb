Imports System.Linq
Imports System.Reflection
Imports RememberWhen

''' <summary>The calendar view as frmMain opens it: colours by count, the year box, and what a day opens.</summary>
Public Class CalendarTests

    ''' <summary>
    ''' Read once per test, so every memory a test adds falls in the year the calendar is expected
    ''' to open on.
    ''' </summary>
    Private ReadOnly Year As Integer = Now.Year

    Private Sub AddMemory(ByVal day As Date, ByVal subject As String)
        ' Goes straight through the shared connection before the calendar opens, so the calendar's
        ' own query finds the row. The two ? marks are bound by position, so the first Add fills
        ' MemoryDate and the second Subject whatever their names. Review and DateUncertain are
        ' Yes/No columns, given as 0.
        Dim cmd As New OleDbCommand("insert into Memory (MemoryDate, Review, DateUncertain, Subject, Info) values (?, 0, 0, ?, '')", _Public.cn)
        cmd.Parameters.Add("@MemoryDate", OleDbType.Date).Value = day
        cmd.Parameters.Add("@Subject", OleDbType.VarChar).Value = subject
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>Clicks the toolbar's calendar button and answers the calendar, then any dialog after it.</summary>
    Private Function OpenCalendar(ByVal main As frmMain, ByVal ParamArray answers() As Action(Of Form)) As List(Of String)
        ' The calendar is the first answer, and any later answers go to the dialogs that follow it
        ' in order. The list returned is what the tests read to see which dialogs appeared.
        Return WithDialogs(Sub() main.btnCalendar.PerformClick(), answers)
    End Function

    Private Function Days(ByVal cal As Form, ByVal month As Integer) As IEnumerable(Of Label)
        ' The group box is named from the invariant English month name, so month 3 gives
        ' "grpMarch" whatever the thread culture. Only labels with a Tag count as day cells, and
        ' that includes the blank padding cells.
        Dim grp = cal.Controls("grp" & Globalization.CultureInfo.InvariantCulture.DateTimeFormat.GetMonthName(month))
        Return grp.Controls.OfType(Of Label)().Where(Function(l) CStr(l.Tag) <> "")
    End Function

    Private Function Day(ByVal cal As Form, ByVal month As Integer, ByVal d As Integer) As Label
        ' The day number is matched on the label text. First throws if no cell shows that number.
        Return Days(cal, month).First(Function(l) l.Text = d.ToString())
    End Function

    Private Sub Click(ByVal label As Label)
        ' Label has no PerformClick, so the protected OnClick is invoked by reflection to raise
        ' Click as a mouse click would.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(label, New Object() {EventArgs.Empty})
    End Sub

    Private Function ClickDay(ByVal month As Integer, ByVal d As Integer) As Action(Of Form)
        Return Sub(f As Form) Click(Day(f, month, d))
    End Function

    Private Sub Close(ByVal main As Form)
        ' Runs through WithDialogs like the other actions that may raise a dialog, with no answers
        ' given.
        WithDialogs(Sub() main.Close())
    End Sub

    <Fact>
    Public Sub OpensOnThisYearWithEveryMonthLaidOutAndDaysColouredByCount()
        Dim main = StartedMain()
        ' Three days get one, two and three memories, one for each population colour. 6 January
        ' stays empty as the zero case.
        AddMemory(New Date(Year, 1, 5), "One")
        AddMemory(New Date(Year, 12, 24), "Two") : AddMemory(New Date(Year, 12, 24), "Two")
        For i = 1 To 3 : AddMemory(New Date(Year, 7, 4), "Three") : Next
        Dim seen = OpenCalendar(main, Sub(f As Form)
                                          Dim cal = CType(f, frmCalanderView)
                                          Assert.Equal(Year, CInt(cal.nudYear.Value))
                                          For m = 1 To 12
                                              ' Cells with empty text are padding around the
                                              ' month, so the filled cells should equal the
                                              ' month's length, for example 29 in a leap February.
                                              Assert.Equal(Date.DaysInMonth(Year, m), Days(cal, m).Count(Function(l) l.Text <> ""))
                                              ' Day 1 sits in its weekday's column.
                                              Assert.Equal(CInt(New Date(Year, m, 1).DayOfWeek) + 1, CInt(CStr(Day(cal, m, 1).Tag).Substring(1)))
                                          Next
                                          ' The empty day takes the zero-count colour.
                                          Assert.Equal(clrGadient2, Day(cal, 1, 6).BackColor)
                                          Assert.Equal(clrPopulation1, Day(cal, 1, 5).BackColor)
                                          Assert.Equal(clrPopulation2, Day(cal, 12, 24).BackColor)
                                          Assert.Equal(clrPopulation3, Day(cal, 7, 4).BackColor)
                                          Assert.Equal("1 Memory", cal.lblTextOne.Text)
                                          Assert.Equal("3+ Memories", cal.lblTextThree.Text)
                                          f.Close()
                                      End Sub)
        ' Only the calendar was shown.
        Assert.StartsWith("Calendar View", seen.Single())
        Close(main)
    End Sub

    <Fact>
    Public Sub YearBoxRedrawsTheMonthsForThatYear()
        Dim main = StartedMain()
        ' A VB date literal is always month/day, so this is 29 February in any culture.
        AddMemory(#2/29/2024#, "Leap day")
        OpenCalendar(main, Sub(f As Form)
                               Dim cal = CType(f, frmCalanderView)
                               ' A day-first locale still lays each month out from its own first weekday.
                               Dim before = Threading.Thread.CurrentThread.CurrentCulture
                               ' The en-GB culture is set only while the year changes, so the
                               ' redraw runs under a day-first culture. Finally restores the old
                               ' culture even if setting the value throws.
                               Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
                               Try
                                   cal.nudYear.Value = 2024
                               Finally
                                   Threading.Thread.CurrentThread.CurrentCulture = before
                               End Try
                               ' 1 February 2024 must sit in the column of its weekday, where
                               ' Sunday is 1.
                               Assert.Equal(CInt(#2/1/2024#.DayOfWeek) + 1, CInt(CStr(Day(cal, 2, 1).Tag).Substring(1)))
                               Assert.Equal(clrPopulation1, Day(cal, 2, 29).BackColor)
                               ' 2023 is not a leap year, so February redraws with 28 filled
                               ' cells.
                               cal.nudYear.Value = 2023
                               Assert.Equal(28, Days(cal, 2).Count(Function(l) l.Text <> ""))
                               f.Close()
                           End Sub)
        Close(main)
    End Sub

    <Fact>
    Public Sub DayWithOneMemoryOpensItInTheMainWindow()
        Dim main = StartedMain()
        AddMemory(New Date(Year, 1, 5), "Skating")
        OpenCalendar(main, ClickDay(1, 5))
        Assert.Equal("Skating", main.txtSubject.Text)
        ' The date box shows the short date in the current culture.
        Assert.Equal(New Date(Year, 1, 5).ToShortDateString(), main.txtEnterDate.Text)
        Close(main)
    End Sub

    <Fact>
    Public Sub DayWithSeveralMemoriesOpensTheSearchGridForThatDay()
        Dim main = StartedMain()
        AddMemory(New Date(Year, 3, 6), "First") : AddMemory(New Date(Year, 3, 6), "Second")
        AddMemory(New Date(Year, 3, 7), "Other day")
        Dim rows As Integer
        ' The second answer handles the grid that opens after the day click. It records the row
        ' count while the grid is open, then cancels it.
        Dim seen = OpenCalendar(main, ClickDay(3, 6), Sub(f As Form)
                                                         rows = _Public.MemoryTable.Rows.Count
                                                         f.DialogResult = DialogResult.Cancel
                                                     End Sub)
        Assert.Equal(2, seen.Count)
        ' The grid's entry names the clicked day, so the query is for that date only and the
        ' memory on 7 March is left out.
        Assert.Contains(New Date(Year, 3, 6).ToShortDateString(), seen(1))
        Assert.Equal(2, rows)
        ' Cancelling the grid starts a new memory.
        Assert.Equal(DataRowState.Added, _Public.MemoryTable.Rows(0).RowState)
        Close(main)
    End Sub

    <Fact>
    Public Sub DayWithNoMemoryStartsANewOne()
        Dim main = StartedMain()
        ' The old table reference is kept to show that the click replaces MemoryTable rather than
        ' editing it.
        Dim before = _Public.MemoryTable
        OpenCalendar(main, ClickDay(1, 7))
        Assert.NotSame(before, _Public.MemoryTable)
        ' The new table holds exactly one row, and that row is unsaved.
        Assert.Equal(DataRowState.Added, _Public.MemoryTable.Rows.Cast(Of DataRow)().Single().RowState)
        Close(main)
    End Sub

    <Fact>
    Public Sub DoneClosesTheCalendarAndLeavesTheMemoryAlone()
        Dim main = StartedMain()
        Dim before = _Public.MemoryTable
        Dim cal As Form = Nothing
        Dim seen = OpenCalendar(main, Sub(f As Form)
                                          cal = f
                                          CType(f, frmCalanderView).btnCancel.PerformClick()
                                      End Sub)
        Assert.Single(seen)
        Assert.False(cal.Visible)
        ' The same table object shows that nothing was loaded or started.
        Assert.Same(before, _Public.MemoryTable)
        Close(main)
    End Sub

    <Fact>
    Public Sub BlankCellIsIgnored()
        Dim main = StartedMain()
        OpenCalendar(main, Sub(f As Form)
                               ' Blank cells carry a Tag too, so Days finds them. Clicking one
                               ' leaves the dialog open with no result.
                               Click(Days(f, 1).First(Function(l) l.Text = ""))
                               Assert.Equal(DialogResult.None, f.DialogResult)
                               f.Close()
                           End Sub)
        Close(main)
    End Sub

    <Fact>
    Public Sub BandsAndLegendFollowThePropertiesCounts()
        Dim main = StartedMain()
        ' These globals are the band thresholds the calendar reads when it opens. Three memories
        ' fall in the 2–3 band, so they take the first population colour. Each legend range runs
        ' up to one below the next threshold.
        intPopulation1 = 2 : intPopulation2 = 4 : intPopulation3 = 6
        For i = 1 To 3 : AddMemory(New Date(Year, 1, 5), "Many") : Next
        OpenCalendar(main, Sub(f As Form)
                               Dim cal = CType(f, frmCalanderView)
                               Assert.Equal(clrPopulation1, Day(cal, 1, 5).BackColor)
                               Assert.Equal("0 - 1 Memories", cal.lblTextZero.Text)
                               Assert.Equal("2 - 3 Memories", cal.lblTextOne.Text)
                               Assert.Equal("4 - 5 Memories", cal.lblTextTwo.Text)
                               Assert.Equal("6+ Memories", cal.lblTextThree.Text)
                               f.Close()
                           End Sub)
        Close(main)
    End Sub

End Class
