Partial Public Class frmSelectIcon
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' This partial class holds only event handlers. The controls are declared WithEvents in the
	''' designer part, which the Handles clauses need, so renaming a control there means changing
	''' its Handles clause here too. Hover highlighting is wired for PictureBox211 through
	''' PictureBox234, each paired with the Panel of the same number. Press and click handling is
	''' wired for PictureBox1 through PictureBox51, each paired with Panel1 through Panel51.
	''' </summary>
	Private Sub PictureBox211_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox211.MouseHover
        ' MouseHover is raised only after the pointer has rested on the picture for the system
        ' hover time, so the highlight appears after a short delay rather than on entry. The leave
        ' handler below must undo exactly these two properties, or the picture stays marked after
        ' the pointer moves away.
        PictureBox211.BorderStyle = BorderStyle.FixedSingle 'Single
        ' Panel211 is the frame around PictureBox211, so the pair is always changed together.
        Panel211.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' MouseLeave is raised even when MouseHover never was, for example when the pointer only
    ''' passes over the picture. Setting the already-clear state again has to stay harmless.
    ''' </summary>
    Private Sub PictureBox211_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox211.MouseLeave
        ' This restores the frame to the same colour the hover handler replaced, so the two
        ' handlers must keep agreeing on the resting look.
        Panel211.BackColor = Color.Transparent
        ' The border goes back to None, so only the picture under the pointer shows a border.
        PictureBox211.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Same hover pattern as PictureBox211, here for PictureBox212 and Panel212. The picture and
    ''' panel numbers must match, or the highlight lands on another picture's frame.
    ''' </summary>
    Private Sub PictureBox212_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox212.MouseHover
        ' The border is drawn inside the picture's own bounds, so its Size and Location stay the
        ' same and no neighbouring control moves when the highlight appears or goes away.
        PictureBox212.BorderStyle = BorderStyle.FixedSingle 'Single
        ' Color.Gold is a fixed named colour, so every frame in the range 211 to 234 gets exactly
        ' the same shade, and giving one picture a different shade means changing only that
        ' picture's handler.
        Panel212.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Clears what the handler above set for PictureBox212.
    ''' </summary>
    Private Sub PictureBox212_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox212.MouseLeave
        ' A Transparent BackColor makes the panel paint its parent's background instead of a
        ' colour of its own, so at rest the frame blends into whatever lies behind it.
        Panel212.BackColor = Color.Transparent
        ' The two assignments do not depend on each other, so setting the panel first here and the
        ' border first in the hover handler makes no difference to the final look.
        PictureBox212.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' MouseHover is raised once per entry, so moving the pointer about inside PictureBox213 does
    ''' not raise it again. The highlight is set once and stays until MouseLeave, and a second
    ''' highlight needs the pointer to leave and come back.
    ''' </summary>
    Private Sub PictureBox213_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox213.MouseHover
        ' Neither sender nor e is read and the controls are named directly, so a copy of this
        ' handler for another picture must change the Handles clause and both control names in the
        ' body together.
        PictureBox213.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel213.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' In this class MouseLeave is the only event that takes the gold off Panel213, because no
    ''' Click or MouseDown handler is wired to PictureBox213 here.
    ''' </summary>
    Private Sub PictureBox213_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox213.MouseLeave
        Panel213.BackColor = Color.Transparent
        PictureBox213.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' The pointer rests on only one picture at a time, and the previous picture's MouseLeave is
    ''' raised before the next picture can reach its hover delay, so at most one frame in this range
    ''' is gold at once.
    ''' </summary>
    Private Sub PictureBox214_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox214.MouseHover
        PictureBox214.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel214.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' After any hover and leave, Panel214 rests at Transparent whatever BackColor it started with,
    ''' because this handler sets a fixed colour rather than restoring a stored one.
    ''' </summary>
    Private Sub PictureBox214_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox214.MouseLeave
        Panel214.BackColor = Color.Transparent
        PictureBox214.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Hovering PictureBox215 changes only its look and neither assigns LastClicked nor sets
    ''' DialogResult, so resting on a picture never selects it or closes the form.
    ''' </summary>
    Private Sub PictureBox215_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox215.MouseHover
        PictureBox215.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel215.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox215_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox215.MouseLeave
        Panel215.BackColor = Color.Transparent
        PictureBox215.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Pictures 211 to 234 make 24 hover pairs of two handlers each, so this range holds 48
    ''' handlers that all follow the same two-property pattern.
    ''' </summary>
    Private Sub PictureBox216_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox216.MouseHover
        PictureBox216.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel216.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox216_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox216.MouseLeave
        Panel216.BackColor = Color.Transparent
        PictureBox216.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Panels 211 to 234 receive only Gold and Transparent in this class, while panels 1 to 51
    ''' receive only Red, so the hover and press colours never meet on the same frame here.
    ''' </summary>
    Private Sub PictureBox217_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox217.MouseHover
        PictureBox217.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel217.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox217_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox217.MouseLeave
        Panel217.BackColor = Color.Transparent
        PictureBox217.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox218_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox218.MouseHover
        PictureBox218.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel218.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox218_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox218.MouseLeave
        Panel218.BackColor = Color.Transparent
        PictureBox218.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Only two BorderStyle values are used, FixedSingle while hovered and None at rest. Fixed3D
    ''' never appears, so every highlighted picture shows the same flat one-line border.
    ''' </summary>
    Private Sub PictureBox219_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox219.MouseHover
        PictureBox219.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel219.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox219_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox219.MouseLeave
        Panel219.BackColor = Color.Transparent
        PictureBox219.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox220_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox220.MouseHover
        PictureBox220.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel220.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox220_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox220.MouseLeave
        Panel220.BackColor = Color.Transparent
        PictureBox220.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, connects this Sub to PictureBox221.MouseHover.
    ''' Renaming the Sub alone changes nothing, while changing the Handles target moves this
    ''' highlight onto another picture's event.
    ''' </summary>
    Private Sub PictureBox221_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox221.MouseHover
        PictureBox221.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel221.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox221_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox221.MouseLeave
        Panel221.BackColor = Color.Transparent
        PictureBox221.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox222_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox222.MouseHover
        PictureBox222.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel222.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox222_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox222.MouseLeave
        Panel222.BackColor = Color.Transparent
        PictureBox222.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Both properties are assigned outright rather than toggled, so even a repeated hover or leave
    ''' ends in a known state, decided by whichever of the two events was raised last.
    ''' </summary>
    Private Sub PictureBox223_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox223.MouseHover
        PictureBox223.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel223.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox223_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox223.MouseLeave
        Panel223.BackColor = Color.Transparent
        PictureBox223.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox224_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox224.MouseHover
        PictureBox224.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel224.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox224_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox224.MouseLeave
        Panel224.BackColor = Color.Transparent
        PictureBox224.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' MouseHover and MouseLeave pass plain EventArgs with no pointer position, so the highlight
    ''' never depends on where inside PictureBox225 the pointer rests.
    ''' </summary>
    Private Sub PictureBox225_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox225.MouseHover
        PictureBox225.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel225.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox225_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox225.MouseLeave
        Panel225.BackColor = Color.Transparent
        PictureBox225.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox226_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox226.MouseHover
        PictureBox226.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel226.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox226_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox226.MouseLeave
        Panel226.BackColor = Color.Transparent
        PictureBox226.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' A disabled or hidden picture does not receive mouse events, so PictureBox227 can turn gold
    ''' only while it is visible and enabled.
    ''' </summary>
    Private Sub PictureBox227_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox227.MouseHover
        PictureBox227.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel227.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox227_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox227.MouseLeave
        Panel227.BackColor = Color.Transparent
        PictureBox227.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Hovering changes only two properties, so the picture's image, size and position stay
    ''' unchanged throughout, and only the border and the panel behind it differ.
    ''' </summary>
    Private Sub PictureBox228_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox228.MouseHover
        PictureBox228.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel228.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox228_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox228.MouseLeave
        Panel228.BackColor = Color.Transparent
        PictureBox228.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox229_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox229.MouseHover
        PictureBox229.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel229.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox229_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox229.MouseLeave
        Panel229.BackColor = Color.Transparent
        PictureBox229.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox230_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox230.MouseHover
        PictureBox230.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel230.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox230_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox230.MouseLeave
        Panel230.BackColor = Color.Transparent
        PictureBox230.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' These handlers run one at a time on the form's UI thread in the order the events are raised,
    ''' so a leave and the following hover never run at the same moment.
    ''' </summary>
    Private Sub PictureBox231_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox231.MouseHover
        PictureBox231.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel231.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox231_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox231.MouseLeave
        Panel231.BackColor = Color.Transparent
        PictureBox231.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox232_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox232.MouseHover
        PictureBox232.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel232.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox232_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox232.MouseLeave
        Panel232.BackColor = Color.Transparent
        PictureBox232.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox233_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox233.MouseHover
        PictureBox233.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel233.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Leaving PictureBox233 also ends the current hover period, so resting on it again later
    ''' raises a fresh MouseHover and restores the gold.
    ''' </summary>
    Private Sub PictureBox233_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox233.MouseLeave
        Panel233.BackColor = Color.Transparent
        PictureBox233.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' This is the last hover pair. A picture added to this range needs both a MouseHover and a
    ''' MouseLeave handler using its own panel, or its highlight is set but never cleared.
    ''' </summary>
    Private Sub PictureBox234_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox234.MouseHover
        ' PictureBox234 is the 24th hover picture when PictureBox211 is counted as the first: 234
        ' - 211 + 1 = 24.
        PictureBox234.BorderStyle = BorderStyle.FixedSingle 'Single
        Panel234.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Resets PictureBox234 and Panel234 to the same resting state as every other hover pair.
    ''' </summary>
    Private Sub PictureBox234_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox234.MouseLeave
        ' Leaving PictureBox234 resets only its own pair. Any other frame still gold is cleared
        ' only by its own picture's MouseLeave.
        Panel234.BackColor = Color.Transparent
        PictureBox234.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' MouseDown is raised before Click, so the frame turns red while the button is held down. The
    ''' press colour goes on Panel1, the frame that matches PictureBox1, not on the picture itself.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        ' No handler in this class sets Panel1 to any other colour.
        Panel1.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' The choice is recorded on Click, not on MouseDown. Click is raised only when the button is
    ''' released over the same picture. Pressing and then dragging off before release leaves
    ''' LastClicked unchanged, the dialog open and the frame still red.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' LastClicked holds a zero-based index: PictureBoxN stores N - 1, so PictureBox1 gives 0
        ' and PictureBox51 gives 50. Code that turns this value back into an image has to use the
        ' same offset. Every picture needs its own value, or two choices become indistinguishable.
        LastClicked = 0
        ' Setting DialogResult on a form opened with ShowDialog hides it and returns OK to the
        ' caller. A form opened with Show is not closed this way. The caller should read
        ' LastClicked only after an OK result, because closing the dialog any other way does not
        ' assign it in this class.
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Same press pattern as PictureBox1, with Panel2 as the frame that turns red.
    ''' </summary>
    Private Sub PictureBox2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        ' The handler does not check e.Button, so a right-button or middle-button press on
        ' PictureBox2 turns Panel2 red just as a left-button press does.
        Panel2.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' PictureBox2 gives index 1. The offset of one stays the same through PictureBox51.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' This value must differ from every other handler's value, because the caller only sees
        ' the number and not which control was clicked.
        LastClicked = 1
        ' LastClicked is assigned on the line above first, so the chosen index is already in place
        ' when the caller's ShowDialog returns with OK.
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' The MouseDown handlers receive MouseEventArgs, which carries the button and the pointer
    ''' position, while the Click handlers receive plain EventArgs. No handler in this class reads
    ''' either argument.
    ''' </summary>
    Private Sub PictureBox3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        Panel3.BackColor = Color.Red
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' Traced through the N - 1 rule, PictureBox3 stores 3 - 1 = 2.
        LastClicked = 2
        ' Me. marks the form's own DialogResult property, while DialogResult.OK on the right names
        ' the value of the enumeration that shares the property's name.
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Pressing PictureBox4, dragging off and then clicking another picture leaves both frames red.
    ''' LastClicked comes only from the picture whose Click was raised, so a red frame does not by
    ''' itself show the choice.
    ''' </summary>
    Private Sub PictureBox4_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseDown
        Panel4.BackColor = Color.Red
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        ' PictureBox4 stores 4 - 1 = 3.
        LastClicked = 3
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Each press handler colours only the panel with its own number: PictureBox5 reddens Panel5
    ''' and no other frame, so one picture's press never marks another picture's frame.
    ''' </summary>
    Private Sub PictureBox5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseDown
        Panel5.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' The Click handlers never change a panel colour, so the red set on MouseDown is the only
    ''' visible feedback a choice gets before the form hides.
    ''' </summary>
    Private Sub PictureBox5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        LastClicked = 4
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox6_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseDown
        Panel6.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' All 51 Click handlers set the same OK result, so DialogResult says only that some picture
    ''' was chosen, and which one is carried by LastClicked alone.
    ''' </summary>
    Private Sub PictureBox6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        LastClicked = 5
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Click is raised after the button comes up, so for PictureBox7 the red frame appears at the
    ''' press and is already showing when Click runs.
    ''' </summary>
    Private Sub PictureBox7_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseDown
        Panel7.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' PictureBox7 gives 7 - 1 = 6.
    ''' </summary>
    Private Sub PictureBox7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        LastClicked = 6
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Neither handler for PictureBox8 reads Panel8.BackColor, so the red frame plays no part in
    ''' deciding the choice and serves for display only.
    ''' </summary>
    Private Sub PictureBox8_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox8.MouseDown
        Panel8.BackColor = Color.Red
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        ' The literal is all that tells this result apart from its neighbours' results, so
        ' changing it changes what a click on PictureBox8 selects for the caller.
        LastClicked = 7
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox9_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox9.MouseDown
        Panel9.BackColor = Color.Red
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        ' PictureBox9 is the last one-digit picture and gives 8, so the one-digit pictures cover
        ' indexes 0 through 8, nine values in all.
        LastClicked = 8
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Like each of the 51 press handlers, this one reddens exactly one panel by name, so if
    ''' Panel10 is renamed in the designer, this line must be renamed too.
    ''' </summary>
    Private Sub PictureBox10_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox10.MouseDown
        Panel10.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Two-digit picture numbers keep the same offset: PictureBox10 gives 9, not 10.
    ''' </summary>
    Private Sub PictureBox10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        LastClicked = 9
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' The press and click handlers for PictureBox11 share no variable: the press sets only
    ''' Panel11, and the click sets only LastClicked and DialogResult.
    ''' </summary>
    Private Sub PictureBox11_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox11.MouseDown
        Panel11.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' PictureBox11 gives 10. Reading the picture number as the index would shift every choice from
    ''' here on by one.
    ''' </summary>
    Private Sub PictureBox11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        LastClicked = 10
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox12_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox12.MouseDown
        Panel12.BackColor = Color.Red
    End Sub

    Private Sub PictureBox12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        ' PictureBox12 gives 11. The two-digit pictures, PictureBox10 through PictureBox51, supply
        ' indexes 9 through 50, which is 42 values for 42 pictures.
        LastClicked = 11
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' MouseDown is raised once per press, and holding the button down on PictureBox13 does not
    ''' repeat it, so Panel13 is set to Red a single time.
    ''' </summary>
    Private Sub PictureBox13_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox13.MouseDown
        Panel13.BackColor = Color.Red
    End Sub

    Private Sub PictureBox13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        ' PictureBox13 stores 12, so whatever the caller keeps at position 12 is what a click on
        ' this picture selects.
        LastClicked = 12
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' A press on PictureBox14 colours Panel14 even when the form is about to hide, because
    ''' MouseDown is raised before the Click that sets DialogResult.
    ''' </summary>
    Private Sub PictureBox14_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox14.MouseDown
        Panel14.BackColor = Color.Red
    End Sub

    Private Sub PictureBox14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        LastClicked = 13
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Each press assigns Red without looking at the current colour, so pressing PictureBox15 a
    ''' second time simply sets the same colour again.
    ''' </summary>
    Private Sub PictureBox15_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox15.MouseDown
        Panel15.BackColor = Color.Red
    End Sub

    Private Sub PictureBox15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        ' PictureBox15 gives 15 - 1 = 14.
        LastClicked = 14
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox16_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox16.MouseDown
        Panel16.BackColor = Color.Red
    End Sub

    Private Sub PictureBox16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox16.Click
        ' LastClicked is overwritten, not added to, so after this handler it holds exactly 15,
        ' whatever earlier presses or clicks put there.
        LastClicked = 15
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox17_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox17.MouseDown
        Panel17.BackColor = Color.Red
    End Sub

    Private Sub PictureBox17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        ' PictureBox17 stores 17 - 1 = 16.
        LastClicked = 16
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox18_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox18.MouseDown
        Panel18.BackColor = Color.Red
    End Sub

    Private Sub PictureBox18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox18.Click
        ' PictureBox18 stores 18 - 1 = 17.
        LastClicked = 17
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox19_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox19.MouseDown
        Panel19.BackColor = Color.Red
    End Sub

    Private Sub PictureBox19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        ' PictureBox19 stores 19 - 1 = 18.
        LastClicked = 18
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox20_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox20.MouseDown
        Panel20.BackColor = Color.Red
    End Sub

    Private Sub PictureBox20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox20.Click
        ' PictureBox20 gives 19, one less than its number, as every picture from PictureBox1 to
        ' PictureBox51 does.
        LastClicked = 19
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox21_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox21.MouseDown
        Panel21.BackColor = Color.Red
    End Sub

    Private Sub PictureBox21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox21.Click
        ' PictureBox21 gives 21 - 1 = 20.
        LastClicked = 20
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox22_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox22.MouseDown
        Panel22.BackColor = Color.Red
    End Sub

    Private Sub PictureBox22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox22.Click
        ' PictureBox22 gives 22 - 1 = 21.
        LastClicked = 21
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox23_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox23.MouseDown
        Panel23.BackColor = Color.Red
    End Sub

    Private Sub PictureBox23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox23.Click
        ' PictureBox23 gives 23 - 1 = 22.
        LastClicked = 22
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox24_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox24.MouseDown
        Panel24.BackColor = Color.Red
    End Sub

    Private Sub PictureBox24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox24.Click
        ' PictureBox24 gives 24 - 1 = 23.
        LastClicked = 23
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox25_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox25.MouseDown
        Panel25.BackColor = Color.Red
    End Sub

    Private Sub PictureBox25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox25.Click
        ' PictureBox25 stores 24, one below the middle index.
        LastClicked = 24
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox26_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox26.MouseDown
        Panel26.BackColor = Color.Red
    End Sub

    Private Sub PictureBox26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox26.Click
        ' 25 is the middle of 0 to 50, with 25 indexes below it and 25 above, so PictureBox26 is
        ' the middle picture of the 51.
        LastClicked = 25
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox27_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox27.MouseDown
        Panel27.BackColor = Color.Red
    End Sub

    Private Sub PictureBox27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox27.Click
        ' The value is a constant, so nothing here depends on the picture's image, place on the
        ' form or Tag, and moving PictureBox27 in the designer keeps index 26.
        LastClicked = 26
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' This MouseDown handler declares sender As System.Object while the Click handlers declare
    ''' Object, and both names refer to the same type.
    ''' </summary>
    Private Sub PictureBox28_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox28.MouseDown
        Panel28.BackColor = Color.Red
    End Sub

    Private Sub PictureBox28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox28.Click
        ' PictureBox28 gives 28 - 1 = 27.
        LastClicked = 27
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox29_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox29.MouseDown
        Panel29.BackColor = Color.Red
    End Sub

    Private Sub PictureBox29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox29.Click
        ' PictureBox29 gives 29 - 1 = 28.
        LastClicked = 28
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox30_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox30.MouseDown
        Panel30.BackColor = Color.Red
    End Sub

    Private Sub PictureBox30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox30.Click
        ' PictureBox30 gives 30 - 1 = 29.
        LastClicked = 29
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox31_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox31.MouseDown
        Panel31.BackColor = Color.Red
    End Sub

    Private Sub PictureBox31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox31.Click
        ' PictureBox31 gives 31 - 1 = 30.
        LastClicked = 30
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox32_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox32.MouseDown
        Panel32.BackColor = Color.Red
    End Sub

    Private Sub PictureBox32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox32.Click
        ' PictureBox32 stores 32 - 1 = 31.
        LastClicked = 31
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox33_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox33.MouseDown
        Panel33.BackColor = Color.Red
    End Sub

    Private Sub PictureBox33_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox33.Click
        ' PictureBox33 gives 32, and read back as a position in a zero-based list of 51 entries,
        ' 32 is the 33rd entry.
        LastClicked = 32
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox34_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox34.MouseDown
        Panel34.BackColor = Color.Red
    End Sub

    Private Sub PictureBox34_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox34.Click
        ' PictureBox34 stores 34 - 1 = 33.
        LastClicked = 33
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox35_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox35.MouseDown
        Panel35.BackColor = Color.Red
    End Sub

    Private Sub PictureBox35_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox35.Click
        ' Values rise by exactly one from handler to handler, so two pictures' indexes differ by
        ' the same amount as their numbers. For example, PictureBox35 and PictureBox45 differ by
        ' 10, and 44 - 34 = 10.
        LastClicked = 34
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox36_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox36.MouseDown
        Panel36.BackColor = Color.Red
    End Sub

    Private Sub PictureBox36_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox36.Click
        ' PictureBox36 stores 36 - 1 = 35.
        LastClicked = 35
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox37_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox37.MouseDown
        Panel37.BackColor = Color.Red
    End Sub

    Private Sub PictureBox37_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox37.Click
        ' PictureBox37 gives 36. An index outside 0 to 50 can never come from these handlers,
        ' because each one assigns a constant within that range.
        LastClicked = 36
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox38_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox38.MouseDown
        Panel38.BackColor = Color.Red
    End Sub

    Private Sub PictureBox38_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox38.Click
        ' PictureBox38 stores 38 - 1 = 37.
        LastClicked = 37
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox39_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox39.MouseDown
        Panel39.BackColor = Color.Red
    End Sub

    Private Sub PictureBox39_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox39.Click
        ' PictureBox39 stores 39 - 1 = 38.
        LastClicked = 38
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox40_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox40.MouseDown
        Panel40.BackColor = Color.Red
    End Sub

    Private Sub PictureBox40_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox40.Click
        ' PictureBox40 gives 39, the fortieth index when counting from 0.
        LastClicked = 39
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox41_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox41.MouseDown
        Panel41.BackColor = Color.Red
    End Sub

    Private Sub PictureBox41_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox41.Click
        ' PictureBox41 gives 41 - 1 = 40.
        LastClicked = 40
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox42_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox42.MouseDown
        Panel42.BackColor = Color.Red
    End Sub

    Private Sub PictureBox42_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox42.Click
        ' PictureBox42 stores 42 - 1 = 41.
        LastClicked = 41
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox43_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox43.MouseDown
        Panel43.BackColor = Color.Red
    End Sub

    Private Sub PictureBox43_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox43.Click
        ' PictureBox43 gives 42. Each picture's pair of handlers is written out in full, so the 51
        ' press handlers and 51 click handlers make 102 in this range.
        LastClicked = 42
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox44_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox44.MouseDown
        Panel44.BackColor = Color.Red
    End Sub

    Private Sub PictureBox44_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox44.Click
        ' PictureBox44 gives 44 - 1 = 43.
        LastClicked = 43
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox45_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox45.MouseDown
        Panel45.BackColor = Color.Red
    End Sub

    Private Sub PictureBox45_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox45.Click
        ' PictureBox45 gives 44, ten above the 34 from PictureBox35.
        LastClicked = 44
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox46_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox46.MouseDown
        Panel46.BackColor = Color.Red
    End Sub

    Private Sub PictureBox46_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox46.Click
        ' PictureBox46 gives 46 - 1 = 45.
        LastClicked = 45
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox47_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox47.MouseDown
        Panel47.BackColor = Color.Red
    End Sub

    Private Sub PictureBox47_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox47.Click
        ' PictureBox47 gives 47 - 1 = 46.
        LastClicked = 46
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox48_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox48.MouseDown
        Panel48.BackColor = Color.Red
    End Sub

    Private Sub PictureBox48_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox48.Click
        ' PictureBox48 gives 48 - 1 = 47.
        LastClicked = 47
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox49_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox49.MouseDown
        Panel49.BackColor = Color.Red
    End Sub

    Private Sub PictureBox49_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox49.Click
        ' PictureBox49 gives 49 - 1 = 48.
        LastClicked = 48
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub PictureBox50_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox50.MouseDown
        Panel50.BackColor = Color.Red
    End Sub

    Private Sub PictureBox50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox50.Click
        ' PictureBox50 gives 49, the next-to-last index, and only PictureBox51 gives a higher one.
        LastClicked = 49
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' The last press handler. A new picture needs both a MouseDown handler for its own panel and a
    ''' Click handler, or it either never turns red or never closes the dialog.
    ''' </summary>
    Private Sub PictureBox51_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox51.MouseDown
        ' The press on PictureBox51 colours only Panel51, which keeps the rule that each press
        ' panel's number equals its picture's number.
        Panel51.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' This is the highest index assigned in this class. An icon list indexed by LastClicked needs
    ''' at least 51 entries, 0 through 50, for every picture here to map to one.
    ''' </summary>
    Private Sub PictureBox51_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox51.Click
        ' A picture added after this one would take 51, keeping the values contiguous from 0.
        LastClicked = 50
        ' Like the other 50 Click handlers, this one ends the modal loop with OK, so the caller
        ' reads 50, the top of the range 0 to 50, from LastClicked.
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
