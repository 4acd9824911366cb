Imports System.Reflection
Imports RememberWhen

''' <summary>frmMain's menus as the menu skin stand-in measures and draws them.</summary>
Public Class MenuTests

    ''' <summary>
    ''' Measures and draws the item as Mono does when its menu opens (a menu is as wide as its widest
    ''' item, so extra widens it); the picture of it.
    ''' </summary>
    Private Function Paint(ByVal item As MenuItem, Optional ByVal state As DrawItemState = DrawItemState.None, Optional ByVal extra As Integer = 0) As Bitmap
        Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        Dim size As MeasureItemEventArgs
        Using g As Graphics = Graphics.FromImage(New Bitmap(1, 1))
            size = New MeasureItemEventArgs(g, item.Index)
            GetType(MenuItem).GetMethod("OnMeasureItem", flags).Invoke(item, New Object() {size})
        End Using
        If Not item.Enabled Then state = state Or DrawItemState.Disabled
        Dim picture As New Bitmap(size.ItemWidth + extra, size.ItemHeight)
        Using g As Graphics = Graphics.FromImage(picture)
            Dim e As New DrawItemEventArgs(g, SystemFonts.MenuFont, New Rectangle(0, 0, picture.Width, picture.Height), item.Index, state)
            GetType(MenuItem).GetMethod("OnDrawItem", flags).Invoke(item, New Object() {e})
        End Using
        Return picture
    End Function

    ''' <summary>How many pixels of the picture (from column fromX on) are near the colour.</summary>
    Private Function Pixels(ByVal picture As Bitmap, ByVal colour As Color, Optional ByVal fromX As Integer = 0) As Integer
        For x As Integer = fromX To picture.Width - 1
            For y As Integer = 0 To picture.Height - 1
                Dim p As Color = picture.GetPixel(x, y)
                If Math.Abs(CInt(p.R) - colour.R) + Math.Abs(CInt(p.G) - colour.G) + Math.Abs(CInt(p.B) - colour.B) < 40 Then Pixels += 1
            Next
        Next
    End Function

    <Fact>
    Public Sub EveryMenuShowsItsItemsTextAndIconsAndAClickRunsTheHandler()
        Using frm As frmMain = StartedMain()
            Dim ink As Color = Color.MidnightBlue
            For Each menu As MenuItem In frm.MainMenu1.MenuItems
                Assert.True(Pixels(Paint(menu), ink) > 20, menu.Text)
                For Each item As MenuItem In menu.MenuItems
                    If item.Text <> "-" Then
                        Dim picture As Bitmap = Paint(item)
                        Dim textSize As Size = TextRenderer.MeasureText(item.Text.Replace("&", ""), New Font("Verdana", 11.25!))
                        Assert.True(picture.Width > textSize.Width AndAlso picture.Height >= textSize.Height, item.Text)
                        Assert.True(Pixels(picture, ink) + Pixels(picture, SystemColors.GrayText) > 20, item.Text)
                    End If
                Next
            Next
            ' New shows image 0 of frmMain's image list (here a red square) in its side bar; Delete Memory has none.
            Dim red As New Bitmap(16, 16)
            Graphics.FromImage(red).Clear(Color.Red)
            frm.ImageList1.Images(0) = red
            Assert.Equal(256, Pixels(Paint(frm.mnuFileNew), Color.Red))
            Assert.Equal(0, Pixels(Paint(frm.mnuFileDelete), Color.Red))

            ' Save is greyed until there is something to save, and again once File > Save has saved it.
            Assert.Equal(0, Pixels(Paint(frm.mnuFileSave), ink))
            frm.txtSubject.Text = "Trip"
            Assert.True(Pixels(Paint(frm.mnuFileSave), ink) > 20)
            frm.mnuFileSave.PerformClick()
            Assert.Equal(0, Pixels(Paint(frm.mnuFileSave), ink))
        End Using
    End Sub

    <Fact>
    Public Sub SelectedItemIsHighlightedAndSeparatorIsALine()
        Using frm As frmMain = StartedMain()
            Dim highlight As Color = Color.FromArgb(189, 212, 236)
            ' The right margin, which holds no text.
            Dim plain As Bitmap = Paint(frm.mnuFileOpen)
            Dim selected As Bitmap = Paint(frm.mnuFileOpen, DrawItemState.Selected)
            Assert.Equal(0, Pixels(plain, highlight, plain.Width - 6))
            Assert.True(Pixels(selected, highlight, selected.Width - 6) >= 4 * selected.Height)

            ' One row of the border colour right of the icon column, and no text.
            Dim line As Bitmap = Paint(frm.MenuItem23, extra:=100)
            Assert.Equal(line.Width - 32, Pixels(line, Color.FromArgb(91, 142, 193), 24))
            Assert.Equal(0, Pixels(line, Color.MidnightBlue))
        End Using
    End Sub

End Class
