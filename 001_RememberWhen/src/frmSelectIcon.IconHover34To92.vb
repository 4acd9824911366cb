' Gives visual hover feedback for a block of numbered icons on the icon-selection form, covering
' picture boxes 34 through 92. Each number N has a MouseHover handler and a MouseLeave handler,
' and every handler works on two controls: PictureBoxN and the panel with the same number, PanelN.
' Hovering sets a single-line border on the picture box and paints the panel gold. Leaving removes
' the border and makes the panel transparent again. No state is shared between numbers, so each
' icon's highlight is turned on and off only by its own pair of handlers.
#Region " Imports "
Imports Microsoft.Win32
Imports System.Drawing.Drawing2D

#End Region


Partial Public Class frmSelectIcon
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' MouseHover is not raised the moment the pointer enters. It fires once the pointer has rested
    ''' inside the control for the system hover time, so a quick pass over icon 34 never lights it.
    ''' It fires only once per entry, and it can fire again only after the pointer leaves and comes
    ''' back.
    ''' </summary>
    Private Sub PictureBox34_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox34.MouseHover
        ' FixedSingle draws a one-pixel line around the picture box. The border is drawn inside
        ' the control's bounds, so the image area shrinks slightly while the icon is highlighted
        ' instead of the control growing.
        PictureBox34.BorderStyle = BorderStyle.FixedSingle
        ' The highlight is the two changes together: a border on the picture box and gold on the
        ' panel with the same number. Panel34 is set here to match PictureBox34. A handler copied
        ' for a new icon must change both numbers, or the wrong panel lights up.
        Panel34.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' MouseLeave is raised whenever the pointer exits the control, even if MouseHover never fired
    ''' because the pointer did not rest long enough. Both assignments simply write the resting
    ''' values, so running this handler with no highlight showing changes nothing visible.
    ''' </summary>
    Private Sub PictureBox34_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox34.MouseLeave
        ' Transparent lets whatever is behind the panel show through, which removes the gold.
        ' These two values define an icon's resting look. If that look is changed anywhere else,
        ' these assignments must change with it, or an icon will look different after its first
        ' hover than before it.
        Panel34.BackColor = Color.Transparent
        PictureBox34.BorderStyle = BorderStyle.None
    End Sub
    ''' <summary>
    ''' The Handles clause binds this method to the MouseHover event of the PictureBox35 field,
    ''' which must be declared WithEvents on the form. Renaming or deleting that control breaks the
    ''' binding at compile time, not at run time.
    ''' </summary>
    Private Sub PictureBox35_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox35.MouseHover
        PictureBox35.BorderStyle = BorderStyle.FixedSingle
        Panel35.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' The handler ignores sender and e and names its controls directly. Each method is therefore
    ''' tied to exactly one icon, and three names must agree: the one in Handles, the picture box
    ''' and the panel.
    ''' </summary>
    Private Sub PictureBox35_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox35.MouseLeave
        Panel35.BackColor = Color.Transparent
        PictureBox35.BorderStyle = BorderStyle.None
    End Sub
    ''' <summary>
    ''' Example: the pointer rests on icon 36, so PictureBox36 gets a border and Panel36 turns gold.
    ''' The pointer then moves onto icon 37. PictureBox36_MouseLeave fires first and clears icon 36,
    ''' and icon 37 lights only after the hover delay. Normally, then, only one icon is highlighted
    ''' at a time.
    ''' </summary>
    Private Sub PictureBox36_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox36.MouseHover
        PictureBox36.BorderStyle = BorderStyle.FixedSingle
        Panel36.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Both leave assignments are independent properties, so their order, which is the reverse of
    ''' the hover handler's, has no effect on the final appearance.
    ''' </summary>
    Private Sub PictureBox36_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox36.MouseLeave
        Panel36.BackColor = Color.Transparent
        PictureBox36.BorderStyle = BorderStyle.None
    End Sub
    ''' <summary>
    ''' Moving the pointer around inside PictureBox37 after it lights up does not raise MouseHover
    ''' again, so the highlight stays steady until the pointer leaves.
    ''' </summary>
    Private Sub PictureBox37_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox37.MouseHover
        PictureBox37.BorderStyle = BorderStyle.FixedSingle
        Panel37.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' If this leave handler were removed or its Handles clause pointed at another control, Panel37
    ''' would stay gold and PictureBox37 would keep its border after the pointer moved away.
    ''' </summary>
    Private Sub PictureBox37_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox37.MouseLeave
        Panel37.BackColor = Color.Transparent
        PictureBox37.BorderStyle = BorderStyle.None
    End Sub
    ''' <summary>
    ''' The numbering is contiguous from 34 to 92, which gives 59 icons and 118 handlers in this
    ''' block. Each handler is written out separately rather than shared.
    ''' </summary>
    Private Sub PictureBox38_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox38.MouseHover
        PictureBox38.BorderStyle = BorderStyle.FixedSingle
        Panel38.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox38_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox38.MouseLeave
        Panel38.BackColor = Color.Transparent
        PictureBox38.BorderStyle = BorderStyle.None
    End Sub
    ''' <summary>
    ''' Color.Gold is the one highlight colour used by every hover handler in this block. Changing
    ''' it for one icon only would make that icon stand out from the others.
    ''' </summary>
    Private Sub PictureBox39_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox39.MouseHover
        PictureBox39.BorderStyle = BorderStyle.FixedSingle
        Panel39.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox39_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox39.MouseLeave
        Panel39.BackColor = Color.Transparent
        PictureBox39.BorderStyle = BorderStyle.None
    End Sub
    ''' <summary>
    ''' Windows Forms raises these events on the form's UI thread, so the property writes here do
    ''' not race with one another. Each write makes the affected control repaint with its new look.
    ''' </summary>
    Private Sub PictureBox40_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox40.MouseHover
        PictureBox40.BorderStyle = BorderStyle.FixedSingle
        Panel40.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox40_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox40.MouseLeave
        Panel40.BackColor = Color.Transparent
        PictureBox40.BorderStyle = BorderStyle.None
    End Sub
    ''' <summary>
    ''' Like every hover handler here, this sets only appearance. It does not record which icon is
    ''' under the pointer, so no other code can ask this block which icon is highlighted.
    ''' </summary>
    Private Sub PictureBox41_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox41.MouseHover
        PictureBox41.BorderStyle = BorderStyle.FixedSingle
        Panel41.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox41_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox41.MouseLeave
        Panel41.BackColor = Color.Transparent
        PictureBox41.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox42_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox42.MouseHover
        PictureBox42.BorderStyle = BorderStyle.FixedSingle
        Panel42.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox42_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox42.MouseLeave
        Panel42.BackColor = Color.Transparent
        PictureBox42.BorderStyle = BorderStyle.None
    End Sub
    ''' <summary>
    ''' Adding icon 93 to this scheme needs PictureBox93 and Panel93 on the form, plus a MouseHover
    ''' and a MouseLeave handler laid out like the ones here.
    ''' </summary>
    Private Sub PictureBox43_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox43.MouseHover
        PictureBox43.BorderStyle = BorderStyle.FixedSingle
        Panel43.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox43_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox43.MouseLeave
        Panel43.BackColor = Color.Transparent
        PictureBox43.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox44_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox44.MouseHover
        PictureBox44.BorderStyle = BorderStyle.FixedSingle
        Panel44.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox44_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox44.MouseLeave
        Panel44.BackColor = Color.Transparent
        PictureBox44.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox45_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox45.MouseHover
        PictureBox45.BorderStyle = BorderStyle.FixedSingle
        Panel45.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox45_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox45.MouseLeave
        Panel45.BackColor = Color.Transparent
        PictureBox45.BorderStyle = BorderStyle.None
    End Sub
    ''' <summary>
    ''' The resting border is None, not Fixed3D, so an icon at rest shows no frame at all. The
    ''' single line drawn on hover is the only border it ever gets from this code.
    ''' </summary>
    Private Sub PictureBox46_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox46.MouseHover
        PictureBox46.BorderStyle = BorderStyle.FixedSingle
        Panel46.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox46_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox46.MouseLeave
        Panel46.BackColor = Color.Transparent
        PictureBox46.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox47_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox47.MouseHover
        PictureBox47.BorderStyle = BorderStyle.FixedSingle
        Panel47.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox47_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox47.MouseLeave
        Panel47.BackColor = Color.Transparent
        PictureBox47.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox48_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox48.MouseHover
        PictureBox48.BorderStyle = BorderStyle.FixedSingle
        Panel48.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox48_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox48.MouseLeave
        Panel48.BackColor = Color.Transparent
        PictureBox48.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox49_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox49.MouseHover
        PictureBox49.BorderStyle = BorderStyle.FixedSingle
        Panel49.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox49_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox49.MouseLeave
        Panel49.BackColor = Color.Transparent
        PictureBox49.BorderStyle = BorderStyle.None
    End Sub
    ''' <summary>
    ''' The pattern is identical at icon 50 in the middle of the range: border on, panel gold on
    ''' hover, and the reverse on leave. No icon number in this block is handled differently.
    ''' </summary>
    Private Sub PictureBox50_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox50.MouseHover
        PictureBox50.BorderStyle = BorderStyle.FixedSingle
        Panel50.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox50_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox50.MouseLeave
        Panel50.BackColor = Color.Transparent
        PictureBox50.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox51_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox51.MouseHover
        PictureBox51.BorderStyle = BorderStyle.FixedSingle
        Panel51.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox51_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox51.MouseLeave
        Panel51.BackColor = Color.Transparent
        PictureBox51.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox52_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox52.MouseHover
        PictureBox52.BorderStyle = BorderStyle.FixedSingle
        Panel52.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox52_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox52.MouseLeave
        Panel52.BackColor = Color.Transparent
        PictureBox52.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox53_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox53.MouseHover
        PictureBox53.BorderStyle = BorderStyle.FixedSingle
        Panel53.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox53_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox53.MouseLeave
        Panel53.BackColor = Color.Transparent
        PictureBox53.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox54_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox54.MouseHover
        PictureBox54.BorderStyle = BorderStyle.FixedSingle
        Panel54.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox54_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox54.MouseLeave
        Panel54.BackColor = Color.Transparent
        PictureBox54.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox55_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox55.MouseHover
        PictureBox55.BorderStyle = BorderStyle.FixedSingle
        Panel55.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox55_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox55.MouseLeave
        Panel55.BackColor = Color.Transparent
        PictureBox55.BorderStyle = BorderStyle.None
    End Sub
    ''' <summary>
    ''' If the pointer leaves PictureBox56 before the hover time elapses, only the leave handler
    ''' runs and the icon never appears highlighted.
    ''' </summary>
    Private Sub PictureBox56_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox56.MouseHover
        PictureBox56.BorderStyle = BorderStyle.FixedSingle
        Panel56.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox56_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox56.MouseLeave
        Panel56.BackColor = Color.Transparent
        PictureBox56.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox57_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox57.MouseHover
        PictureBox57.BorderStyle = BorderStyle.FixedSingle
        Panel57.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox57_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox57.MouseLeave
        Panel57.BackColor = Color.Transparent
        PictureBox57.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox58_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox58.MouseHover
        PictureBox58.BorderStyle = BorderStyle.FixedSingle
        Panel58.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox58_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox58.MouseLeave
        Panel58.BackColor = Color.Transparent
        PictureBox58.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox59_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox59.MouseHover
        PictureBox59.BorderStyle = BorderStyle.FixedSingle
        Panel59.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox59_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox59.MouseLeave
        Panel59.BackColor = Color.Transparent
        PictureBox59.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox60_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox60.MouseHover
        PictureBox60.BorderStyle = BorderStyle.FixedSingle
        Panel60.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox60_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox60.MouseLeave
        Panel60.BackColor = Color.Transparent
        PictureBox60.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox61_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox61.MouseHover
        PictureBox61.BorderStyle = BorderStyle.FixedSingle
        Panel61.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox61_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox61.MouseLeave
        Panel61.BackColor = Color.Transparent
        PictureBox61.BorderStyle = BorderStyle.None
    End Sub
    ''' <summary>
    ''' Panel62 changes colour, not visibility, so it keeps its size and position while highlighted
    ''' and the layout of the icons does not shift.
    ''' </summary>
    Private Sub PictureBox62_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox62.MouseHover
        PictureBox62.BorderStyle = BorderStyle.FixedSingle
        Panel62.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox62_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox62.MouseLeave
        Panel62.BackColor = Color.Transparent
        PictureBox62.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox63_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox63.MouseHover
        PictureBox63.BorderStyle = BorderStyle.FixedSingle
        Panel63.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox63_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox63.MouseLeave
        Panel63.BackColor = Color.Transparent
        PictureBox63.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox64_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox64.MouseHover
        PictureBox64.BorderStyle = BorderStyle.FixedSingle
        Panel64.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox64_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox64.MouseLeave
        Panel64.BackColor = Color.Transparent
        PictureBox64.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox65_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox65.MouseHover
        PictureBox65.BorderStyle = BorderStyle.FixedSingle
        Panel65.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox65_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox65.MouseLeave
        Panel65.BackColor = Color.Transparent
        PictureBox65.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox66_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox66.MouseHover
        PictureBox66.BorderStyle = BorderStyle.FixedSingle
        Panel66.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox66_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox66.MouseLeave
        Panel66.BackColor = Color.Transparent
        PictureBox66.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox67_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox67.MouseHover
        PictureBox67.BorderStyle = BorderStyle.FixedSingle
        Panel67.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox67_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox67.MouseLeave
        Panel67.BackColor = Color.Transparent
        PictureBox67.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox68_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox68.MouseHover
        PictureBox68.BorderStyle = BorderStyle.FixedSingle
        Panel68.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox68_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox68.MouseLeave
        Panel68.BackColor = Color.Transparent
        PictureBox68.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox69_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox69.MouseHover
        PictureBox69.BorderStyle = BorderStyle.FixedSingle
        Panel69.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox69_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox69.MouseLeave
        Panel69.BackColor = Color.Transparent
        PictureBox69.BorderStyle = BorderStyle.None
    End Sub
    ''' <summary>
    ''' Both handlers for icon 70 touch only PictureBox70 and Panel70. Hovering here cannot clear or
    ''' set the highlight of any other number.
    ''' </summary>
    Private Sub PictureBox70_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox70.MouseHover
        PictureBox70.BorderStyle = BorderStyle.FixedSingle
        Panel70.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox70_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox70.MouseLeave
        Panel70.BackColor = Color.Transparent
        PictureBox70.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox71_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox71.MouseHover
        PictureBox71.BorderStyle = BorderStyle.FixedSingle
        Panel71.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox71_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox71.MouseLeave
        Panel71.BackColor = Color.Transparent
        PictureBox71.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox72_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox72.MouseHover
        PictureBox72.BorderStyle = BorderStyle.FixedSingle
        Panel72.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox72_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox72.MouseLeave
        Panel72.BackColor = Color.Transparent
        PictureBox72.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox73_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox73.MouseHover
        PictureBox73.BorderStyle = BorderStyle.FixedSingle
        Panel73.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox73_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox73.MouseLeave
        Panel73.BackColor = Color.Transparent
        PictureBox73.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox74_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox74.MouseHover
        PictureBox74.BorderStyle = BorderStyle.FixedSingle
        Panel74.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox74_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox74.MouseLeave
        Panel74.BackColor = Color.Transparent
        PictureBox74.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox75_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox75.MouseHover
        PictureBox75.BorderStyle = BorderStyle.FixedSingle
        Panel75.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox75_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox75.MouseLeave
        Panel75.BackColor = Color.Transparent
        PictureBox75.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox76_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox76.MouseHover
        PictureBox76.BorderStyle = BorderStyle.FixedSingle
        Panel76.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox76_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox76.MouseLeave
        Panel76.BackColor = Color.Transparent
        PictureBox76.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox77_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox77.MouseHover
        PictureBox77.BorderStyle = BorderStyle.FixedSingle
        Panel77.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox77_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox77.MouseLeave
        Panel77.BackColor = Color.Transparent
        PictureBox77.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox78_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox78.MouseHover
        PictureBox78.BorderStyle = BorderStyle.FixedSingle
        Panel78.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox78_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox78.MouseLeave
        Panel78.BackColor = Color.Transparent
        PictureBox78.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox79_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox79.MouseHover
        PictureBox79.BorderStyle = BorderStyle.FixedSingle
        Panel79.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox79_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox79.MouseLeave
        Panel79.BackColor = Color.Transparent
        PictureBox79.BorderStyle = BorderStyle.None
    End Sub
    ''' <summary>
    ''' A highlighted icon 80 is cleared only by its own leave handler. If another icon starts its
    ''' hover before this leave fires, both can show briefly.
    ''' </summary>
    Private Sub PictureBox80_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox80.MouseHover
        PictureBox80.BorderStyle = BorderStyle.FixedSingle
        Panel80.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox80_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox80.MouseLeave
        Panel80.BackColor = Color.Transparent
        PictureBox80.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox81_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox81.MouseHover
        PictureBox81.BorderStyle = BorderStyle.FixedSingle
        Panel81.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox81_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox81.MouseLeave
        Panel81.BackColor = Color.Transparent
        PictureBox81.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox82_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox82.MouseHover
        PictureBox82.BorderStyle = BorderStyle.FixedSingle
        Panel82.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox82_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox82.MouseLeave
        Panel82.BackColor = Color.Transparent
        PictureBox82.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox83_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox83.MouseHover
        PictureBox83.BorderStyle = BorderStyle.FixedSingle
        Panel83.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox83_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox83.MouseLeave
        Panel83.BackColor = Color.Transparent
        PictureBox83.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox84_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox84.MouseHover
        PictureBox84.BorderStyle = BorderStyle.FixedSingle
        Panel84.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox84_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox84.MouseLeave
        Panel84.BackColor = Color.Transparent
        PictureBox84.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox85_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox85.MouseHover
        PictureBox85.BorderStyle = BorderStyle.FixedSingle
        Panel85.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox85_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox85.MouseLeave
        Panel85.BackColor = Color.Transparent
        PictureBox85.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox86_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox86.MouseHover
        PictureBox86.BorderStyle = BorderStyle.FixedSingle
        Panel86.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox86_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox86.MouseLeave
        Panel86.BackColor = Color.Transparent
        PictureBox86.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox87_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox87.MouseHover
        PictureBox87.BorderStyle = BorderStyle.FixedSingle
        Panel87.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox87_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox87.MouseLeave
        Panel87.BackColor = Color.Transparent
        PictureBox87.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox88_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox88.MouseHover
        PictureBox88.BorderStyle = BorderStyle.FixedSingle
        Panel88.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox88_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox88.MouseLeave
        Panel88.BackColor = Color.Transparent
        PictureBox88.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox89_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox89.MouseHover
        PictureBox89.BorderStyle = BorderStyle.FixedSingle
        Panel89.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox89_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox89.MouseLeave
        Panel89.BackColor = Color.Transparent
        PictureBox89.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox90_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox90.MouseHover
        PictureBox90.BorderStyle = BorderStyle.FixedSingle
        Panel90.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox90_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox90.MouseLeave
        Panel90.BackColor = Color.Transparent
        PictureBox90.BorderStyle = BorderStyle.None
    End Sub
    Private Sub PictureBox91_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox91.MouseHover
        PictureBox91.BorderStyle = BorderStyle.FixedSingle
        Panel91.BackColor = Color.Gold
    End Sub

    Private Sub PictureBox91_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox91.MouseLeave
        Panel91.BackColor = Color.Transparent
        PictureBox91.BorderStyle = BorderStyle.None
    End Sub
    ''' <summary>
    ''' Icon 92 is the last in this block's range, and its handlers follow the same two-control
    ''' pattern as icon 34.
    ''' </summary>
    Private Sub PictureBox92_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox92.MouseHover
        PictureBox92.BorderStyle = BorderStyle.FixedSingle
        Panel92.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' This final leave handler restores PictureBox92 and Panel92 to the same resting values as
    ''' every other icon, so the whole range returns to a uniform unhighlighted look.
    ''' </summary>
    Private Sub PictureBox92_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox92.MouseLeave
        Panel92.BackColor = Color.Transparent
        PictureBox92.BorderStyle = BorderStyle.None
    End Sub
End Class
