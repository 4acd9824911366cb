' Shows a modal calendar for one year in which each day's label is coloured by how many memories
' fall on that date, and returns LastClicked when the dialog closes. ShowForm sets the year
' spinner to the current year and calls SetDates. For each of the twelve month group boxes,
' SetDates turns every tagged day label into a day number using the week row and weekday column
' held in its Tag, then asks DateCountColor for a colour. DateCountColor finds the day's count in
' MemoryCountTable and picks one of four colours using the thresholds intPopulation1,
' intPopulation2 and intPopulation3. The Load handler writes a legend built on the same bands.
' Changing the year, or leaving the spinner, rebuilds the grid, but only after ShowForm has set
' IsDisplayed.
Partial Public Class frmCalanderView
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Blocks until the dialog closes, then returns whatever LastClicked holds at that moment.
    ''' </summary>
    Public Function ShowForm() As String
        ' IsDisplayed is set before the year is assigned so the ValueChanged handler, which checks
        ' this flag, is allowed to rebuild the grid when the year changes.
        IsDisplayed = True
        Me.nudYear.Value = Now.Year
        ' NumericUpDown raises ValueChanged only when the value actually changes. If the spinner
        ' already showed the current year, no event fires, so this explicit call makes sure the
        ' grid is filled before the dialog appears.
        SetDates()
        ' ShowDialog makes the form modal, so the Return below runs only after the user closes it.
        Me.ShowDialog()
        Return LastClicked
    End Function

    Private Sub PaintGradient()
        Dim bmpGradient As New Bitmap(Me.Width, Me.Height)  'create the bitmap the same size as the form
        Dim g As Graphics = Graphics.FromImage(bmpGradient) 'Create a graphics image from the bitmap
        'draw the gradient
        Dim lgBrush As New Drawing2D.LinearGradientBrush(Me.ClientRectangle, clrGadient1, clrGadient2, Drawing2D.LinearGradientMode.Vertical)
        ' The vertical gradient goes from clrGadient1 at the top to clrGadient2 at the bottom,
        ' spanning the form's client rectangle.
        g.FillRectangle(lgBrush, Me.ClientRectangle)
        ' Once the bitmap becomes the BackgroundImage, the form draws it behind all child
        ' controls.
        Me.BackgroundImage = bmpGradient    'set the background to the gradient.
    End Sub

    ''' <summary>
    ''' Applies the theme colours and writes the legend text. The legend's four bands match the
    ''' tests in DateCountColor: below intPopulation1, then intPopulation1, intPopulation2 and
    ''' intPopulation3 and above.
    ''' </summary>
    Private Sub frmCalanderView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetLabelColors()
        Me.BackColor = clrGadient1
        Me.Panel8.BackColor = clrGadient1
        ' lblZero takes clrGadient2 because DateCountColor returns that colour for days whose
        ' count is below intPopulation1, including days with no row at all.
        Me.lblZero.BackColor = clrGadient2
        Me.lblOne.BackColor = clrPopulation1
        Me.lblTwo.BackColor = clrPopulation2
        Me.lblThree.BackColor = clrPopulation3

        Me.grpJanuary.BackColor = clrGadient1
        Me.grpFebruary.BackColor = clrGadient1
        Me.grpMarch.BackColor = clrGadient1
        Me.grpApril.BackColor = clrGadient1
        Me.grpMay.BackColor = clrGadient1
        Me.grpJune.BackColor = clrGadient1
        Me.grpJuly.BackColor = clrGadient1
        Me.grpAugust.BackColor = clrGadient1
        Me.grpSeptember.BackColor = clrGadient1
        Me.grpOctober.BackColor = clrGadient1
        Me.grpNovember.BackColor = clrGadient1
        Me.grpDecember.BackColor = clrGadient1

        Me.nudYear.BackColor = WorkspaceColor
        Me.nudYear.ForeColor = clrWorkSpaceFont

        ' With a threshold of 1, the lowest band can only hold a count of 0, so it reads "No
        ' Memories". Otherwise it spans 0 up to one less than the threshold. For example,
        ' intPopulation1 = 3 gives "0 - 2 Memories".
        If intPopulation1 = 1 Then
            Me.lblTextZero.Text = "No Memories"
        Else
            Me.lblTextZero.Text = "0 - " & (intPopulation1 - 1).ToString & " Memories"
        End If
        ' When the next threshold is just one higher, this band holds a single count and is shown
        ' without a range. For example, thresholds 2 and 3 give "2 Memories", while 2 and 5 give
        ' "2 - 4 Memories".
        If intPopulation1 + 1 = intPopulation2 Then
            If intPopulation1 = 1 Then
                Me.lblTextOne.Text = intPopulation1.ToString & " Memory"
            Else
                Me.lblTextOne.Text = intPopulation1.ToString & " Memories"
            End If
        Else
            Me.lblTextOne.Text = intPopulation1.ToString & " - " & (intPopulation2 - 1).ToString & " Memories"
        End If
        ' Same single-count test as above, for the band between intPopulation2 and intPopulation3.
        ' With thresholds 1, 3 and 5 the legend reads "No Memories", "1 - 2 Memories", "3 - 4
        ' Memories" and "5+ Memories".
        If intPopulation2 + 1 = intPopulation3 Then
            If intPopulation2 = 1 Then
                Me.lblTextTwo.Text = intPopulation2.ToString & " Memory"
            Else
                Me.lblTextTwo.Text = intPopulation2.ToString & " Memories"
            End If
        Else
            Me.lblTextTwo.Text = intPopulation2.ToString & " - " & (intPopulation3 - 1).ToString & " Memories"
        End If
        ' The top band has no upper limit, so it is shown as the threshold followed by "+".
        If intPopulation3 = 1 Then
            Me.lblTextThree.Text = intPopulation3.ToString & "+ Memory"
        Else
            Me.lblTextThree.Text = intPopulation3.ToString & "+ Memories"
        End If
    End Sub

    ''' <summary>
    ''' Fills all twelve month grids for the year in nudYear. The same block repeats once per month,
    ''' and only the month number and the group box change between copies.
    ''' </summary>
    Public Sub SetDates()
        ' This runs before any label is coloured, because each DateCountColor call below reads
        ' MemoryCountTable for the year's days.
        Call CountMemories(Me.nudYear.Value.ToString)
        Dim Control As Control
        Dim ThisDayOfTheMonth As Integer
        Dim ThisLabel As MyLabel
        Dim ThisDate As System.DateTime
        Dim ThisDateString As String
        Dim DaysInMonth As Integer
        Dim StartingDOW As Integer
        ' Each month's first day is built from numbers, as DaysInMonth is, so no culture can read
        ' the month as the day.
        ThisDate = New Date(Me.nudYear.Value, 1, 1)
        DaysInMonth = DateTime.DaysInMonth(Me.nudYear.Value, 1)
        ' DayOfWeek counts Sunday as 0 through Saturday as 6. That value is the column offset of
        ' the month's first day.
        StartingDOW = ThisDate.DayOfWeek
        For Each Control In Me.grpJanuary.Controls
            ' Only labels with a non-empty Tag are treated as day cells. Any other controls in the
            ' group box are left alone.
            If TypeOf (Control) Is Label Then
                ThisLabel = CType(Control, MyLabel)
                ThisDateString = CType(ThisLabel.Tag, String)
                ' In Visual Basic, a Nothing string compares equal to "", so labels with no Tag at
                ' all are skipped here as well.
                If ThisDateString <> "" Then
                    ' The Tag must hold at least two digit characters. The first is a 1-based week
                    ' row and the second is a 1-based weekday column with Sunday as 1. This step
                    ' turns the row into the count of days in earlier rows.
                    ThisDayOfTheMonth = CType(ThisDateString.Substring(0, 1), Integer) - 1
                    ThisDayOfTheMonth *= 7
                    ' Subtracting StartingDOW shifts the columns so the first day of the month
                    ' lands under its weekday. For a month starting on Monday (StartingDOW 1), tag
                    ' "11" gives 0 (blank), tag "12" gives 1, and tag "21" gives 7 + 1 - 1 = 7.
                    ThisDayOfTheMonth += CType(ThisDateString.Substring(1, 1), Integer) - StartingDOW
                    ' Cells before the first day give zero or less, and cells after the month's
                    ' end exceed DaysInMonth; both kinds are blanked. For a 30-day month starting
                    ' on Saturday (StartingDOW 6), tag "17" is day 1 and tag "62" gives 35 + 2 - 6
                    ' = 31, which is blank.
                    If ThisDayOfTheMonth > 0 And ThisDayOfTheMonth <= DaysInMonth Then
                        ThisLabel.Text = ThisDayOfTheMonth.ToString
                        ' The key is built as month/day/year with no leading zeros and must match
                        ' the text DateCountColor compares it with exactly, or the day shows as
                        ' having no memories.
                        ThisLabel.BackColor = DateCountColor("1/" & ThisDayOfTheMonth.ToString & "/" & Me.nudYear.Value.ToString)
                    Else
                        ' Blank cells take the group box colour so they blend in. Their text is
                        ' cleared so a day number left from an earlier year does not remain.
                        ThisLabel.Text = ""
                        ThisLabel.BackColor = clrGadient1
                    End If
                    ' The text colour is reset on every tagged cell, blank or not, so each rebuild
                    ' starts from the same look.
                    ThisLabel.ForeColor = Color.Black
                End If
            End If
        Next
        ' Update paints the group box right away, so each month appears as soon as it is filled
        ' rather than after all twelve are done.
        Me.grpJanuary.Update()
        ' From here the January block repeats for February through December. Only the month number
        ' in the Date, the DaysInMonth call and the key prefix change.
        ThisDate = New Date(Me.nudYear.Value, 2, 1)
        DaysInMonth = DateTime.DaysInMonth(Me.nudYear.Value, 2)
        StartingDOW = ThisDate.DayOfWeek
        For Each Control In Me.grpFebruary.Controls
            If TypeOf (Control) Is Label Then
                ThisLabel = CType(Control, MyLabel)
                ThisDateString = CType(ThisLabel.Tag, String)
                If ThisDateString <> "" Then
                    ThisDayOfTheMonth = CType(ThisDateString.Substring(0, 1), Integer) - 1
                    ThisDayOfTheMonth *= 7
                    ThisDayOfTheMonth += CType(ThisDateString.Substring(1, 1), Integer) - StartingDOW
                    If ThisDayOfTheMonth > 0 And ThisDayOfTheMonth <= DaysInMonth Then
                        ThisLabel.Text = ThisDayOfTheMonth.ToString
                        ThisLabel.BackColor = DateCountColor("2/" & ThisDayOfTheMonth.ToString & "/" & Me.nudYear.Value.ToString)
                    Else
                        ThisLabel.Text = ""
                        ThisLabel.BackColor = clrGadient1
                    End If
                    ThisLabel.ForeColor = Color.Black
                End If
            End If
        Next
        Me.grpFebruary.Update()
        ThisDate = New Date(Me.nudYear.Value, 3, 1)
        DaysInMonth = DateTime.DaysInMonth(Me.nudYear.Value, 3)
        StartingDOW = ThisDate.DayOfWeek
        For Each Control In Me.grpMarch.Controls
            If TypeOf (Control) Is Label Then
                ThisLabel = CType(Control, MyLabel)
                ThisDateString = CType(ThisLabel.Tag, String)
                If ThisDateString <> "" Then
                    ThisDayOfTheMonth = CType(ThisDateString.Substring(0, 1), Integer) - 1
                    ThisDayOfTheMonth *= 7
                    ThisDayOfTheMonth += CType(ThisDateString.Substring(1, 1), Integer) - StartingDOW
                    If ThisDayOfTheMonth > 0 And ThisDayOfTheMonth <= DaysInMonth Then
                        ThisLabel.Text = ThisDayOfTheMonth.ToString
                        ThisLabel.BackColor = DateCountColor("3/" & ThisDayOfTheMonth.ToString & "/" & Me.nudYear.Value.ToString)
                    Else
                        ThisLabel.Text = ""
                        ThisLabel.BackColor = clrGadient1
                    End If
                    ThisLabel.ForeColor = Color.Black
                End If
            End If
        Next
        Me.grpMarch.Update()
        ThisDate = New Date(Me.nudYear.Value, 4, 1)
        DaysInMonth = DateTime.DaysInMonth(Me.nudYear.Value, 4)
        StartingDOW = ThisDate.DayOfWeek
        For Each Control In Me.grpApril.Controls
            If TypeOf (Control) Is Label Then
                ThisLabel = CType(Control, MyLabel)
                ThisDateString = CType(ThisLabel.Tag, String)
                If ThisDateString <> "" Then
                    ThisDayOfTheMonth = CType(ThisDateString.Substring(0, 1), Integer) - 1
                    ThisDayOfTheMonth *= 7
                    ThisDayOfTheMonth += CType(ThisDateString.Substring(1, 1), Integer) - StartingDOW
                    If ThisDayOfTheMonth > 0 And ThisDayOfTheMonth <= DaysInMonth Then
                        ThisLabel.Text = ThisDayOfTheMonth.ToString
                        ThisLabel.BackColor = DateCountColor("4/" & ThisDayOfTheMonth.ToString & "/" & Me.nudYear.Value.ToString)
                    Else
                        ThisLabel.Text = ""
                        ThisLabel.BackColor = clrGadient1
                    End If
                    ThisLabel.ForeColor = Color.Black
                End If
            End If
        Next
        Me.grpApril.Update()
        ThisDate = New Date(Me.nudYear.Value, 5, 1)
        DaysInMonth = DateTime.DaysInMonth(Me.nudYear.Value, 5)
        StartingDOW = ThisDate.DayOfWeek
        For Each Control In Me.grpMay.Controls
            If TypeOf (Control) Is Label Then
                ThisLabel = CType(Control, MyLabel)
                ThisDateString = CType(ThisLabel.Tag, String)
                If ThisDateString <> "" Then
                    ThisDayOfTheMonth = CType(ThisDateString.Substring(0, 1), Integer) - 1
                    ThisDayOfTheMonth *= 7
                    ThisDayOfTheMonth += CType(ThisDateString.Substring(1, 1), Integer) - StartingDOW
                    If ThisDayOfTheMonth > 0 And ThisDayOfTheMonth <= DaysInMonth Then
                        ThisLabel.Text = ThisDayOfTheMonth.ToString
                        ThisLabel.BackColor = DateCountColor("5/" & ThisDayOfTheMonth.ToString & "/" & Me.nudYear.Value.ToString)
                    Else
                        ThisLabel.Text = ""
                        ThisLabel.BackColor = clrGadient1
                    End If
                    ThisLabel.ForeColor = Color.Black
                End If
            End If
        Next
        Me.grpMay.Update()
        ThisDate = New Date(Me.nudYear.Value, 6, 1)
        DaysInMonth = DateTime.DaysInMonth(Me.nudYear.Value, 6)
        StartingDOW = ThisDate.DayOfWeek
        For Each Control In Me.grpJune.Controls
            If TypeOf (Control) Is Label Then
                ThisLabel = CType(Control, MyLabel)
                ThisDateString = CType(ThisLabel.Tag, String)
                If ThisDateString <> "" Then
                    ThisDayOfTheMonth = CType(ThisDateString.Substring(0, 1), Integer) - 1
                    ThisDayOfTheMonth *= 7
                    ThisDayOfTheMonth += CType(ThisDateString.Substring(1, 1), Integer) - StartingDOW
                    If ThisDayOfTheMonth > 0 And ThisDayOfTheMonth <= DaysInMonth Then
                        ThisLabel.Text = ThisDayOfTheMonth.ToString
                        ThisLabel.BackColor = DateCountColor("6/" & ThisDayOfTheMonth.ToString & "/" & Me.nudYear.Value.ToString)
                    Else
                        ThisLabel.Text = ""
                        ThisLabel.BackColor = clrGadient1
                    End If
                    ThisLabel.ForeColor = Color.Black
                End If
            End If
        Next
        Me.grpJune.Update()
        ThisDate = New Date(Me.nudYear.Value, 7, 1)
        DaysInMonth = DateTime.DaysInMonth(Me.nudYear.Value, 7)
        StartingDOW = ThisDate.DayOfWeek
        For Each Control In Me.grpJuly.Controls
            If TypeOf (Control) Is Label Then
                ThisLabel = CType(Control, MyLabel)
                ThisDateString = CType(ThisLabel.Tag, String)
                If ThisDateString <> "" Then
                    ThisDayOfTheMonth = CType(ThisDateString.Substring(0, 1), Integer) - 1
                    ThisDayOfTheMonth *= 7
                    ThisDayOfTheMonth += CType(ThisDateString.Substring(1, 1), Integer) - StartingDOW
                    If ThisDayOfTheMonth > 0 And ThisDayOfTheMonth <= DaysInMonth Then
                        ThisLabel.Text = ThisDayOfTheMonth.ToString
                        ThisLabel.BackColor = DateCountColor("7/" & ThisDayOfTheMonth.ToString & "/" & Me.nudYear.Value.ToString)
                    Else
                        ThisLabel.Text = ""
                        ThisLabel.BackColor = clrGadient1
                    End If
                    ThisLabel.ForeColor = Color.Black
                End If
            End If
        Next
        Me.grpJuly.Update()
        ThisDate = New Date(Me.nudYear.Value, 8, 1)
        DaysInMonth = DateTime.DaysInMonth(Me.nudYear.Value, 8)
        StartingDOW = ThisDate.DayOfWeek
        For Each Control In Me.grpAugust.Controls
            If TypeOf (Control) Is Label Then
                ThisLabel = CType(Control, MyLabel)
                ThisDateString = CType(ThisLabel.Tag, String)
                If ThisDateString <> "" Then
                    ThisDayOfTheMonth = CType(ThisDateString.Substring(0, 1), Integer) - 1
                    ThisDayOfTheMonth *= 7
                    ThisDayOfTheMonth += CType(ThisDateString.Substring(1, 1), Integer) - StartingDOW
                    If ThisDayOfTheMonth > 0 And ThisDayOfTheMonth <= DaysInMonth Then
                        ThisLabel.Text = ThisDayOfTheMonth.ToString
                        ThisLabel.BackColor = DateCountColor("8/" & ThisDayOfTheMonth.ToString & "/" & Me.nudYear.Value.ToString)
                    Else
                        ThisLabel.Text = ""
                        ThisLabel.BackColor = clrGadient1
                    End If
                    ThisLabel.ForeColor = Color.Black
                End If
            End If
        Next
        Me.grpAugust.Update()
        ThisDate = New Date(Me.nudYear.Value, 9, 1)
        DaysInMonth = DateTime.DaysInMonth(Me.nudYear.Value, 9)
        StartingDOW = ThisDate.DayOfWeek
        For Each Control In Me.grpSeptember.Controls
            If TypeOf (Control) Is Label Then
                ThisLabel = CType(Control, MyLabel)
                ThisDateString = CType(ThisLabel.Tag, String)
                If ThisDateString <> "" Then
                    ThisDayOfTheMonth = CType(ThisDateString.Substring(0, 1), Integer) - 1
                    ThisDayOfTheMonth *= 7
                    ThisDayOfTheMonth += CType(ThisDateString.Substring(1, 1), Integer) - StartingDOW
                    If ThisDayOfTheMonth > 0 And ThisDayOfTheMonth <= DaysInMonth Then
                        ThisLabel.Text = ThisDayOfTheMonth.ToString
                        ThisLabel.BackColor = DateCountColor("9/" & ThisDayOfTheMonth.ToString & "/" & Me.nudYear.Value.ToString)
                    Else
                        ThisLabel.Text = ""
                        ThisLabel.BackColor = clrGadient1
                    End If
                    ThisLabel.ForeColor = Color.Black
                End If
            End If
        Next
        Me.grpSeptember.Update()
        ThisDate = New Date(Me.nudYear.Value, 10, 1)
        DaysInMonth = DateTime.DaysInMonth(Me.nudYear.Value, 10)
        StartingDOW = ThisDate.DayOfWeek
        For Each Control In Me.grpOctober.Controls
            If TypeOf (Control) Is Label Then
                ThisLabel = CType(Control, MyLabel)
                ThisDateString = CType(ThisLabel.Tag, String)
                If ThisDateString <> "" Then
                    ThisDayOfTheMonth = CType(ThisDateString.Substring(0, 1), Integer) - 1
                    ThisDayOfTheMonth *= 7
                    ThisDayOfTheMonth += CType(ThisDateString.Substring(1, 1), Integer) - StartingDOW
                    If ThisDayOfTheMonth > 0 And ThisDayOfTheMonth <= DaysInMonth Then
                        ThisLabel.Text = ThisDayOfTheMonth.ToString
                        ThisLabel.BackColor = DateCountColor("10/" & ThisDayOfTheMonth.ToString & "/" & Me.nudYear.Value.ToString)
                    Else
                        ThisLabel.Text = ""
                        ThisLabel.BackColor = clrGadient1
                    End If
                    ThisLabel.ForeColor = Color.Black
                End If
            End If
        Next
        Me.grpOctober.Update()
        ThisDate = New Date(Me.nudYear.Value, 11, 1)
        DaysInMonth = DateTime.DaysInMonth(Me.nudYear.Value, 11)
        StartingDOW = ThisDate.DayOfWeek
        For Each Control In Me.grpNovember.Controls
            If TypeOf (Control) Is Label Then
                ThisLabel = CType(Control, MyLabel)
                ThisDateString = CType(ThisLabel.Tag, String)
                If ThisDateString <> "" Then
                    ThisDayOfTheMonth = CType(ThisDateString.Substring(0, 1), Integer) - 1
                    ThisDayOfTheMonth *= 7
                    ThisDayOfTheMonth += CType(ThisDateString.Substring(1, 1), Integer) - StartingDOW
                    If ThisDayOfTheMonth > 0 And ThisDayOfTheMonth <= DaysInMonth Then
                        ThisLabel.Text = ThisDayOfTheMonth.ToString
                        ThisLabel.BackColor = DateCountColor("11/" & ThisDayOfTheMonth.ToString & "/" & Me.nudYear.Value.ToString)
                    Else
                        ThisLabel.Text = ""
                        ThisLabel.BackColor = clrGadient1
                    End If
                    ThisLabel.ForeColor = Color.Black
                End If
            End If
        Next
        Me.grpNovember.Update()
        ThisDate = New Date(Me.nudYear.Value, 12, 1)
        DaysInMonth = DateTime.DaysInMonth(Me.nudYear.Value, 12)
        StartingDOW = ThisDate.DayOfWeek
        For Each Control In Me.grpDecember.Controls
            If TypeOf (Control) Is Label Then
                ThisLabel = CType(Control, MyLabel)
                ThisDateString = CType(ThisLabel.Tag, String)
                If ThisDateString <> "" Then
                    ThisDayOfTheMonth = CType(ThisDateString.Substring(0, 1), Integer) - 1
                    ThisDayOfTheMonth *= 7
                    ThisDayOfTheMonth += CType(ThisDateString.Substring(1, 1), Integer) - StartingDOW
                    If ThisDayOfTheMonth > 0 And ThisDayOfTheMonth <= DaysInMonth Then
                        ThisLabel.Text = ThisDayOfTheMonth.ToString
                        ThisLabel.BackColor = DateCountColor("12/" & ThisDayOfTheMonth.ToString & "/" & Me.nudYear.Value.ToString)
                    Else
                        ThisLabel.Text = ""
                        ThisLabel.BackColor = clrGadient1
                    End If
                    ThisLabel.ForeColor = Color.Black
                End If
            End If
        Next
        Me.grpDecember.Update()
    End Sub

    ''' <summary>
    ''' Maps a month/day/year key to one of four colours by that date's memory count. Each call
    ''' scans every row of MemoryCountTable, so SetDates scans the whole table once for every day it
    ''' shows.
    ''' </summary>
    Private Function DateCountColor(ByVal curDate As String) As Color
        ' A date with no matching row keeps the count at 0 and falls into the lowest band.
        Dim iCount As Integer = 0
        For Each MemoryCountRow In MemoryCountTable.Rows
            'Only want the count for the MemoryTable Where [MemoryDate]='curDate'
            Dim thisDate As DateTime = MemoryCountRow.Item("MemoryDate")
            ' This is a plain text comparison against the same month/day/year layout with no
            ' leading zeros, whatever the current culture. If several rows match, the last one wins.
            If curDate = thisDate.ToString("M/d/yyyy", Globalization.CultureInfo.InvariantCulture) Then
                ' The count is taken from the CountOfMemory_ID column of the matching row.
                iCount = MemoryCountRow.Item("CountOfMemory_ID")
            End If
        Next
        ' The thresholds are tested from highest to lowest, so a count gets the highest band it
        ' reaches. With thresholds 1, 3 and 5, a count of 4 fails the test against 5, passes the
        ' test against 3 and returns clrPopulation2. A count of 0 reaches none and returns
        ' clrGadient2.
        If iCount >= intPopulation3 Then
            Return clrPopulation3
        ElseIf iCount >= intPopulation2 Then
            Return clrPopulation2
        ElseIf iCount >= intPopulation1 Then
            Return clrPopulation1
        Else
            Return clrGadient2
        End If
    End Function

    ''' <summary>
    ''' The IsDisplayed guard keeps changes to the year value from rebuilding the grid before
    ''' ShowForm has set the flag.
    ''' </summary>
    Private Sub nudYear_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudYear.ValueChanged
        If IsDisplayed Then SetDates()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid each time the spinner loses focus, even when the year is unchanged. The
    ''' same IsDisplayed guard applies.
    ''' </summary>
    Private Sub nudYear_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudYear.LostFocus
        If IsDisplayed Then SetDates()
    End Sub

End Class
