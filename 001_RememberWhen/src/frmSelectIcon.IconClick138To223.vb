#Region "frmSelectIcon"

Partial Public Class frmSelectIcon
    Inherits System.Windows.Forms.Form

#Region "Form Designer Stuff"

#Region "Pictureboxes and Panels"

#Region "PictureBox138"

    ''' <summary>
    ''' Runs on press, before Click fires on release, so the frame turns red while the button is
    ''' still held. Click is raised only if the button is released over the same box, so a press
    ''' that is dragged off colours the frame without storing any selection. This group covers boxes
    ''' 138 to 223, which store positions 137 to 222.
    ''' </summary>
    Private Sub PictureBox138_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox138.MouseDown
        ' Panel138 serves as the frame for PictureBox138. Each box colours only the panel with its
        ' own number, so a box and its panel must be renamed together.
        Panel138.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Records which box was chosen and confirms the dialog. The caller reads LastClicked once the
    ''' dialog comes back with OK.
    ''' </summary>
    Private Sub PictureBox138_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox138.Click
        ' The stored value is the zero-based position, the box number minus one: PictureBox138
        ' gives 137 and PictureBox223 gives 222. Every handler keeps this offset of one. Adding or
        ' renumbering a box without it makes the stored position stop matching the box.
        LastClicked = 137
        ' Set after LastClicked so the position is already in place whenever OK is reported. On a
        ' form shown with ShowDialog, setting DialogResult closes the form once this handler
        ' returns.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

#End Region

