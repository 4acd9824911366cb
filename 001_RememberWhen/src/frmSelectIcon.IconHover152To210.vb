' Gives each icon picture box numbered 152 through 210 a hover highlight. When the pointer rests
' on a picture box, its border becomes a single line and the panel with the same number turns
' gold. When the pointer leaves, that panel goes back to transparent and the border is removed. In
' this file each number has one MouseHover handler and one MouseLeave handler, bound through
' Handles clauses. Each handler touches only the picture box and panel of its own number, and no
' state is kept between calls beyond those controls' own properties. The one rule the handlers
' keep is that every property changed on hover is put back on leave.
Imports RTB = RTBEx.RichTextBoxEx
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop

Partial Public Class frmSelectIcon
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' MouseHover is raised only after the pointer has rested over PictureBox152 for the system
    ''' hover delay, not the instant it enters. A pointer that sweeps across without pausing never
    ''' lights this tile.
    ''' </summary>
    Private Sub PictureBox152_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox152.MouseHover
        ' The border and the panel colour are set in the same handler, so the form repaints both
        ' together once it returns, and their order here has no visible effect.
        PictureBox152.BorderStyle = BorderStyle.FixedSingle
        ' The panel is chosen by the shared number, 152. Pointing this line at another panel would
        ' light a tile other than the one under the pointer.
        Panel152.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' MouseLeave is raised as soon as the pointer exits, whether or not MouseHover ran first.
    ''' Resetting a tile that was never lit just writes the values it already holds.
    ''' </summary>
    Private Sub PictureBox152_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox152.MouseLeave
        ' Transparent lets Panel152 show its parent's background, which is the resting look that
        ' the hover handler replaces with gold.
        Panel152.BackColor = Color.Transparent
        ' Both properties must be reset here. Dropping either line leaves the tile
        ' half-highlighted after the pointer moves away.
        PictureBox152.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Worked case: resting on PictureBox153 sets its border to FixedSingle and Panel153 to Gold,
    ''' while Panel152 and every other panel keep whatever colour they had.
    ''' </summary>
    Private Sub PictureBox153_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox153.MouseHover
        PictureBox153.BorderStyle = BorderStyle.FixedSingle
        Panel153.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' The sender and e arguments are never read. Each handler names its controls directly, so this
    ''' body serves only tile 153.
    ''' </summary>
    Private Sub PictureBox153_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox153.MouseLeave
        Panel153.BackColor = Color.Transparent
        PictureBox153.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' A Handles clause requires PictureBox154 to be a WithEvents field of this form. If that
    ''' control is renamed, this clause must be renamed with it or the build fails.
    ''' </summary>
    Private Sub PictureBox154_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox154.MouseHover
        PictureBox154.BorderStyle = BorderStyle.FixedSingle
        Panel154.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Moving the pointer straight from tile 154 to tile 155 raises this leave first and then 155's
    ''' hover after the pause. For that short gap neither tile is lit.
    ''' </summary>
    Private Sub PictureBox154_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox154.MouseLeave
        Panel154.BackColor = Color.Transparent
        PictureBox154.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' After a leave, resting on PictureBox155 again raises MouseHover again, so the highlight can
    ''' switch on and off any number of times per session.
    ''' </summary>
    Private Sub PictureBox155_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox155.MouseHover
        PictureBox155.BorderStyle = BorderStyle.FixedSingle
        ' Gold is the System.Drawing named colour, and every hover handler here uses it. Changing
        ' the highlight colour means editing all 59 hover handlers alike.
        Panel155.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Leave undoes hover in the opposite order, panel first and border second. Either order
    ''' reaches the same final state because the two writes are independent.
    ''' </summary>
    Private Sub PictureBox155_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox155.MouseLeave
        Panel155.BackColor = Color.Transparent
        PictureBox155.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' WinForms raises these events on the form's UI thread one at a time, so two handlers can
    ''' never interleave their property writes.
    ''' </summary>
    Private Sub PictureBox156_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox156.MouseHover
        PictureBox156.BorderStyle = BorderStyle.FixedSingle
        ' MouseHover fires at most once per visit until the pointer leaves, so this assignment is
        ' not repeated while the pointer stays still on tile 156.
        Panel156.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Leaving tile 156 returns it to exactly the state every tile has before any hover, so tiles
    ''' never drift apart in appearance.
    ''' </summary>
    Private Sub PictureBox156_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox156.MouseLeave
        Panel156.BackColor = Color.Transparent
        PictureBox156.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 157 keeps the same contract as tile 152. Hover sets two properties, leave restores
    ''' them, and nothing else on the form changes.
    ''' </summary>
    Private Sub PictureBox157_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox157.MouseHover
        PictureBox157.BorderStyle = BorderStyle.FixedSingle
        Panel157.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox157_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox157.MouseLeave
        ' Transparent is restored rather than a fixed colour, so the panel keeps matching its
        ' parent even if the parent's background colour is set elsewhere.
        Panel157.BackColor = Color.Transparent
        PictureBox157.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Adding a tile, say 211, takes its own PictureBox211 and Panel211 plus a hover and leave pair
    ''' written like this one.
    ''' </summary>
    Private Sub PictureBox158_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox158.MouseHover
        PictureBox158.BorderStyle = BorderStyle.FixedSingle
        Panel158.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Without this handler, Panel158 would stay gold and the border would stay drawn once the
    ''' pointer had rested there.
    ''' </summary>
    Private Sub PictureBox158_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox158.MouseLeave
        Panel158.BackColor = Color.Transparent
        PictureBox158.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Hovering on 159 does not clear other tiles. Having only one tile lit at a time relies on
    ''' each tile's own leave handler having run.
    ''' </summary>
    Private Sub PictureBox159_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox159.MouseHover
        PictureBox159.BorderStyle = BorderStyle.FixedSingle
        Panel159.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox159_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox159.MouseLeave
        Panel159.BackColor = Color.Transparent
        ' Setting None returns PictureBox159 to the borderless look shared by all resting tiles.
        PictureBox159.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' If another method also listed PictureBox160.MouseHover in a Handles clause, both methods
    ''' would run on every hover of this tile.
    ''' </summary>
    Private Sub PictureBox160_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox160.MouseHover
        PictureBox160.BorderStyle = BorderStyle.FixedSingle
        Panel160.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox160_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox160.MouseLeave
        ' The panel colour is reset before the border here. Both writes finish before the next
        ' repaint, so no in-between look is ever drawn.
        Panel160.BackColor = Color.Transparent
        PictureBox160.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Worked case: the pointer rests on 161, so Panel161 turns gold. It then moves onto 162 and
    ''' pauses, so 161's leave clears it and 162's hover lights Panel162.
    ''' </summary>
    Private Sub PictureBox161_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox161.MouseHover
        PictureBox161.BorderStyle = BorderStyle.FixedSingle
        Panel161.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Each leave handler is the exact inverse of the hover handler ten lines above it for the same
    ''' number.
    ''' </summary>
    Private Sub PictureBox161_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox161.MouseLeave
        Panel161.BackColor = Color.Transparent
        PictureBox161.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' The FixedSingle border appears on the picture box itself, while the gold appears on the
    ''' matching panel, so the two controls together form the highlight.
    ''' </summary>
    Private Sub PictureBox162_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox162.MouseHover
        PictureBox162.BorderStyle = BorderStyle.FixedSingle
        Panel162.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox162_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox162.MouseLeave
        ' Transparent is a value a Panel accepts for BackColor because Panel supports a
        ' transparent back colour.
        Panel162.BackColor = Color.Transparent
        PictureBox162.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Hover handlers only assign constants, so a second hover on an already lit tile leaves it
    ''' unchanged.
    ''' </summary>
    Private Sub PictureBox163_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox163.MouseHover
        PictureBox163.BorderStyle = BorderStyle.FixedSingle
        Panel163.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox163_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox163.MouseLeave
        Panel163.BackColor = Color.Transparent
        ' Once this runs, tile 163 matches its look from before the first hover, whatever happened
        ' in between.
        PictureBox163.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Keeping all 59 hover handlers identical apart from the number is what makes every icon
    ''' respond alike. A one-off change to a single tile would stand out.
    ''' </summary>
    Private Sub PictureBox164_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox164.MouseHover
        PictureBox164.BorderStyle = BorderStyle.FixedSingle
        Panel164.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 164's reset does not read the current colour first; it overwrites unconditionally,
    ''' which is why an unmatched leave is harmless.
    ''' </summary>
    Private Sub PictureBox164_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox164.MouseLeave
        Panel164.BackColor = Color.Transparent
        PictureBox164.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Only PictureBox165 raises this event, as named in the Handles clause. Hovering over Panel165
    ''' itself does not invoke it.
    ''' </summary>
    Private Sub PictureBox165_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox165.MouseHover
        PictureBox165.BorderStyle = BorderStyle.FixedSingle
        Panel165.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 165 leave: the same two writes as every other leave, scoped to number 165.
    ''' </summary>
    Private Sub PictureBox165_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox165.MouseLeave
        Panel165.BackColor = Color.Transparent
        PictureBox165.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Worked case: the pointer rests on 166, then the form loses focus while the pointer stays
    ''' put. No leave is raised until the pointer actually exits the control.
    ''' </summary>
    Private Sub PictureBox166_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox166.MouseHover
        PictureBox166.BorderStyle = BorderStyle.FixedSingle
        Panel166.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Dropping the border in this leave handler is what keeps PictureBox166's outline from
    ''' lingering after the pointer has moved on.
    ''' </summary>
    Private Sub PictureBox166_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox166.MouseLeave
        Panel166.BackColor = Color.Transparent
        PictureBox166.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tiles 152 to 210 form one continuous run of 59 numbers, and 167 sits within it with no
    ''' special handling.
    ''' </summary>
    Private Sub PictureBox167_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox167.MouseHover
        PictureBox167.BorderStyle = BorderStyle.FixedSingle
        Panel167.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox167_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox167.MouseLeave
        ' A panel returned to Transparent is visually indistinguishable from one that was never
        ' hovered, so no flag is needed to remember which tiles were lit.
        Panel167.BackColor = Color.Transparent
        PictureBox167.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Hover timing comes from the system setting, so how quickly tile 168 lights up depends on the
    ''' machine, not on this code.
    ''' </summary>
    Private Sub PictureBox168_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox168.MouseHover
        PictureBox168.BorderStyle = BorderStyle.FixedSingle
        Panel168.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Leaving 168 undoes both changes made on hover. The tile is left with no memory of having
    ''' been highlighted.
    ''' </summary>
    Private Sub PictureBox168_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox168.MouseLeave
        Panel168.BackColor = Color.Transparent
        PictureBox168.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 169 shows the highlight only while the pointer is over it. Nothing here records which
    ''' icon was hovered or picked.
    ''' </summary>
    Private Sub PictureBox169_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox169.MouseHover
        PictureBox169.BorderStyle = BorderStyle.FixedSingle
        Panel169.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Resetting Panel169 and PictureBox169 together keeps both controls in agreement: either both
    ''' show the highlight or neither does.
    ''' </summary>
    Private Sub PictureBox169_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox169.MouseLeave
        Panel169.BackColor = Color.Transparent
        PictureBox169.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Worked case for 170: pause on it, and the border appears and Panel170 turns gold; move off,
    ''' and both revert. Two property writes each way.
    ''' </summary>
    Private Sub PictureBox170_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox170.MouseHover
        PictureBox170.BorderStyle = BorderStyle.FixedSingle
        Panel170.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 170's leave handler ignores where the pointer went, so it behaves the same whether the
    ''' pointer moved to another tile or off the form.
    ''' </summary>
    Private Sub PictureBox170_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox170.MouseLeave
        Panel170.BackColor = Color.Transparent
        PictureBox170.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Hover handling for 171 touches no fields of the form, only control properties, so running it
    ''' has no effect on any other handler.
    ''' </summary>
    Private Sub PictureBox171_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox171.MouseHover
        PictureBox171.BorderStyle = BorderStyle.FixedSingle
        Panel171.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' No exception can arise here unless the controls are missing, because assigning enum and
    ''' colour constants cannot fail on live controls.
    ''' </summary>
    Private Sub PictureBox171_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox171.MouseLeave
        Panel171.BackColor = Color.Transparent
        PictureBox171.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' PictureBox172 hover: the same two writes, scoped to number 172.
    ''' </summary>
    Private Sub PictureBox172_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox172.MouseHover
        PictureBox172.BorderStyle = BorderStyle.FixedSingle
        Panel172.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' The leave for 172 runs even if the form is moved while the pointer rests on the tile,
    ''' because it fires only on pointer exit.
    ''' </summary>
    Private Sub PictureBox172_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox172.MouseLeave
        Panel172.BackColor = Color.Transparent
        PictureBox172.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Because every handler hard-codes its number, a copy-paste slip such as leaving Panel172 in
    ''' this body would light the wrong tile; the numbers must match.
    ''' </summary>
    Private Sub PictureBox173_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox173.MouseHover
        PictureBox173.BorderStyle = BorderStyle.FixedSingle
        Panel173.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 173's reset pairs with the hover handler directly above it.
    ''' </summary>
    Private Sub PictureBox173_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox173.MouseLeave
        Panel173.BackColor = Color.Transparent
        PictureBox173.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Worked case: resting on 174 after hovering 173 lights only 174, provided 173's leave already
    ''' ran when the pointer crossed out.
    ''' </summary>
    Private Sub PictureBox174_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox174.MouseHover
        PictureBox174.BorderStyle = BorderStyle.FixedSingle
        Panel174.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 174's leave handler writes the same constants as all other leave handlers, so every
    ''' resting tile looks identical.
    ''' </summary>
    Private Sub PictureBox174_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox174.MouseLeave
        Panel174.BackColor = Color.Transparent
        PictureBox174.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 175's highlight is fully described by these two lines; there is no timer or animation
    ''' involved.
    ''' </summary>
    Private Sub PictureBox175_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox175.MouseHover
        PictureBox175.BorderStyle = BorderStyle.FixedSingle
        Panel175.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Resetting 175 restores the default look immediately on exit, with no delay like the one
    ''' MouseHover has.
    ''' </summary>
    Private Sub PictureBox175_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox175.MouseLeave
        Panel175.BackColor = Color.Transparent
        PictureBox175.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' The hover delay applies again each time the pointer re-enters tile 176.
    ''' </summary>
    Private Sub PictureBox176_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox176.MouseHover
        PictureBox176.BorderStyle = BorderStyle.FixedSingle
        Panel176.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Leaving 176 always lands in the same resting state, whatever state the tile was in before.
    ''' </summary>
    Private Sub PictureBox176_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox176.MouseLeave
        Panel176.BackColor = Color.Transparent
        PictureBox176.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 177 hover: the same two writes, scoped to number 177.
    ''' </summary>
    Private Sub PictureBox177_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox177.MouseHover
        PictureBox177.BorderStyle = BorderStyle.FixedSingle
        Panel177.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 177 leave: both writes must stay paired with the hover writes above.
    ''' </summary>
    Private Sub PictureBox177_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox177.MouseLeave
        Panel177.BackColor = Color.Transparent
        PictureBox177.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Worked case for 178: a quick pass with no pause raises only MouseLeave, which rewrites
    ''' Transparent and None, so nothing on screen changes.
    ''' </summary>
    Private Sub PictureBox178_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox178.MouseHover
        PictureBox178.BorderStyle = BorderStyle.FixedSingle
        Panel178.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 178 returns to Transparent and None, the pair every leave handler here uses.
    ''' </summary>
    Private Sub PictureBox178_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox178.MouseLeave
        Panel178.BackColor = Color.Transparent
        PictureBox178.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Hover on 179 leaves the picture's image untouched; only its border and its panel's colour
    ''' change.
    ''' </summary>
    Private Sub PictureBox179_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox179.MouseHover
        PictureBox179.BorderStyle = BorderStyle.FixedSingle
        Panel179.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 179's leave keeps the form's invariant that a tile not under a resting pointer shows no
    ''' gold.
    ''' </summary>
    Private Sub PictureBox179_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox179.MouseLeave
        Panel179.BackColor = Color.Transparent
        PictureBox179.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 180 sits in the middle of the run and behaves exactly as 152 does.
    ''' </summary>
    Private Sub PictureBox180_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox180.MouseHover
        PictureBox180.BorderStyle = BorderStyle.FixedSingle
        Panel180.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Leaving 180 clears its highlight even if the leave came right after the hover.
    ''' </summary>
    Private Sub PictureBox180_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox180.MouseLeave
        Panel180.BackColor = Color.Transparent
        PictureBox180.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Hover on 181 changes the look only; no click or selection logic runs from here.
    ''' </summary>
    Private Sub PictureBox181_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox181.MouseHover
        PictureBox181.BorderStyle = BorderStyle.FixedSingle
        Panel181.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 181's reset is unconditional, like every other leave handler.
    ''' </summary>
    Private Sub PictureBox181_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox181.MouseLeave
        Panel181.BackColor = Color.Transparent
        PictureBox181.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Worked case: the pointer rests on 182, then the form closes. No leave is needed, since the
    ''' controls go away with the form.
    ''' </summary>
    Private Sub PictureBox182_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox182.MouseHover
        PictureBox182.BorderStyle = BorderStyle.FixedSingle
        Panel182.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 182 leave: the panel returns to its parent's background and the outline is removed.
    ''' </summary>
    Private Sub PictureBox182_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox182.MouseLeave
        Panel182.BackColor = Color.Transparent
        PictureBox182.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 183's hover depends on PictureBox183 and Panel183 both existing as fields of this form.
    ''' </summary>
    Private Sub PictureBox183_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox183.MouseHover
        PictureBox183.BorderStyle = BorderStyle.FixedSingle
        Panel183.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 183 leave mirrors its hover handler line for line.
    ''' </summary>
    Private Sub PictureBox183_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox183.MouseLeave
        Panel183.BackColor = Color.Transparent
        PictureBox183.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 184 hover repeats the same pattern, scoped to number 184.
    ''' </summary>
    Private Sub PictureBox184_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox184.MouseHover
        PictureBox184.BorderStyle = BorderStyle.FixedSingle
        Panel184.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 184's leave restores the state shared by every resting tile.
    ''' </summary>
    Private Sub PictureBox184_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox184.MouseLeave
        Panel184.BackColor = Color.Transparent
        PictureBox184.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Worked case for 185: hover, leave, and hover again give gold, transparent, and gold again,
    ''' each time after the system hover pause.
    ''' </summary>
    Private Sub PictureBox185_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox185.MouseHover
        PictureBox185.BorderStyle = BorderStyle.FixedSingle
        Panel185.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 185 leave: the panel colour is reset first, then the border.
    ''' </summary>
    Private Sub PictureBox185_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox185.MouseLeave
        Panel185.BackColor = Color.Transparent
        PictureBox185.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Hover on 186 touches only number 186's two controls.
    ''' </summary>
    Private Sub PictureBox186_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox186.MouseHover
        PictureBox186.BorderStyle = BorderStyle.FixedSingle
        Panel186.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 186's leave puts back exactly what its hover changed, nothing more.
    ''' </summary>
    Private Sub PictureBox186_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox186.MouseLeave
        Panel186.BackColor = Color.Transparent
        PictureBox186.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 187 hover: the same two writes, scoped to number 187.
    ''' </summary>
    Private Sub PictureBox187_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox187.MouseHover
        PictureBox187.BorderStyle = BorderStyle.FixedSingle
        Panel187.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 187 leave: the same inverse writes.
    ''' </summary>
    Private Sub PictureBox187_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox187.MouseLeave
        Panel187.BackColor = Color.Transparent
        PictureBox187.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 188's highlight is driven purely by pointer events; keyboard focus does not raise it.
    ''' </summary>
    Private Sub PictureBox188_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox188.MouseHover
        PictureBox188.BorderStyle = BorderStyle.FixedSingle
        Panel188.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Leaving 188 clears the highlight regardless of any keyboard focus on the form.
    ''' </summary>
    Private Sub PictureBox188_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox188.MouseLeave
        Panel188.BackColor = Color.Transparent
        PictureBox188.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Hover on 189: border and panel change together so the tile reads as one highlighted unit.
    ''' </summary>
    Private Sub PictureBox189_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox189.MouseHover
        PictureBox189.BorderStyle = BorderStyle.FixedSingle
        Panel189.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 189 leave keeps its two controls in step.
    ''' </summary>
    Private Sub PictureBox189_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox189.MouseLeave
        Panel189.BackColor = Color.Transparent
        PictureBox189.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Worked case: with the pointer resting on 190, only Panel190 of the 59 panels is gold.
    ''' </summary>
    Private Sub PictureBox190_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox190.MouseHover
        PictureBox190.BorderStyle = BorderStyle.FixedSingle
        Panel190.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 190 leave: the resting look is restored.
    ''' </summary>
    Private Sub PictureBox190_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox190.MouseLeave
        Panel190.BackColor = Color.Transparent
        PictureBox190.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 191 hover follows the same contract as the rest of the run.
    ''' </summary>
    Private Sub PictureBox191_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox191.MouseHover
        PictureBox191.BorderStyle = BorderStyle.FixedSingle
        Panel191.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 191's leave is the inverse of its hover.
    ''' </summary>
    Private Sub PictureBox191_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox191.MouseLeave
        Panel191.BackColor = Color.Transparent
        PictureBox191.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Hover on 192 is wired through its Handles clause, not by any loop or shared method.
    ''' </summary>
    Private Sub PictureBox192_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox192.MouseHover
        PictureBox192.BorderStyle = BorderStyle.FixedSingle
        Panel192.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 192 leave: both writes are needed.
    ''' </summary>
    Private Sub PictureBox192_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox192.MouseLeave
        Panel192.BackColor = Color.Transparent
        PictureBox192.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 193 hover: the same two writes, scoped to number 193.
    ''' </summary>
    Private Sub PictureBox193_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox193.MouseHover
        PictureBox193.BorderStyle = BorderStyle.FixedSingle
        Panel193.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 193's reset matches every other leave handler.
    ''' </summary>
    Private Sub PictureBox193_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox193.MouseLeave
        Panel193.BackColor = Color.Transparent
        PictureBox193.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Hover on 194 lights only tile 194.
    ''' </summary>
    Private Sub PictureBox194_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox194.MouseHover
        PictureBox194.BorderStyle = BorderStyle.FixedSingle
        Panel194.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 194 leave restores Transparent and None.
    ''' </summary>
    Private Sub PictureBox194_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox194.MouseLeave
        Panel194.BackColor = Color.Transparent
        PictureBox194.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 195 hover keeps the same order as every other hover handler, border first.
    ''' </summary>
    Private Sub PictureBox195_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox195.MouseHover
        PictureBox195.BorderStyle = BorderStyle.FixedSingle
        Panel195.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 195 leave keeps the reverse order, panel first.
    ''' </summary>
    Private Sub PictureBox195_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox195.MouseLeave
        Panel195.BackColor = Color.Transparent
        PictureBox195.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Worked case for 196: the pointer rests, so it becomes gold; it exits, so it becomes
    ''' transparent; no other tile is affected either time.
    ''' </summary>
    Private Sub PictureBox196_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox196.MouseHover
        PictureBox196.BorderStyle = BorderStyle.FixedSingle
        Panel196.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 196 reset: both properties return to their resting values.
    ''' </summary>
    Private Sub PictureBox196_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox196.MouseLeave
        Panel196.BackColor = Color.Transparent
        PictureBox196.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Hover on 197: the same contract, scoped to number 197.
    ''' </summary>
    Private Sub PictureBox197_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox197.MouseHover
        PictureBox197.BorderStyle = BorderStyle.FixedSingle
        Panel197.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 197 leave restores the resting state.
    ''' </summary>
    Private Sub PictureBox197_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox197.MouseLeave
        Panel197.BackColor = Color.Transparent
        PictureBox197.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 198 hover: the border and gold appear together after the pause.
    ''' </summary>
    Private Sub PictureBox198_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox198.MouseHover
        PictureBox198.BorderStyle = BorderStyle.FixedSingle
        Panel198.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 198 leave clears both changes at once.
    ''' </summary>
    Private Sub PictureBox198_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox198.MouseLeave
        Panel198.BackColor = Color.Transparent
        PictureBox198.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 199 hover is independent of tile 198, which is handled above.
    ''' </summary>
    Private Sub PictureBox199_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox199.MouseHover
        PictureBox199.BorderStyle = BorderStyle.FixedSingle
        Panel199.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 199 reset: unconditional, like the others.
    ''' </summary>
    Private Sub PictureBox199_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox199.MouseLeave
        Panel199.BackColor = Color.Transparent
        PictureBox199.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 200 hover: the same two writes, scoped to number 200.
    ''' </summary>
    Private Sub PictureBox200_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox200.MouseHover
        PictureBox200.BorderStyle = BorderStyle.FixedSingle
        Panel200.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 200 leave: the inverse writes.
    ''' </summary>
    Private Sub PictureBox200_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox200.MouseLeave
        Panel200.BackColor = Color.Transparent
        PictureBox200.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Hover on 201 changes nothing outside PictureBox201 and Panel201.
    ''' </summary>
    Private Sub PictureBox201_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox201.MouseHover
        PictureBox201.BorderStyle = BorderStyle.FixedSingle
        Panel201.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 201's leave puts both back.
    ''' </summary>
    Private Sub PictureBox201_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox201.MouseLeave
        Panel201.BackColor = Color.Transparent
        PictureBox201.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 202 hover: the border and gold panel appear after the hover pause.
    ''' </summary>
    Private Sub PictureBox202_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox202.MouseHover
        PictureBox202.BorderStyle = BorderStyle.FixedSingle
        Panel202.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 202 leave restores the default look.
    ''' </summary>
    Private Sub PictureBox202_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox202.MouseLeave
        Panel202.BackColor = Color.Transparent
        PictureBox202.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 203 hover keeps the same highlight colour as every other tile.
    ''' </summary>
    Private Sub PictureBox203_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox203.MouseHover
        PictureBox203.BorderStyle = BorderStyle.FixedSingle
        Panel203.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 203's reset keeps the resting look uniform.
    ''' </summary>
    Private Sub PictureBox203_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox203.MouseLeave
        Panel203.BackColor = Color.Transparent
        PictureBox203.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Hover on 204: only number 204's controls change.
    ''' </summary>
    Private Sub PictureBox204_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox204.MouseHover
        PictureBox204.BorderStyle = BorderStyle.FixedSingle
        Panel204.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 204 leave: both properties are reset.
    ''' </summary>
    Private Sub PictureBox204_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox204.MouseLeave
        Panel204.BackColor = Color.Transparent
        PictureBox204.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 205 hover: the same pattern as the rest of the run.
    ''' </summary>
    Private Sub PictureBox205_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox205.MouseHover
        PictureBox205.BorderStyle = BorderStyle.FixedSingle
        Panel205.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 205 leave undoes it.
    ''' </summary>
    Private Sub PictureBox205_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox205.MouseLeave
        Panel205.BackColor = Color.Transparent
        PictureBox205.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Worked case for 206: a pause over it lights Panel206, and exit clears it.
    ''' </summary>
    Private Sub PictureBox206_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox206.MouseHover
        PictureBox206.BorderStyle = BorderStyle.FixedSingle
        Panel206.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 206 leave: reset to Transparent and None.
    ''' </summary>
    Private Sub PictureBox206_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox206.MouseLeave
        Panel206.BackColor = Color.Transparent
        PictureBox206.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 207 hover: the same two writes, scoped to number 207.
    ''' </summary>
    Private Sub PictureBox207_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox207.MouseHover
        PictureBox207.BorderStyle = BorderStyle.FixedSingle
        Panel207.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 207 leave: the inverse writes.
    ''' </summary>
    Private Sub PictureBox207_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox207.MouseLeave
        Panel207.BackColor = Color.Transparent
        PictureBox207.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 208 hover lights only tile 208.
    ''' </summary>
    Private Sub PictureBox208_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox208.MouseHover
        PictureBox208.BorderStyle = BorderStyle.FixedSingle
        Panel208.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 208's reset is unconditional.
    ''' </summary>
    Private Sub PictureBox208_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox208.MouseLeave
        Panel208.BackColor = Color.Transparent
        PictureBox208.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 209 hover follows the shared contract.
    ''' </summary>
    Private Sub PictureBox209_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox209.MouseHover
        PictureBox209.BorderStyle = BorderStyle.FixedSingle
        Panel209.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Tile 209 leave restores the resting look.
    ''' </summary>
    Private Sub PictureBox209_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox209.MouseLeave
        Panel209.BackColor = Color.Transparent
        PictureBox209.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Tile 210 is the last number handled here, so a tile numbered 211 or higher needs its own
    ''' pair of handlers to get this highlight.
    ''' </summary>
    Private Sub PictureBox210_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox210.MouseHover
        PictureBox210.BorderStyle = BorderStyle.FixedSingle
        Panel210.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Leaving 210 ends the run: like every tile from 152 on, its hover changes are fully undone
    ''' here.
    ''' </summary>
    Private Sub PictureBox210_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox210.MouseLeave
        Panel210.BackColor = Color.Transparent
        PictureBox210.BorderStyle = BorderStyle.None
    End Sub

End Class
