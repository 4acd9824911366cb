Partial Public Class frmSelectIcon
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each picture box has a MouseDown handler and a Click handler. It pairs with the panel of the
    ''' same number, which frames it. MouseDown is raised before Click, so the frame turns red while
    ''' the button is still held, before the dialog closes.
    ''' </summary>
    Private Sub PictureBox52_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox52.MouseDown
        ' The handler ignores e, so any mouse button turns the frame red. Nothing in these
        ' handlers puts the color back. If the button is released off the picture box, Click is
        ' not raised and no index is stored, so the frame stays red while the dialog stays open.
        Panel52.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Click records the chosen icon and ends the dialog. The stored index is always one less than
    ''' the number in the control name, so PictureBox52 stores 51.
    ''' </summary>
    Private Sub PictureBox52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox52.Click
        ' The index and the OK result are set together in one handler. A caller that gets OK back
        ' can rely on LastClicked having been written by the box that was clicked.
        LastClicked = 51
        ' Setting DialogResult to anything but None on a form shown with ShowDialog hides the
        ' form, and ShowDialog returns that value. Closing from the title bar gives Cancel
        ' instead, and no handler here touches LastClicked then.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' The Handles clause requires PictureBox53 to be a WithEvents field of this form. Renaming the
    ''' control without updating this clause disconnects the handler.
    ''' </summary>
    Private Sub PictureBox53_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox53.MouseDown
        ' Assigning BackColor makes Panel53 repaint, so the red frame appears while the button is
        ' still down, before any Click for PictureBox53 and whether or not one follows.
        Panel53.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' sender is not used. Each handler hard-codes its own index, so a handler copied for a new box
    ''' must have both the stored number and the panel name changed.
    ''' </summary>
    Private Sub PictureBox53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox53.Click
        ' PictureBox53 stores 52, which keeps the offset of one from the control number.
        LastClicked = 52
        ' Only the modal loop started by ShowDialog acts on DialogResult. If this form were shown
        ' with Show instead, the assignment would record OK but leave the form open and the icons
        ' still clickable.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Panel54 frames PictureBox54. Pointing this at another panel would mark the wrong icon while
    ''' the right one is pressed.
    ''' </summary>
    Private Sub PictureBox54_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox54.MouseDown
        ' MouseEventArgs carries the button, position and click count, but none of them is read,
        ' so a press at any point inside PictureBox54 produces the same red on Panel54.
        Panel54.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' PictureBox54 is the third box in the run: 54 minus 52 gives an offset of 2, and 51 plus 2
    ''' gives the stored 53, which agrees with the rule of subtracting one.
    ''' </summary>
    Private Sub PictureBox54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox54.Click
        ' The index is an integer literal, not parsed from a name or looked up, so every click of
        ' this box yields 53 whatever the form's layout or control order.
        LastClicked = 53
        ' ShowDialog hides the form rather than disposing it, so a caller that shows the same
        ' instance again finds earlier presses still marked in red.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Pressing one box, releasing elsewhere, then pressing another leaves two red frames. The red
    ''' color marks a press, not the final choice.
    ''' </summary>
    Private Sub PictureBox55_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox55.MouseDown
        ' Only Panel55 receives the color, not PictureBox55, so the icon image is left as it was
        ' and the red shows only where the panel extends beyond the picture box.
        Panel55.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' PictureBox55 stores 54. The mapping is a fixed subtraction of one, not a position in the
    ''' grid, so moving the box on the form does not change its index.
    ''' </summary>
    Private Sub PictureBox55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox55.Click
        ' If the Handles clause named a different box, clicking that box would still store 54,
        ' because the value is fixed in the method body.
        LastClicked = 54
        ' After Cancel the caller sees whatever LastClicked held before the dialog opened, so a
        ' stored value such as 54 is meaningful only when ShowDialog returned OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' PictureBox56 has its own MouseDown handler rather than a shared one, so the panel to color
    ''' is fixed by which method runs, not worked out from the event.
    ''' </summary>
    Private Sub PictureBox56_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox56.MouseDown
        ' The assignment is unconditional, so a second press on PictureBox56 writes the same red
        ' again with no visible change and no other effect.
        Panel56.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Reading code elsewhere may treat LastClicked as an offset into a list of icons. The values
    ''' set in this part run from 51 through 136 with no gaps.
    ''' </summary>
    Private Sub PictureBox56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox56.Click
        ' PictureBox56 is the fifth box: the values before it run 51, 52, 53, 54, and this one
        ' stores 55, four steps above the first.
        LastClicked = 55
        ' DialogResult.OK is the value the caller gets back from ShowDialog, and it is how the
        ' caller learns that an icon, and not a cancel, ended the dialog.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' These Private handlers are reached through their Handles clauses, and none of the handlers
    ''' shown calls another, so each runs only when its own control raises the event.
    ''' </summary>
    Private Sub PictureBox57_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox57.MouseDown
        ' Only Panel57 changes; other panels keep their colors, including any red left by earlier
        ' presses that did not end in a click.
        Panel57.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' PictureBox57 is the sixth box, so its index 56 sits five steps above 51.
    ''' </summary>
    Private Sub PictureBox57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox57.Click
        ' Renaming PictureBox57 would leave 56 in place, since nothing reads the number from the
        ' control name; only the Handles clause would need the new name.
        LastClicked = 56
        ' Every Click handler ends the dialog by setting DialogResult and none calls Close, so the
        ' modal loop hides the form and the caller still holds the instance.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Event handlers run on the form's UI thread, so while this one runs no other handler of the
    ''' form is running at the same time.
    ''' </summary>
    Private Sub PictureBox58_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox58.MouseDown
        ' Between this press and the release, the red Panel58 is the only visible sign of which
        ' box is being held.
        Panel58.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' PictureBox58 stores 57. If two handlers stored the same number, a caller could not tell
    ''' those icons apart.
    ''' </summary>
    Private Sub PictureBox58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox58.Click
        ' 58 minus 1 is 57, and 57 is six steps above 51, matching PictureBox58 as the seventh
        ' box.
        LastClicked = 57
        ' A caller should test for OK before reading LastClicked, since the 57 written here is
        ' only fresh when this handler ran.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox59_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox59.MouseDown
        ' Closing by DialogResult changes no colors, so Panel59 is still red when the dialog
        ' disappears after a click on PictureBox59.
        Panel59.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' PictureBox59 is the eighth box; like every Click handler shown, it records the index first
    ''' and then signals OK.
    ''' </summary>
    Private Sub PictureBox59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox59.Click
        ' 58 is seven steps above 51, the eighth value in the run.
        LastClicked = 58
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox60_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox60.MouseDown
        ' Panel60 changes color but not size or position, so how much red shows depends on how far
        ' it extends beyond PictureBox60.
        Panel60.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' PictureBox60 stores 59. The subtraction of one holds here exactly as in the first handler.
    ''' </summary>
    Private Sub PictureBox60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox60.Click
        ' Read as a zero-based position, 59 would be the sixtieth entry, so under the subtract-one
        ' rule the box number and the entry it names coincide for every box shown.
        LastClicked = 59
        ' Every box returns the same OK, so the result alone never tells which icon was chosen;
        ' only LastClicked carries that.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Every MouseDown handler sets the same Color.Red, so all pressed frames look alike regardless
    ''' of which icon they hold.
    ''' </summary>
    Private Sub PictureBox61_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox61.MouseDown
        ' PictureBox61 is the tenth box: 61 minus 52 is 9, and its Click stores 51 plus 9, which
        ' is 60.
        Panel61.BackColor = Color.Red
    End Sub

    Private Sub PictureBox61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox61.Click
        ' Between 51 and this 60 lie eight other values, 52 through 59, one for each box in
        ' between.
        LastClicked = 60
        ' When ShowDialog returns OK, the caller reads 60 from LastClicked on the same form
        ' instance that was shown.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' The press and the later Click are separate events, so the red frame on Panel62 and the
    ''' stored index come from two different methods, and the frame can change without any index
    ''' being stored.
    ''' </summary>
    Private Sub PictureBox62_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox62.MouseDown
        Panel62.BackColor = Color.Red
    End Sub

    Private Sub PictureBox62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox62.Click
        ' PictureBox62 stores 61, the eleventh value counting 51 as the first.
        LastClicked = 61
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' PictureBox63 is the twelfth box; its two handlers mirror those for PictureBox52, with 63 and
    ''' 62 in place of 52 and 51.
    ''' </summary>
    Private Sub PictureBox63_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox63.MouseDown
        Panel63.BackColor = Color.Red
    End Sub

    Private Sub PictureBox63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox63.Click
        LastClicked = 62
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox64_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox64.MouseDown
        Panel64.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' PictureBox64 is the thirteenth box, at an offset of 12 from PictureBox52, and 51 plus 12
    ''' gives 63.
    ''' </summary>
    Private Sub PictureBox64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox64.Click
        LastClicked = 63
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Panel65 turns red for PictureBox65, the fourteenth box, as soon as it is pressed.
    ''' </summary>
    Private Sub PictureBox65_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox65.MouseDown
        Panel65.BackColor = Color.Red
    End Sub

    Private Sub PictureBox65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox65.Click
        ' PictureBox65 stores 64. Any new box numbered between existing ones would break the run
        ' unless the later indices were shifted too.
        LastClicked = 64
        ' The 64 just written is what the caller will read once this OK makes ShowDialog return.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Holding the button down raises MouseDown once, so Panel66 is set once per press and not
    ''' repeatedly while held.
    ''' </summary>
    Private Sub PictureBox66_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox66.MouseDown
        Panel66.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' 65 is the fifteenth stored value, matching PictureBox66 as the fifteenth box.
    ''' </summary>
    Private Sub PictureBox66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox66.Click
        LastClicked = 65
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox67_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox67.MouseDown
        Panel67.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' PictureBox67 is the sixteenth box: 67 minus 52 is 15, and 51 plus 15 gives the stored 66.
    ''' </summary>
    Private Sub PictureBox67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox67.Click
        LastClicked = 66
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox68_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox68.MouseDown
        ' Each handler touches only its own panel, so Panel68 keeps its red through later presses
        ' on other boxes.
        Panel68.BackColor = Color.Red
    End Sub

    Private Sub PictureBox68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox68.Click
        ' 67 for PictureBox68, the seventeenth value counting from 51.
        LastClicked = 67
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox69_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox69.MouseDown
        ' The press on PictureBox69 is shown even if the dialog is later cancelled, because
        ' MouseDown cannot know what the release will do.
        Panel69.BackColor = Color.Red
    End Sub

    Private Sub PictureBox69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox69.Click
        ' 68 is 69 minus 1; as a zero-based position it names the sixty-ninth entry, the same
        ' number as the box.
        LastClicked = 68
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox70_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox70.MouseDown
        ' Panel70 frames PictureBox70, the nineteenth box.
        Panel70.BackColor = Color.Red
    End Sub

    Private Sub PictureBox70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox70.Click
        ' PictureBox70 stores 69. The control number and the stored value differ by one
        ' throughout.
        LastClicked = 69
        ' With OK set, the caller can branch on the return value of ShowDialog alone before
        ' deciding to read LastClicked.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox71_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox71.MouseDown
        ' A press on PictureBox71 changes only Panel71; no other control on the form is touched.
        Panel71.BackColor = Color.Red
    End Sub

    Private Sub PictureBox71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox71.Click
        ' PictureBox71 is the twentieth box: 71 minus 52 is 19, and 51 plus 19 is 70.
        LastClicked = 70
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox72_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox72.MouseDown
        ' Panel72 turns red even if the dialog is then closed from the title bar, because the
        ' color is set at press time.
        Panel72.BackColor = Color.Red
    End Sub

    Private Sub PictureBox72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox72.Click
        ' 71 for PictureBox72, the twenty-first value.
        LastClicked = 71
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox73_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox73.MouseDown
        Panel73.BackColor = Color.Red
    End Sub

    Private Sub PictureBox73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox73.Click
        ' PictureBox73 stores 72, the twenty-second value counting 51 as the first.
        LastClicked = 72
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox74_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox74.MouseDown
        ' Any press inside the bounds of PictureBox74 sets Panel74, whatever the pointer position
        ' within the picture.
        Panel74.BackColor = Color.Red
    End Sub

    Private Sub PictureBox74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox74.Click
        ' 73 is 74 minus 1, the twenty-third stored value.
        LastClicked = 73
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox75_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox75.MouseDown
        Panel75.BackColor = Color.Red
    End Sub

    Private Sub PictureBox75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox75.Click
        ' PictureBox75 is the twenty-fourth box and stores 74, which is 51 plus 23.
        LastClicked = 74
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox76_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox76.MouseDown
        Panel76.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' PictureBox76 stores 75.
    ''' </summary>
    Private Sub PictureBox76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox76.Click
        LastClicked = 75
        ' LastClicked is written before DialogResult in every Click handler, so both are in place
        ' by the time the form is hidden.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox77_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox77.MouseDown
        ' Panel77 turns red when PictureBox77 is pressed, marking the twenty-sixth box.
        Panel77.BackColor = Color.Red
    End Sub

    Private Sub PictureBox77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox77.Click
        ' 77 minus 52 is 25, and 51 plus 25 gives 76.
        LastClicked = 76
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox78_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox78.MouseDown
        Panel78.BackColor = Color.Red
    End Sub

    Private Sub PictureBox78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox78.Click
        ' PictureBox78 is the twenty-seventh box, and 77 is 51 plus 26.
        LastClicked = 77
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox79_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox79.MouseDown
        ' The red on Panel79 appears through the panel's own repaint after the color changes, with
        ' no explicit Refresh call.
        Panel79.BackColor = Color.Red
    End Sub

    Private Sub PictureBox79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox79.Click
        ' 78 equals 51 plus 27, for the twenty-eighth box.
        LastClicked = 78
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox80_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox80.MouseDown
        ' Panel80 frames the twenty-ninth box.
        Panel80.BackColor = Color.Red
    End Sub

    Private Sub PictureBox80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox80.Click
        ' 79 minus 51 is 28 steps, confirming PictureBox80 as the twenty-ninth box.
        LastClicked = 79
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox81_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox81.MouseDown
        Panel81.BackColor = Color.Red
    End Sub

    Private Sub PictureBox81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox81.Click
        ' PictureBox81 stores 80. Both the Click and MouseDown clauses for this box name
        ' PictureBox81, and its frame is Panel81.
        LastClicked = 80
        ' OK here ends the dialog with 80 as the caller's value.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox82_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox82.MouseDown
        ' Panel82 marks the thirty-first box while the button is held.
        Panel82.BackColor = Color.Red
    End Sub

    Private Sub PictureBox82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox82.Click
        ' 81 is 82 minus 1; sorting the Click handlers by box number sorts their stored values the
        ' same way, each one higher than the last.
        LastClicked = 81
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox83_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox83.MouseDown
        Panel83.BackColor = Color.Red
    End Sub

    Private Sub PictureBox83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox83.Click
        ' PictureBox83 stores 82, the thirty-second value; no other Click handler writes 82, so
        ' the caller can map it back to this box alone.
        LastClicked = 82
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox84_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox84.MouseDown
        ' Panel84 is named directly, so removing it from the form would stop this handler from
        ' compiling rather than silently coloring nothing.
        Panel84.BackColor = Color.Red
    End Sub

    Private Sub PictureBox84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox84.Click
        ' 83 is 84 minus 1, the thirty-third value.
        LastClicked = 83
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox85_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox85.MouseDown
        Panel85.BackColor = Color.Red
    End Sub

    Private Sub PictureBox85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox85.Click
        ' 85 minus 52 is 33, and 51 plus 33 is 84, the thirty-fourth value.
        LastClicked = 84
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox86_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox86.MouseDown
        ' Panel86 turns red at press time, before the Click for PictureBox86 can store 85.
        Panel86.BackColor = Color.Red
    End Sub

    Private Sub PictureBox86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox86.Click
        ' PictureBox86 stores 85.
        LastClicked = 85
        ' ShowDialog returns OK with 85 stored; a Cancel from the same showing would leave
        ' LastClicked untouched instead.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox87_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox87.MouseDown
        Panel87.BackColor = Color.Red
    End Sub

    Private Sub PictureBox87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox87.Click
        ' 86 is the thirty-sixth value, matching PictureBox87 as the thirty-sixth box.
        LastClicked = 86
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox88_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox88.MouseDown
        ' MouseDown changes only the panel color. It does not store an index or set a result, so a
        ' press alone never ends the dialog.
        Panel88.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' PictureBox88 is the thirty-seventh box and stores 87, one below its number.
    ''' </summary>
    Private Sub PictureBox88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox88.Click
        LastClicked = 87
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox89_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox89.MouseDown
        ' Panel89 marks PictureBox89, the thirty-eighth box; the two names share 89, and the
        ' stored index will be 88.
        Panel89.BackColor = Color.Red
    End Sub

    Private Sub PictureBox89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox89.Click
        LastClicked = 88
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox90_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox90.MouseDown
        Panel90.BackColor = Color.Red
    End Sub

    Private Sub PictureBox90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox90.Click
        ' PictureBox90 is the thirty-ninth box: 90 minus 52 is 38, and 51 plus 38 gives 89.
        LastClicked = 89
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox91_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox91.MouseDown
        ' Panel91 frames the fortieth box and is the only control this handler changes.
        Panel91.BackColor = Color.Red
    End Sub

    Private Sub PictureBox91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox91.Click
        ' 90 minus 51 is 39, so 90 is the fortieth value.
        LastClicked = 90
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox92_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox92.MouseDown
        Panel92.BackColor = Color.Red
    End Sub

    Private Sub PictureBox92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox92.Click
        ' PictureBox92 stores 91.
        LastClicked = 91
        ' OK is returned with LastClicked set to 91, which as a zero-based position names the
        ' ninety-second entry.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox93_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox93.MouseDown
        ' Panel93 marks the forty-second box while it is pressed.
        Panel93.BackColor = Color.Red
    End Sub

    Private Sub PictureBox93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox93.Click
        ' 92 for PictureBox93, one below its number and one above the value PictureBox92 stores.
        LastClicked = 92
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox94_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox94.MouseDown
        Panel94.BackColor = Color.Red
    End Sub

    Private Sub PictureBox94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox94.Click
        ' 94 minus 52 is 42, and 51 plus 42 is 93.
        LastClicked = 93
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox95_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox95.MouseDown
        ' Panel95 marks a press on the forty-fourth box.
        Panel95.BackColor = Color.Red
    End Sub

    Private Sub PictureBox95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox95.Click
        ' 94 is the forty-fourth value, 51 plus 43.
        LastClicked = 94
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox96_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox96.MouseDown
        Panel96.BackColor = Color.Red
    End Sub

    Private Sub PictureBox96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox96.Click
        ' PictureBox96 stores 95.
        LastClicked = 95
        ' OK ends the dialog with LastClicked set to 95, the forty-fifth value.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox97_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox97.MouseDown
        ' Panel97 frames the forty-sixth box.
        Panel97.BackColor = Color.Red
    End Sub

    Private Sub PictureBox97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox97.Click
        ' 96 minus 51 is 45, so 96 is the forty-sixth value.
        LastClicked = 96
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox98_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox98.MouseDown
        Panel98.BackColor = Color.Red
    End Sub

    Private Sub PictureBox98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox98.Click
        ' 97 for PictureBox98, the forty-seventh box.
        LastClicked = 97
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox99_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox99.MouseDown
        ' Panel99 frames PictureBox99, the last box whose number has two digits and the
        ' forty-eighth in the run.
        Panel99.BackColor = Color.Red
    End Sub

    Private Sub PictureBox99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox99.Click
        ' 98 is 99 minus 1.
        LastClicked = 98
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox100_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox100.MouseDown
        ' Panel100 keeps the pairing by matching number even though its name has one more digit.
        Panel100.BackColor = Color.Red
    End Sub

    Private Sub PictureBox100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox100.Click
        ' PictureBox100 stores 99. This crosses from two digits to three with the same rule.
        LastClicked = 99
        ' OK is returned with 99 stored.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox101_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox101.MouseDown
        Panel101.BackColor = Color.Red
    End Sub

    Private Sub PictureBox101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox101.Click
        ' PictureBox101 is the fiftieth box: 101 minus 52 is 49, and 51 plus 49 gives 100.
        LastClicked = 100
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox102_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox102.MouseDown
        Panel102.BackColor = Color.Red
    End Sub

    Private Sub PictureBox102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox102.Click
        ' PictureBox102 stores 101.
        LastClicked = 101
        ' OK follows the stored 101, the fifty-second value.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox103_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox103.MouseDown
        ' Panel103 frames the fifty-second box; renaming it would also require editing this
        ' handler, since the pairing lives only here.
        Panel103.BackColor = Color.Red
    End Sub

    Private Sub PictureBox103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox103.Click
        ' 102 is 103 minus 1.
        LastClicked = 102
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox104_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox104.MouseDown
        Panel104.BackColor = Color.Red
    End Sub

    Private Sub PictureBox104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox104.Click
        ' 103 for PictureBox104, the fifty-third value.
        LastClicked = 103
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox105_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox105.MouseDown
        Panel105.BackColor = Color.Red
    End Sub

    Private Sub PictureBox105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox105.Click
        ' 105 minus 52 is 53, and 51 plus 53 is 104.
        LastClicked = 104
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox106_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox106.MouseDown
        ' Panel106 turns red when PictureBox106, the fifty-fifth box, is pressed.
        Panel106.BackColor = Color.Red
    End Sub

    Private Sub PictureBox106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox106.Click
        ' PictureBox106 stores 105. LastClicked is assigned an integer literal, so the value is
        ' exact and needs no conversion from the control name.
        LastClicked = 105
        ' OK is returned with 105 in LastClicked.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox107_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox107.MouseDown
        Panel107.BackColor = Color.Red
    End Sub

    Private Sub PictureBox107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox107.Click
        ' 106 is the fifty-sixth value.
        LastClicked = 106
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox108_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox108.MouseDown
        ' Panel108 frames the fifty-seventh box.
        Panel108.BackColor = Color.Red
    End Sub

    Private Sub PictureBox108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox108.Click
        ' 107 for PictureBox108, a value no other handler stores.
        LastClicked = 107
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox109_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox109.MouseDown
        Panel109.BackColor = Color.Red
    End Sub

    Private Sub PictureBox109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox109.Click
        ' 108 is 109 minus 1, the fifty-eighth value.
        LastClicked = 108
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox110_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox110.MouseDown
        ' Panel110 frames PictureBox110. The pairing depends only on the matching number in the
        ' two names.
        Panel110.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' PictureBox110 is the fifty-ninth box; its Click stores 109.
    ''' </summary>
    Private Sub PictureBox110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox110.Click
        LastClicked = 109
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox111_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox111.MouseDown
        ' Panel111 frames the sixtieth box.
        Panel111.BackColor = Color.Red
    End Sub

    Private Sub PictureBox111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox111.Click
        ' 111 minus 52 is 59, and 51 plus 59 is 110.
        LastClicked = 110
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox112_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox112.MouseDown
        Panel112.BackColor = Color.Red
    End Sub

    Private Sub PictureBox112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox112.Click
        ' PictureBox112 stores 111.
        LastClicked = 111
        ' OK is returned with 111 stored.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox113_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox113.MouseDown
        ' Panel113 marks the sixty-second box while pressed.
        Panel113.BackColor = Color.Red
    End Sub

    Private Sub PictureBox113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox113.Click
        ' 112 is the sixty-second value, 51 plus 61.
        LastClicked = 112
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox114_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox114.MouseDown
        Panel114.BackColor = Color.Red
    End Sub

    Private Sub PictureBox114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox114.Click
        ' 113 for PictureBox114, the sixty-third box.
        LastClicked = 113
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox115_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox115.MouseDown
        ' Panel115 frames the sixty-fourth box.
        Panel115.BackColor = Color.Red
    End Sub

    Private Sub PictureBox115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox115.Click
        ' 115 minus 52 is 63, and 51 plus 63 is 114.
        LastClicked = 114
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox116_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox116.MouseDown
        Panel116.BackColor = Color.Red
    End Sub

    Private Sub PictureBox116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox116.Click
        ' PictureBox116 stores 115.
        LastClicked = 115
        ' OK follows the stored 115.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox117_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox117.MouseDown
        Panel117.BackColor = Color.Red
    End Sub

    Private Sub PictureBox117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox117.Click
        ' 116 is the sixty-sixth value.
        LastClicked = 116
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox118_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox118.MouseDown
        Panel118.BackColor = Color.Red
    End Sub

    Private Sub PictureBox118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox118.Click
        ' 117 for PictureBox118, the sixty-seventh box.
        LastClicked = 117
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox119_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox119.MouseDown
        ' Panel119 frames the sixty-eighth box.
        Panel119.BackColor = Color.Red
    End Sub

    Private Sub PictureBox119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox119.Click
        ' 118 is the sixty-eighth value.
        LastClicked = 118
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox120_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox120.MouseDown
        Panel120.BackColor = Color.Red
    End Sub

    Private Sub PictureBox120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox120.Click
        ' PictureBox120 stores 119.
        LastClicked = 119
        ' OK follows the stored 119.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox121_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox121.MouseDown
        Panel121.BackColor = Color.Red
    End Sub

    Private Sub PictureBox121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox121.Click
        ' 121 minus 52 is 69, and 51 plus 69 is 120.
        LastClicked = 120
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox122_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox122.MouseDown
        ' Panel122 marks the seventy-first box.
        Panel122.BackColor = Color.Red
    End Sub

    Private Sub PictureBox122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox122.Click
        ' 121 for PictureBox122.
        LastClicked = 121
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox123_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox123.MouseDown
        Panel123.BackColor = Color.Red
    End Sub

    Private Sub PictureBox123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox123.Click
        ' 122 is the seventy-second value.
        LastClicked = 122
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox124_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox124.MouseDown
        Panel124.BackColor = Color.Red
    End Sub

    Private Sub PictureBox124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox124.Click
        ' PictureBox124 stores 123.
        LastClicked = 123
        ' OK follows the stored 123.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox125_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox125.MouseDown
        ' Panel125 frames the seventy-fourth box.
        Panel125.BackColor = Color.Red
    End Sub

    Private Sub PictureBox125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox125.Click
        ' 125 minus 52 is 73, and 51 plus 73 is 124.
        LastClicked = 124
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox126_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox126.MouseDown
        Panel126.BackColor = Color.Red
    End Sub

    Private Sub PictureBox126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox126.Click
        ' 125 is the seventy-fifth value.
        LastClicked = 125
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox127_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox127.MouseDown
        Panel127.BackColor = Color.Red
    End Sub

    Private Sub PictureBox127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox127.Click
        ' 126 for PictureBox127, the seventy-sixth box.
        LastClicked = 126
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox128_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox128.MouseDown
        Panel128.BackColor = Color.Red
    End Sub

    Private Sub PictureBox128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox128.Click
        ' PictureBox128 stores 127. Nothing here limits LastClicked to a byte-sized range, since
        ' the values already pass 127.
        LastClicked = 127
        ' OK follows the stored 127.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox129_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox129.MouseDown
        ' Panel129 frames the seventy-eighth box.
        Panel129.BackColor = Color.Red
    End Sub

    Private Sub PictureBox129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox129.Click
        ' 128 is the seventy-eighth value.
        LastClicked = 128
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox130_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox130.MouseDown
        Panel130.BackColor = Color.Red
    End Sub

    Private Sub PictureBox130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox130.Click
        ' 130 minus 52 is 78, and 51 plus 78 is 129.
        LastClicked = 129
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox131_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox131.MouseDown
        Panel131.BackColor = Color.Red
    End Sub

    Private Sub PictureBox131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox131.Click
        ' 130 is the eightieth value.
        LastClicked = 130
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox132_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox132.MouseDown
        Panel132.BackColor = Color.Red
    End Sub

    Private Sub PictureBox132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox132.Click
        ' PictureBox132 stores 131.
        LastClicked = 131
        ' OK follows the stored 131.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox133_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox133.MouseDown
        Panel133.BackColor = Color.Red
    End Sub

    Private Sub PictureBox133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox133.Click
        ' 132 for PictureBox133, the eighty-second box.
        LastClicked = 132
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox134_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox134.MouseDown
        Panel134.BackColor = Color.Red
    End Sub

    Private Sub PictureBox134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox134.Click
        ' 134 minus 52 is 82, and 51 plus 82 is 133.
        LastClicked = 133
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox135_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox135.MouseDown
        Panel135.BackColor = Color.Red
    End Sub

    Private Sub PictureBox135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox135.Click
        ' 134 is the eighty-fourth value.
        LastClicked = 134
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox136_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox136.MouseDown
        ' Panel136 frames the eighty-fifth box.
        Panel136.BackColor = Color.Red
    End Sub

    Private Sub PictureBox136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox136.Click
        ' PictureBox136 stores 135.
        LastClicked = 135
        ' OK follows the stored 135.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub PictureBox137_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox137.MouseDown
        ' This is the last MouseDown handler shown. Like the others, it leaves the frame red until
        ' something else changes it.
        Panel137.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' PictureBox137 is the last box handled here. From PictureBox52 through PictureBox137 there
    ''' are 86 icons, mapped to indices 51 through 136.
    ''' </summary>
    Private Sub PictureBox137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox137.Click
        ' PictureBox137 stores 136, the highest index set in this file. A box added after it would
        ' store 137 to keep the indices contiguous.
        LastClicked = 136
        ' OK here closes the dialog for the last box, and the caller reads 136, the top of the
        ' range.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

End Class