#Region "PictureBox139"
    ''' <summary>
    ''' The mouse button in e is never checked, so a left, right or middle press on box 139 turns
    ''' Panel139 red.
    ''' </summary>
    Private Sub PictureBox139_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox139.MouseDown
        Panel139.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 139 gives zero-based position 138 (139 - 1).
    ''' </summary>
    Private Sub PictureBox139_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox139.Click
        ' Box 139 is the second box of the group that starts at 138, so the value is 137 + 1 =
        ' 138.
        LastClicked = 138
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox140"
    ''' <summary>
    ''' No handler in this group ever sets a panel back from red, so Panel140 stays red after a
    ''' press that is dragged away.
    ''' </summary>
    Private Sub PictureBox140_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox140.MouseDown
        Panel140.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 140 gives zero-based position 139 (140 - 1).
    ''' </summary>
    Private Sub PictureBox140_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox140.Click
        LastClicked = 139
        ' Without this line the dialog would stay open, and the caller would never see OK for box
        ' 140 even though LastClicked already holds 139.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox141"
    ''' <summary>
    ''' The handler ignores sender and names its own box, so copying it for a new box means changing
    ''' PictureBox141 in Handles and Panel141 together.
    ''' </summary>
    Private Sub PictureBox141_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox141.MouseDown
        Panel141.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 141 gives zero-based position 140 (141 - 1).
    ''' </summary>
    Private Sub PictureBox141_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox141.Click
        ' Box 141 is the fourth of the 86 boxes from 138 to 223, so it stores 137 + 3 = 140.
        LastClicked = 140
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox142"
    ''' <summary>
    ''' This method is connected to PictureBox142 only through its Handles clause, so renaming that
    ''' control in the designer means changing the clause too.
    ''' </summary>
    Private Sub PictureBox142_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox142.MouseDown
        Panel142.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 142 gives zero-based position 141 (142 - 1).
    ''' </summary>
    Private Sub PictureBox142_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox142.Click
        ' The number is a literal tied to this handler and is not worked out from where
        ' PictureBox142 sits, so moving the box in the designer keeps 141.
        LastClicked = 141
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox143"
    ''' <summary>
    ''' The press location in e is not used, so a press on any pixel of PictureBox143 colours
    ''' Panel143 the same way.
    ''' </summary>
    Private Sub PictureBox143_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox143.MouseDown
        Panel143.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 143 gives zero-based position 142 (143 - 1).
    ''' </summary>
    Private Sub PictureBox143_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox143.Click
        ' Neighbours differ by exactly one: box 142 stores 141, this box stores 142, and box 144
        ' stores 143.
        LastClicked = 142
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox144"
    ''' <summary>
    ''' Red is the only colour written here, so pressing box 144 a second time leaves Panel144 red
    ''' rather than toggling it.
    ''' </summary>
    Private Sub PictureBox144_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox144.MouseDown
        Panel144.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 144 gives zero-based position 143 (144 - 1).
    ''' </summary>
    Private Sub PictureBox144_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox144.Click
        ' Counting from the first box of the group, 144 - 138 = 6, and 137 + 6 = 143.
        LastClicked = 143
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox145"
    ''' <summary>
    ''' Since e.Button is not read, a right-button press on PictureBox145 also paints Panel145 red.
    ''' </summary>
    Private Sub PictureBox145_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox145.MouseDown
        Panel145.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 145 gives zero-based position 144 (145 - 1).
    ''' </summary>
    Private Sub PictureBox145_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox145.Click
        LastClicked = 144
        ' Dropping this assignment would leave box 145's value of 144 stored but never confirmed,
        ' with the form still open.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox146"
    ''' <summary>
    ''' After several presses dragged off different boxes, Panel146 and other panels can all be red
    ''' at once, since none of these handlers clears them.
    ''' </summary>
    Private Sub PictureBox146_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox146.MouseDown
        Panel146.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 146 gives zero-based position 145 (146 - 1).
    ''' </summary>
    Private Sub PictureBox146_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox146.Click
        ' Box 146 is the ninth box of the group, so 137 + 8 gives 145.
        LastClicked = 145
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox147"
    ''' <summary>
    ''' A box modelled on this one needs its own names in the Handles clause and the panel line,
    ''' plus its own target and value in the Click handler.
    ''' </summary>
    Private Sub PictureBox147_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox147.MouseDown
        Panel147.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 147 gives zero-based position 146 (147 - 1).
    ''' </summary>
    Private Sub PictureBox147_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox147.Click
        ' The stored 146 follows the handler, not the box's place in the layout, so rearranging
        ' boxes does not change it.
        LastClicked = 146
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox148"
    ''' <summary>
    ''' Only the Handles clause links this method to PictureBox148; renaming the control without
    ''' updating the clause stops the class compiling.
    ''' </summary>
    Private Sub PictureBox148_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox148.MouseDown
        Panel148.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 148 gives zero-based position 147 (148 - 1).
    ''' </summary>
    Private Sub PictureBox148_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox148.Click
        ' Box 147 stores 146 and box 149 stores 148, so this value of 147 keeps the step of one.
        LastClicked = 147
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox149"
    ''' <summary>
    ''' Where on PictureBox149 the press lands makes no difference, because the coordinates in e are
    ''' never read.
    ''' </summary>
    Private Sub PictureBox149_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox149.MouseDown
        Panel149.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 149 gives zero-based position 148 (149 - 1).
    ''' </summary>
    Private Sub PictureBox149_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox149.Click
        ' 149 - 138 = 11 boxes past the first, and 137 + 11 = 148.
        LastClicked = 148
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox150"
    ''' <summary>
    ''' A repeat press on box 150 writes red again over red, so Panel150 shows no change.
    ''' </summary>
    Private Sub PictureBox150_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox150.MouseDown
        Panel150.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 150 gives zero-based position 149 (150 - 1).
    ''' </summary>
    Private Sub PictureBox150_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox150.Click
        LastClicked = 149
        ' This assignment is what ends the dialog for box 150; LastClicked alone, set to 149 just
        ' above, does not close it.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox151"
    ''' <summary>
    ''' Any mouse button pressed on PictureBox151 colours Panel151, because the handler does not
    ''' look at which button went down.
    ''' </summary>
    Private Sub PictureBox151_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox151.MouseDown
        Panel151.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 151 gives zero-based position 150 (151 - 1).
    ''' </summary>
    Private Sub PictureBox151_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox151.Click
        ' Box 151 is the fourteenth of the group's 86 boxes, and 137 + 13 = 150.
        LastClicked = 150
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox152"
    ''' <summary>
    ''' Panel152 keeps its red after the button is released, as nothing in these handlers restores
    ''' the earlier BackColor.
    ''' </summary>
    Private Sub PictureBox152_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox152.MouseDown
        Panel152.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 152 gives zero-based position 151 (152 - 1).
    ''' </summary>
    Private Sub PictureBox152_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox152.Click
        ' 151 is written as a constant; nothing derives it from sender or from what the box shows.
        LastClicked = 151
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox153"
    ''' <summary>
    ''' Because sender is unused, pointing a second box's MouseDown at this method would still
    ''' colour Panel153 rather than that box's frame.
    ''' </summary>
    Private Sub PictureBox153_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox153.MouseDown
        Panel153.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 153 gives zero-based position 152 (153 - 1).
    ''' </summary>
    Private Sub PictureBox153_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox153.Click
        ' Box 152 stores 151 and box 154 stores 153, so 152 fits between them.
        LastClicked = 152
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox154"
    ''' <summary>
    ''' Handles requires PictureBox154 to be declared WithEvents in the designer part of the class.
    ''' </summary>
    Private Sub PictureBox154_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox154.MouseDown
        Panel154.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 154 gives zero-based position 153 (154 - 1).
    ''' </summary>
    Private Sub PictureBox154_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox154.Click
        ' 154 - 138 = 16, so the value is 137 + 16 = 153.
        LastClicked = 153
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox155"
    ''' <summary>
    ''' The coordinates carried in e are ignored, so presses near the edge and at the centre of
    ''' PictureBox155 act alike.
    ''' </summary>
    Private Sub PictureBox155_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox155.MouseDown
        Panel155.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 155 gives zero-based position 154 (155 - 1).
    ''' </summary>
    Private Sub PictureBox155_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox155.Click
        LastClicked = 154
        ' If this line were removed, box 155 would record 154 but leave the dialog waiting for
        ' another click.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox156"
    ''' <summary>
    ''' Pressing box 156 never turns Panel156 back, because the only value this handler writes is
    ''' red.
    ''' </summary>
    Private Sub PictureBox156_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox156.MouseDown
        Panel156.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 156 gives zero-based position 155 (156 - 1).
    ''' </summary>
    Private Sub PictureBox156_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox156.Click
        ' Box 156 is number 19 of 86 in the group, giving 137 + 18 = 155.
        LastClicked = 155
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox157"
    ''' <summary>
    ''' Right or middle presses count too here, since e.Button is never compared against anything.
    ''' </summary>
    Private Sub PictureBox157_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox157.MouseDown
        Panel157.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 157 gives zero-based position 156 (157 - 1).
    ''' </summary>
    Private Sub PictureBox157_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox157.Click
        ' The literal 156 stays with this handler even if PictureBox157 is moved to another row or
        ' column.
        LastClicked = 156
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox158"
    ''' <summary>
    ''' Panel158 being red does not show that LastClicked is 157, because the colour remains after a
    ''' press that ended elsewhere.
    ''' </summary>
    Private Sub PictureBox158_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox158.MouseDown
        Panel158.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 158 gives zero-based position 157 (158 - 1).
    ''' </summary>
    Private Sub PictureBox158_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox158.Click
        ' Box 157 stores 156 and box 159 stores 158, so 157 keeps the sequence unbroken.
        LastClicked = 157
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox159"
    ''' <summary>
    ''' Copying this pair for another box means replacing PictureBox159 in both Handles clauses,
    ''' Panel159 here and the value 158.
    ''' </summary>
    Private Sub PictureBox159_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox159.MouseDown
        Panel159.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 159 gives zero-based position 158 (159 - 1).
    ''' </summary>
    Private Sub PictureBox159_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox159.Click
        ' 159 - 138 = 21, and 137 + 21 = 158.
        LastClicked = 158
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox160"
    ''' <summary>
    ''' PictureBox160 must be a WithEvents field for this Handles clause to compile.
    ''' </summary>
    Private Sub PictureBox160_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox160.MouseDown
        Panel160.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 160 gives zero-based position 159 (160 - 1).
    ''' </summary>
    Private Sub PictureBox160_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox160.Click
        LastClicked = 159
        ' Leaving this line out would store 159 but keep the form on screen with no result
        ' reported.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox161"
    ''' <summary>
    ''' The handler reads nothing from e, so press position and button on PictureBox161 do not
    ''' matter.
    ''' </summary>
    Private Sub PictureBox161_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox161.MouseDown
        Panel161.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 161 gives zero-based position 160 (161 - 1).
    ''' </summary>
    Private Sub PictureBox161_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox161.Click
        ' Box 161 is the 24th box in the group, and 137 + 23 gives 160.
        LastClicked = 160
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox162"
    ''' <summary>
    ''' Setting red on an already red Panel162 changes nothing visible, so repeated presses look the
    ''' same.
    ''' </summary>
    Private Sub PictureBox162_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox162.MouseDown
        Panel162.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 162 gives zero-based position 161 (162 - 1).
    ''' </summary>
    Private Sub PictureBox162_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox162.Click
        ' Whatever PictureBox162 displays, the stored value stays 161 because it is a literal in
        ' this handler.
        LastClicked = 161
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox163"
    ''' <summary>
    ''' Since no test on e.Button is made, every mouse button colours Panel163 on press.
    ''' </summary>
    Private Sub PictureBox163_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox163.MouseDown
        Panel163.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 163 gives zero-based position 162 (163 - 1).
    ''' </summary>
    Private Sub PictureBox163_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox163.Click
        ' The sequence runs 161, 162, 163 for boxes 162, 163 and 164, one below each box number.
        LastClicked = 162
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox164"
    ''' <summary>
    ''' Panel164's red stays in place as far as these handlers go, since none of them resets
    ''' BackColor.
    ''' </summary>
    Private Sub PictureBox164_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox164.MouseDown
        Panel164.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 164 gives zero-based position 163 (164 - 1).
    ''' </summary>
    Private Sub PictureBox164_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox164.Click
        ' 164 - 138 = 26, so 137 + 26 = 163.
        LastClicked = 163
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox165"
    ''' <summary>
    ''' Wiring another control to this method would still paint Panel165, because the panel is named
    ''' directly instead of found from sender.
    ''' </summary>
    Private Sub PictureBox165_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox165.MouseDown
        Panel165.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 165 gives zero-based position 164 (165 - 1).
    ''' </summary>
    Private Sub PictureBox165_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox165.Click
        ' The OK set on the next line is what hands box 165's 164 to the caller; without it the
        ' value would sit unused.
        LastClicked = 164
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox166"
    ''' <summary>
    ''' Deleting PictureBox166 from the designer without deleting this method breaks the Handles
    ''' clause and the build.
    ''' </summary>
    Private Sub PictureBox166_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox166.MouseDown
        Panel166.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 166 gives zero-based position 165 (166 - 1).
    ''' </summary>
    Private Sub PictureBox166_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox166.Click
        ' Box 166 is the 29th of 86, so 137 + 28 = 165.
        LastClicked = 165
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox167"
    ''' <summary>
    ''' No part of e is read, so a press on PictureBox167 behaves the same wherever it lands.
    ''' </summary>
    Private Sub PictureBox167_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox167.MouseDown
        Panel167.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 167 gives zero-based position 166 (167 - 1).
    ''' </summary>
    Private Sub PictureBox167_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox167.Click
        ' The 166 is hard-coded, so it does not follow any reordering of boxes in the layout.
        LastClicked = 166
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox168"
    ''' <summary>
    ''' Panel168 only ever becomes red in this code; a second press on box 168 repeats the same
    ''' write.
    ''' </summary>
    Private Sub PictureBox168_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox168.MouseDown
        Panel168.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 168 gives zero-based position 167 (168 - 1).
    ''' </summary>
    Private Sub PictureBox168_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox168.Click
        ' Between box 167 storing 166 and box 169 storing 168 sits this 167.
        LastClicked = 167
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox169"
    ''' <summary>
    ''' The button that went down is never checked, so any mouse button pressed on PictureBox169
    ''' colours Panel169.
    ''' </summary>
    Private Sub PictureBox169_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox169.MouseDown
        Panel169.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 169 gives zero-based position 168 (169 - 1).
    ''' </summary>
    Private Sub PictureBox169_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox169.Click
        ' 169 - 138 = 31, so 137 + 31 = 168.
        LastClicked = 168
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox170"
    ''' <summary>
    ''' Because no handler here restores the panel colour, Panel170 can still be red when another
    ''' box's Click closes the dialog.
    ''' </summary>
    Private Sub PictureBox170_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox170.MouseDown
        Panel170.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 170 gives zero-based position 169 (170 - 1).
    ''' </summary>
    Private Sub PictureBox170_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox170.Click
        LastClicked = 169
        ' Removing this line would store 169 yet leave the dialog showing with no OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox171"
    ''' <summary>
    ''' This method names Panel171 outright, so attaching it to a different box would colour the
    ''' wrong frame.
    ''' </summary>
    Private Sub PictureBox171_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox171.MouseDown
        Panel171.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 171 gives zero-based position 170 (171 - 1).
    ''' </summary>
    Private Sub PictureBox171_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox171.Click
        ' As the 34th box of the group, box 171 stores 137 + 33 = 170.
        LastClicked = 170
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox172"
    ''' <summary>
    ''' This Handles clause compiles only while PictureBox172 exists as a WithEvents member of the
    ''' form.
    ''' </summary>
    Private Sub PictureBox172_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox172.MouseDown
        Panel172.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 172 gives zero-based position 171 (172 - 1).
    ''' </summary>
    Private Sub PictureBox172_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox172.Click
        ' Nothing reads sender to find 171; the number is fixed in this handler.
        LastClicked = 171
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox173"
    ''' <summary>
    ''' PictureBox173 reacts to a press anywhere inside it, since the coordinates in e go unread.
    ''' </summary>
    Private Sub PictureBox173_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox173.MouseDown
        Panel173.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 173 gives zero-based position 172 (173 - 1).
    ''' </summary>
    Private Sub PictureBox173_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox173.Click
        ' The value 172 sits one above box 172's 171 and one below box 174's 173.
        LastClicked = 172
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox174"
    ''' <summary>
    ''' Red is written unconditionally, so Panel174 turns red on every press, whatever its colour
    ''' before.
    ''' </summary>
    Private Sub PictureBox174_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox174.MouseDown
        Panel174.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 174 gives zero-based position 173 (174 - 1).
    ''' </summary>
    Private Sub PictureBox174_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox174.Click
        ' 174 - 138 = 36, then 137 + 36 = 173.
        LastClicked = 173
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox175"
    ''' <summary>
    ''' Any mouse button triggers this, as the handler makes no check of e.Button before colouring
    ''' Panel175.
    ''' </summary>
    Private Sub PictureBox175_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox175.MouseDown
        Panel175.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 175 gives zero-based position 174 (175 - 1).
    ''' </summary>
    Private Sub PictureBox175_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox175.Click
        LastClicked = 174
        ' OK here is what makes box 175's choice visible to the caller; without it 174 would be
        ' stored but the dialog would not end.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox176"
    ''' <summary>
    ''' Panel176 keeps the red set here even when the press ends off the box, because nothing in
    ''' these handlers undoes it.
    ''' </summary>
    Private Sub PictureBox176_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox176.MouseDown
        Panel176.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 176 gives zero-based position 175 (176 - 1).
    ''' </summary>
    Private Sub PictureBox176_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox176.Click
        ' Box 176 is 39th of 86, giving 137 + 38 = 175.
        LastClicked = 175
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox177"
    ''' <summary>
    ''' A new box built from this pattern must name its own panel here; reusing Panel177 would
    ''' colour box 177's frame instead.
    ''' </summary>
    Private Sub PictureBox177_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox177.MouseDown
        Panel177.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 177 gives zero-based position 176 (177 - 1).
    ''' </summary>
    Private Sub PictureBox177_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox177.Click
        ' The literal 176 is independent of the box's position on the form.
        LastClicked = 176
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox178"
    ''' <summary>
    ''' The Handles clause binds to PictureBox178's MouseDown by name, so that control must be
    ''' declared WithEvents.
    ''' </summary>
    Private Sub PictureBox178_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox178.MouseDown
        Panel178.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 178 gives zero-based position 177 (178 - 1).
    ''' </summary>
    Private Sub PictureBox178_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox178.Click
        ' Box 177 stores 176, this one 177, and box 179 stores 178.
        LastClicked = 177
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox179"
    ''' <summary>
    ''' Since e is not examined, PictureBox179 turns its frame red on a press at any point.
    ''' </summary>
    Private Sub PictureBox179_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox179.MouseDown
        Panel179.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 179 gives zero-based position 178 (179 - 1).
    ''' </summary>
    Private Sub PictureBox179_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox179.Click
        ' 179 - 138 = 41, so the value is 137 + 41 = 178.
        LastClicked = 178
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox180"
    ''' <summary>
    ''' Pressing box 180 again simply rewrites red on Panel180; the colour never alternates.
    ''' </summary>
    Private Sub PictureBox180_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox180.MouseDown
        Panel180.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 180 gives zero-based position 179 (180 - 1).
    ''' </summary>
    Private Sub PictureBox180_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox180.Click
        LastClicked = 179
        ' With this line gone, box 180 would store 179 but the dialog would neither close nor
        ' report OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox181"
    ''' <summary>
    ''' The handler does not filter by e.Button, so a press with any button colours Panel181.
    ''' </summary>
    Private Sub PictureBox181_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox181.MouseDown
        Panel181.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 181 gives zero-based position 180 (181 - 1).
    ''' </summary>
    Private Sub PictureBox181_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox181.Click
        ' Box 181 is the 44th in the group, so 137 + 43 = 180.
        LastClicked = 180
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox182"
    ''' <summary>
    ''' No code here returns Panel182 to its earlier colour, so a dragged-off press leaves a red
    ''' frame beside the real choice.
    ''' </summary>
    Private Sub PictureBox182_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox182.MouseDown
        Panel182.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 182 gives zero-based position 181 (182 - 1).
    ''' </summary>
    Private Sub PictureBox182_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox182.Click
        ' 181 is a constant belonging to this handler, not derived from sender.
        LastClicked = 181
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox183"
    ''' <summary>
    ''' Since sender is ignored, only PictureBox183 should point here; any other control wired in
    ''' would still colour Panel183.
    ''' </summary>
    Private Sub PictureBox183_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox183.MouseDown
        Panel183.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 183 gives zero-based position 182 (183 - 1).
    ''' </summary>
    Private Sub PictureBox183_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox183.Click
        ' Boxes 182, 183 and 184 store 181, 182 and 183, each one less than its box.
        LastClicked = 182
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox184"
    ''' <summary>
    ''' Handles here needs PictureBox184 declared WithEvents; removing the control without this
    ''' method stops the class compiling.
    ''' </summary>
    Private Sub PictureBox184_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox184.MouseDown
        Panel184.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 184 gives zero-based position 183 (184 - 1).
    ''' </summary>
    Private Sub PictureBox184_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox184.Click
        ' 184 - 138 = 46, and 137 + 46 = 183.
        LastClicked = 183
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox185"
    ''' <summary>
    ''' The press point on PictureBox185 is never read from e, so all presses count alike.
    ''' </summary>
    Private Sub PictureBox185_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox185.MouseDown
        Panel185.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 185 gives zero-based position 184 (185 - 1).
    ''' </summary>
    Private Sub PictureBox185_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox185.Click
        LastClicked = 184
        ' Box 185's 184 reaches the caller only because this line sets OK; omit it and the dialog
        ' stays up.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox186"
    ''' <summary>
    ''' Panel186 is only ever set to red by this code, so repeated presses leave it red.
    ''' </summary>
    Private Sub PictureBox186_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox186.MouseDown
        Panel186.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 186 gives zero-based position 185 (186 - 1).
    ''' </summary>
    Private Sub PictureBox186_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox186.Click
        ' The 49th box of the group, box 186 stores 137 + 48 = 185.
        LastClicked = 185
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox187"
    ''' <summary>
    ''' e.Button goes unchecked, so any button pressed over PictureBox187 paints Panel187 red.
    ''' </summary>
    Private Sub PictureBox187_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox187.MouseDown
        Panel187.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 187 gives zero-based position 186 (187 - 1).
    ''' </summary>
    Private Sub PictureBox187_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox187.Click
        ' The stored 186 is fixed text in this handler and does not change if boxes are reordered.
        LastClicked = 186
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox188"
    ''' <summary>
    ''' Once red, Panel188 stays red as far as these handlers are concerned, since none of them
    ''' writes another colour.
    ''' </summary>
    Private Sub PictureBox188_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox188.MouseDown
        Panel188.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 188 gives zero-based position 187 (188 - 1).
    ''' </summary>
    Private Sub PictureBox188_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox188.Click
        ' This 187 sits between box 187's 186 and box 189's 188.
        LastClicked = 187
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox189"
    ''' <summary>
    ''' The method names Panel189 directly; pointing another box's MouseDown at it would colour this
    ''' frame, not that box's.
    ''' </summary>
    Private Sub PictureBox189_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox189.MouseDown
        Panel189.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 189 gives zero-based position 188 (189 - 1).
    ''' </summary>
    Private Sub PictureBox189_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox189.Click
        ' 189 - 138 = 51, so 137 + 51 = 188.
        LastClicked = 188
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox190"
    ''' <summary>
    ''' PictureBox190 must stay declared WithEvents, or this Handles clause fails to compile.
    ''' </summary>
    Private Sub PictureBox190_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox190.MouseDown
        Panel190.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 190 gives zero-based position 189 (190 - 1).
    ''' </summary>
    Private Sub PictureBox190_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox190.Click
        LastClicked = 189
        ' Skipping this line would record 189 for box 190 but leave the dialog open with no OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox191"
    ''' <summary>
    ''' No field of e is consulted, so where the press lands on PictureBox191 has no effect.
    ''' </summary>
    Private Sub PictureBox191_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox191.MouseDown
        Panel191.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 191 gives zero-based position 190 (191 - 1).
    ''' </summary>
    Private Sub PictureBox191_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox191.Click
        ' Box 191 is the 54th of 86, so 137 + 53 = 190.
        LastClicked = 190
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox192"
    ''' <summary>
    ''' The assignment always writes red, so a second press on box 192 leaves Panel192 unchanged.
    ''' </summary>
    Private Sub PictureBox192_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox192.MouseDown
        Panel192.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 192 gives zero-based position 191 (192 - 1).
    ''' </summary>
    Private Sub PictureBox192_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox192.Click
        ' The value 191 is tied to this handler rather than to wherever PictureBox192 is placed.
        LastClicked = 191
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox193"
    ''' <summary>
    ''' A press with any mouse button reaches this line, since e.Button is not checked first.
    ''' </summary>
    Private Sub PictureBox193_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox193.MouseDown
        Panel193.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 193 gives zero-based position 192 (193 - 1).
    ''' </summary>
    Private Sub PictureBox193_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox193.Click
        ' Box 192 stores 191 and box 194 stores 193, so 192 keeps the step of one.
        LastClicked = 192
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox194"
    ''' <summary>
    ''' Nothing here clears Panel194, so its red can outlast a press that moved off the box before
    ''' release.
    ''' </summary>
    Private Sub PictureBox194_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox194.MouseDown
        Panel194.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 194 gives zero-based position 193 (194 - 1).
    ''' </summary>
    Private Sub PictureBox194_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox194.Click
        ' 194 - 138 = 56, and 137 + 56 = 193.
        LastClicked = 193
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox195"
    ''' <summary>
    ''' Because the panel is named rather than looked up from sender, this method only fits
    ''' PictureBox195.
    ''' </summary>
    Private Sub PictureBox195_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox195.MouseDown
        Panel195.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 195 gives zero-based position 194 (195 - 1).
    ''' </summary>
    Private Sub PictureBox195_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox195.Click
        LastClicked = 194
        ' Without this OK, box 195's 194 would be stored but the caller would still be waiting.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox196"
    ''' <summary>
    ''' This Handles clause depends on a WithEvents field called PictureBox196, so renaming the
    ''' control means editing it.
    ''' </summary>
    Private Sub PictureBox196_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox196.MouseDown
        Panel196.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 196 gives zero-based position 195 (196 - 1).
    ''' </summary>
    Private Sub PictureBox196_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox196.Click
        ' Box 196 is 59th of the group, giving 137 + 58 = 195.
        LastClicked = 195
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox197"
    ''' <summary>
    ''' The position data in e is unused, so a press at any point of PictureBox197 acts the same.
    ''' </summary>
    Private Sub PictureBox197_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox197.MouseDown
        Panel197.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 197 gives zero-based position 196 (197 - 1).
    ''' </summary>
    Private Sub PictureBox197_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox197.Click
        ' 196 is written as a literal; it is not worked out from sender or from the layout.
        LastClicked = 196
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox198"
    ''' <summary>
    ''' Panel198 is set to red on every press with no check of its current colour.
    ''' </summary>
    Private Sub PictureBox198_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox198.MouseDown
        Panel198.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 198 gives zero-based position 197 (198 - 1).
    ''' </summary>
    Private Sub PictureBox198_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox198.Click
        ' The run 196, 197, 198 belongs to boxes 197, 198 and 199.
        LastClicked = 197
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox199"
    ''' <summary>
    ''' The handler treats all mouse buttons alike, as e.Button is never read.
    ''' </summary>
    Private Sub PictureBox199_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox199.MouseDown
        Panel199.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 199 gives zero-based position 198 (199 - 1).
    ''' </summary>
    Private Sub PictureBox199_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox199.Click
        ' 199 - 138 = 61, so 137 + 61 = 198.
        LastClicked = 198
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox200"
    ''' <summary>
    ''' Panel200 is never reset by these handlers, so it can still be red when a different box's
    ''' Click closes the dialog.
    ''' </summary>
    Private Sub PictureBox200_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox200.MouseDown
        Panel200.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 200 gives zero-based position 199 (200 - 1).
    ''' </summary>
    Private Sub PictureBox200_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox200.Click
        LastClicked = 199
        ' If this line were removed, box 200 would set 199 without ending the dialog.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox201"
    ''' <summary>
    ''' The method hard-codes Panel201, so it must not be shared with another box's MouseDown.
    ''' </summary>
    Private Sub PictureBox201_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox201.MouseDown
        Panel201.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 201 gives zero-based position 200 (201 - 1).
    ''' </summary>
    Private Sub PictureBox201_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox201.Click
        ' Box 201 is the 64th box, so 137 + 63 = 200.
        LastClicked = 200
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox202"
    ''' <summary>
    ''' Handles ties this method to PictureBox202 by name, which must be a WithEvents field for the
    ''' build to succeed.
    ''' </summary>
    Private Sub PictureBox202_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox202.MouseDown
        Panel202.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 202 gives zero-based position 201 (202 - 1).
    ''' </summary>
    Private Sub PictureBox202_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox202.Click
        ' 201 comes from this line alone, not from the box that raised the event.
        LastClicked = 201
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox203"
    ''' <summary>
    ''' Nothing in e is used, so any press on PictureBox203 colours its frame identically.
    ''' </summary>
    Private Sub PictureBox203_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox203.MouseDown
        Panel203.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 203 gives zero-based position 202 (203 - 1).
    ''' </summary>
    Private Sub PictureBox203_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox203.Click
        ' Box 202 stores 201 and box 204 stores 203, so 202 fills the gap.
        LastClicked = 202
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox204"
    ''' <summary>
    ''' Red is the one colour assigned, so repeated presses on box 204 do not toggle Panel204.
    ''' </summary>
    Private Sub PictureBox204_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox204.MouseDown
        Panel204.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 204 gives zero-based position 203 (204 - 1).
    ''' </summary>
    Private Sub PictureBox204_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox204.Click
        ' 204 - 138 = 66, and 137 + 66 = 203.
        LastClicked = 203
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox205"
    ''' <summary>
    ''' No button check is made on e, so right-button presses also colour Panel205.
    ''' </summary>
    Private Sub PictureBox205_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox205.MouseDown
        Panel205.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 205 gives zero-based position 204 (205 - 1).
    ''' </summary>
    Private Sub PictureBox205_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox205.Click
        LastClicked = 204
        ' Box 205's 204 is reported only through this OK; leave it out and the form stays open.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox206"
    ''' <summary>
    ''' With no reset anywhere in these handlers, Panel206 keeps its red after the press.
    ''' </summary>
    Private Sub PictureBox206_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox206.MouseDown
        Panel206.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 206 gives zero-based position 205 (206 - 1).
    ''' </summary>
    Private Sub PictureBox206_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox206.Click
        ' As the 69th of 86 boxes, box 206 stores 137 + 68 = 205.
        LastClicked = 205
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox207"
    ''' <summary>
    ''' Copying this handler for a new box requires replacing both PictureBox207 and Panel207.
    ''' </summary>
    Private Sub PictureBox207_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox207.MouseDown
        Panel207.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 207 gives zero-based position 206 (207 - 1).
    ''' </summary>
    Private Sub PictureBox207_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox207.Click
        ' The 206 is a fixed literal, so it stays with this method whichever box the method is
        ' wired to.
        LastClicked = 206
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox208"
    ''' <summary>
    ''' The Handles clause compiles only while PictureBox208 is a WithEvents member of the form.
    ''' </summary>
    Private Sub PictureBox208_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox208.MouseDown
        Panel208.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 208 gives zero-based position 207 (208 - 1).
    ''' </summary>
    Private Sub PictureBox208_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox208.Click
        ' The value 207 is one below box 208's number and one above box 207's 206.
        LastClicked = 207
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox209"
    ''' <summary>
    ''' Coordinates in e are not read, so the whole area of PictureBox209 responds the same.
    ''' </summary>
    Private Sub PictureBox209_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox209.MouseDown
        Panel209.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 209 gives zero-based position 208 (209 - 1).
    ''' </summary>
    Private Sub PictureBox209_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox209.Click
        ' 209 - 138 = 71, and 137 + 71 = 208.
        LastClicked = 208
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox210"
    ''' <summary>
    ''' Panel210 receives red every time, even when it is already red.
    ''' </summary>
    Private Sub PictureBox210_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox210.MouseDown
        Panel210.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 210 gives zero-based position 209 (210 - 1).
    ''' </summary>
    Private Sub PictureBox210_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox210.Click
        LastClicked = 209
        ' Dropping this line leaves 209 stored for box 210, but the dialog never returns OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox211"
    ''' <summary>
    ''' Any mouse button pressed on PictureBox211 colours Panel211, because e.Button is ignored.
    ''' </summary>
    Private Sub PictureBox211_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox211.MouseDown
        Panel211.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 211 gives zero-based position 210 (211 - 1).
    ''' </summary>
    Private Sub PictureBox211_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox211.Click
        ' Box 211 is the 74th of the group, and 137 + 73 = 210.
        LastClicked = 210
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox212"
    ''' <summary>
    ''' Panel212 remains red once set, as none of these handlers assigns it another colour.
    ''' </summary>
    Private Sub PictureBox212_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox212.MouseDown
        Panel212.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 212 gives zero-based position 211 (212 - 1).
    ''' </summary>
    Private Sub PictureBox212_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox212.Click
        ' 211 is a constant written into this handler rather than computed.
        LastClicked = 211
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox213"
    ''' <summary>
    ''' Since this method paints Panel213 by name, it cannot be reused for any other box.
    ''' </summary>
    Private Sub PictureBox213_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox213.MouseDown
        Panel213.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 213 gives zero-based position 212 (213 - 1).
    ''' </summary>
    Private Sub PictureBox213_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox213.Click
        ' Boxes 212 to 214 store 211 to 213, so this 212 keeps the pattern.
        LastClicked = 212
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox214"
    ''' <summary>
    ''' PictureBox214 must be a WithEvents field with exactly this name for the Handles clause to
    ''' bind.
    ''' </summary>
    Private Sub PictureBox214_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox214.MouseDown
        Panel214.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 214 gives zero-based position 213 (214 - 1).
    ''' </summary>
    Private Sub PictureBox214_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox214.Click
        ' 214 - 138 = 76, so 137 + 76 = 213.
        LastClicked = 213
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox215"
    ''' <summary>
    ''' The handler never looks at where on PictureBox215 the press happened.
    ''' </summary>
    Private Sub PictureBox215_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox215.MouseDown
        Panel215.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 215 gives zero-based position 214 (215 - 1).
    ''' </summary>
    Private Sub PictureBox215_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox215.Click
        LastClicked = 214
        ' This OK is what ends the dialog for box 215; the 214 stored above does not close it on
        ' its own.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox216"
    ''' <summary>
    ''' A second press on box 216 writes the same red to Panel216 again.
    ''' </summary>
    Private Sub PictureBox216_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox216.MouseDown
        Panel216.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 216 gives zero-based position 215 (216 - 1).
    ''' </summary>
    Private Sub PictureBox216_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox216.Click
        ' Box 216 is the 79th of 86, so 137 + 78 = 215.
        LastClicked = 215
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox217"
    ''' <summary>
    ''' Every mouse button counts here, since e.Button is not compared.
    ''' </summary>
    Private Sub PictureBox217_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox217.MouseDown
        Panel217.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 217 gives zero-based position 216 (217 - 1).
    ''' </summary>
    Private Sub PictureBox217_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox217.Click
        ' The 216 is fixed in code, independent of where PictureBox217 sits.
        LastClicked = 216
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox218"
    ''' <summary>
    ''' Panel218 is not restored by these handlers, so a dragged-off press leaves it red.
    ''' </summary>
    Private Sub PictureBox218_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox218.MouseDown
        Panel218.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 218 gives zero-based position 217 (218 - 1).
    ''' </summary>
    Private Sub PictureBox218_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox218.Click
        ' Box 217 stores 216 and box 219 stores 218; 217 lies between.
        LastClicked = 217
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox219"
    ''' <summary>
    ''' Panel219 is named directly, so a new box copied from this method must change it.
    ''' </summary>
    Private Sub PictureBox219_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox219.MouseDown
        Panel219.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 219 gives zero-based position 218 (219 - 1).
    ''' </summary>
    Private Sub PictureBox219_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox219.Click
        ' 219 - 138 = 81, and 137 + 81 = 218.
        LastClicked = 218
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox220"
    ''' <summary>
    ''' This Handles clause needs PictureBox220 to exist as a WithEvents field.
    ''' </summary>
    Private Sub PictureBox220_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox220.MouseDown
        Panel220.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 220 gives zero-based position 219 (220 - 1).
    ''' </summary>
    Private Sub PictureBox220_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox220.Click
        LastClicked = 219
        ' Remove this line and box 220's 219 is stored without the dialog closing.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox221"
    ''' <summary>
    ''' The location carried in e is ignored, so PictureBox221 responds the same anywhere.
    ''' </summary>
    Private Sub PictureBox221_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox221.MouseDown
        Panel221.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 221 gives zero-based position 220 (221 - 1).
    ''' </summary>
    Private Sub PictureBox221_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox221.Click
        ' Box 221 is 84th of the group, so 137 + 83 = 220.
        LastClicked = 220
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox222"
    ''' <summary>
    ''' The handler writes red unconditionally, so Panel222 cannot be switched back by pressing
    ''' again.
    ''' </summary>
    Private Sub PictureBox222_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox222.MouseDown
        Panel222.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 222 gives zero-based position 221 (222 - 1).
    ''' </summary>
    Private Sub PictureBox222_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox222.Click
        ' Box 221 stores 220 and box 223 stores 222, placing 221 between.
        LastClicked = 221
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#Region "PictureBox223"
    ''' <summary>
    ''' As in every MouseDown handler in this group, e is not read, so any button pressed on
    ''' PictureBox223 colours Panel223.
    ''' </summary>
    Private Sub PictureBox223_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox223.MouseDown
        Panel223.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Box 223 is the last in this group and gives zero-based position 222 (223 - 1).
    ''' </summary>
    Private Sub PictureBox223_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox223.Click
        ' 223 - 138 = 85 boxes past the first, and 137 + 85 = 222, the highest value this group
        ' stores.
        LastClicked = 222
        ' Like every Click handler in this group, this one ends on the OK assignment, so choosing
        ' box 223 closes the dialog.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region

#End Region

#End Region

End Class
#End Region
