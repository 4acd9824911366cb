Partial Public Class frmSelectIcon
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each PictureBoxN in this grid is paired with the PanelN of the same number, from 93
    ''' through 151. The hover handler highlights that pair and the leave handler undoes it. A
    ''' new icon needs both handlers, each naming the matching PictureBox and Panel. A Handles
    ''' clause only compiles against a field declared WithEvents, so renaming a control also
    ''' means updating its Handles clause.
    ''' </summary>
    Private Sub PictureBox93_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox93.MouseHover
        ' Border and panel colour together make up the highlight. Whatever this handler
        ' changes, the MouseLeave handler must reset, or a picture stays marked after the
        ' pointer has gone.
        PictureBox93.BorderStyle = BorderStyle.FixedSingle
        ' Gold is a named System.Drawing.Color, so the highlight shade is written out separately
        ' in each hover handler rather than read from one place. Changing it means editing all 59
        ' hover handlers from 93 to 151. Any handler left unchanged will show the old shade on
        ' that one icon only.
        Panel93.BackColor = System.Drawing.Color.Gold
    End Sub

    ''' <summary>
    ''' MouseLeave can fire without a hover before it, when the pointer crosses quickly. In that
    ''' case both assignments just rewrite the resting state and nothing visible changes.
    ''' </summary>
    Private Sub PictureBox93_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox93.MouseLeave
        ' The resting state is hard-coded as Transparent and no border. Any colour or border
        ' set on these controls at design time is replaced the first time the pointer leaves.
        ' If the resting look changes, every leave handler has to change with it.
        Panel93.BackColor = System.Drawing.Color.Transparent
        ' This is the only place the border added on hover is removed. While every hover has a
        ' matching leave, at most one picture in the grid carries the border and the gold
        ' frame at any time.
        PictureBox93.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Same pairing as above: PictureBox94 highlights Panel94. The number in the Handles
    ''' clause, the PictureBox and the Panel must all agree, or hovering one picture lights the
    ''' frame of another.
    ''' </summary>
    Private Sub PictureBox94_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox94.MouseHover
        ' MouseHover is not raised when the pointer enters. Windows Forms raises it once the
        ' pointer has stayed inside a small rectangle for SystemInformation.MouseHoverTime. A
        ' pointer that sweeps across PictureBox94 without pausing therefore never sets this
        ' border.
        PictureBox94.BorderStyle = BorderStyle.FixedSingle
        ' Setting BackColor repaints Panel94. A child control of the panel that has no BackColor
        ' of its own inherits the panel's colour. Such a child would turn gold here and become
        ' transparent again on leave.
        Panel94.BackColor = System.Drawing.Color.Gold
    End Sub

    ''' <summary>
    ''' The reset must target the same pair the hover handler changed, here PictureBox94 and
    ''' Panel94.
    ''' </summary>
    Private Sub PictureBox94_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox94.MouseLeave
        ' Windows Forms accepts a Transparent BackColor only on controls that support it, and a
        ' Panel does. The effect is emulated by painting the parent's background behind the panel,
        ' so sibling controls do not show through it.
        Panel94.BackColor = System.Drawing.Color.Transparent
        ' Each of the two statements changes a different control and neither reads the other's
        ' value, so their order can be swapped without changing the result.
        PictureBox94.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Only the Handles clause binds this Sub to an event, and the Sub's name is just an
    ''' identifier. A method named for 95 but handling PictureBox96 would run when 96 is hovered.
    ''' When copying a pair, check both the name and the clause.
    ''' </summary>
    Private Sub PictureBox95_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox95.MouseHover
        ' FixedSingle draws a one-pixel line around the control, and the client area shrinks by
        ' that border. Depending on the PictureBox's SizeMode, the icon can be drawn slightly
        ' cropped or rescaled while highlighted and return to normal on leave.
        PictureBox95.BorderStyle = BorderStyle.FixedSingle
        Panel95.BackColor = System.Drawing.Color.Gold
    End Sub

    ''' <summary>
    ''' MouseLeave for PictureBox95 runs once for each exit over the life of the form. Every run
    ''' performs the same two writes, so nothing accumulates however often the pointer passes.
    ''' </summary>
    Private Sub PictureBox95_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox95.MouseLeave
        Panel95.BackColor = System.Drawing.Color.Transparent
        PictureBox95.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox96_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox96.MouseHover
        PictureBox96.BorderStyle = BorderStyle.FixedSingle
        ' The highlight exists only in these two properties, and none of these handlers keeps a
        ' field recording which picture is lit. Code that needs the hovered icon would have to
        ' read the controls' BorderStyle or BackColor.
        Panel96.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox96_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox96.MouseLeave
        ' This write does not test the current colour. Any colour assigned to Panel96 at run time
        ' while the pointer was inside is also lost when the pointer leaves.
        Panel96.BackColor = System.Drawing.Color.Transparent
        PictureBox96.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' MouseHover is raised once per entry. While the pointer stays inside PictureBox97 it does not
    ''' fire again. If the pair is reset by other means during that stay, the highlight stays off
    ''' until the pointer leaves and comes back.
    ''' </summary>
    Private Sub PictureBox97_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox97.MouseHover
        PictureBox97.BorderStyle = BorderStyle.FixedSingle
        Panel97.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox97_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox97.MouseLeave
        Panel97.BackColor = System.Drawing.Color.Transparent
        PictureBox97.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox98_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox98.MouseHover
        ' Running this handler again is harmless. Assigning FixedSingle and Gold a second time
        ' leaves the pair exactly as it was, so repeated hover events cannot stack highlights.
        PictureBox98.BorderStyle = BorderStyle.FixedSingle
        Panel98.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox98_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox98.MouseLeave
        Panel98.BackColor = System.Drawing.Color.Transparent
        ' A disabled PictureBox98 raises no mouse events, so neither of its handlers runs and it
        ' never shows the highlight.
        PictureBox98.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Moving straight from one picture to the next clears the first through its MouseLeave. The
    ''' second lights only after the pointer rests on it, so for a short moment no picture is
    ''' highlighted.
    ''' </summary>
    Private Sub PictureBox99_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox99.MouseHover
        PictureBox99.BorderStyle = BorderStyle.FixedSingle
        Panel99.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox99_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox99.MouseLeave
        Panel99.BackColor = System.Drawing.Color.Transparent
        PictureBox99.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox100_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox100.MouseHover
        ' A different highlight border, such as Fixed3D, would need only this line to change. The
        ' leave handler resets to None whatever border the hover chose.
        PictureBox100.BorderStyle = BorderStyle.FixedSingle
        Panel100.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox100_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox100.MouseLeave
        Panel100.BackColor = System.Drawing.Color.Transparent
        ' Handles binds to the WithEvents field, not to one control object. Assigning a new
        ' PictureBox to PictureBox100 moves both handlers to the new object. Setting the field to
        ' Nothing detaches them.
        PictureBox100.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox101_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox101.MouseHover
        ' Both handlers reach PictureBox101 and Panel101 through the form's fields. They act on
        ' whatever controls those fields hold at the moment the event fires.
        PictureBox101.BorderStyle = BorderStyle.FixedSingle
        Panel101.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox101_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox101.MouseLeave
        Panel101.BackColor = System.Drawing.Color.Transparent
        PictureBox101.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox102_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox102.MouseHover
        PictureBox102.BorderStyle = BorderStyle.FixedSingle
        Panel102.BackColor = System.Drawing.Color.Gold
    End Sub

    ''' <summary>
    ''' MouseLeave is raised when the pointer leaves the picture's bounds, including when it moves
    ''' onto Panel102 itself. The gold clears as soon as the picture is left, even if the panel is
    ''' still under the pointer.
    ''' </summary>
    Private Sub PictureBox102_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox102.MouseLeave
        Panel102.BackColor = System.Drawing.Color.Transparent
        PictureBox102.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox103_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox103.MouseHover
        PictureBox103.BorderStyle = BorderStyle.FixedSingle
        ' A Handles clause may list several events separated by commas. Adding another picture's
        ' MouseHover to this Sub would still light only PictureBox103 and Panel103, because the
        ' body names them directly.
        Panel103.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox103_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox103.MouseLeave
        Panel103.BackColor = System.Drawing.Color.Transparent
        PictureBox103.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox104_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox104.MouseHover
        ' Color is a structure and Gold is a static property returning a named value. No brush or
        ' other disposable object is created on each hover.
        PictureBox104.BorderStyle = BorderStyle.FixedSingle
        Panel104.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox104_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox104.MouseLeave
        Panel104.BackColor = System.Drawing.Color.Transparent
        PictureBox104.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox105_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox105.MouseHover
        PictureBox105.BorderStyle = BorderStyle.FixedSingle
        Panel105.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox105_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox105.MouseLeave
        ' Transparent is only a colour value and does not make Panel105 invisible to the mouse.
        ' The panel still sits in front of whatever is behind it for hit testing.
        Panel105.BackColor = System.Drawing.Color.Transparent
        PictureBox105.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox106_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox106.MouseHover
        PictureBox106.BorderStyle = BorderStyle.FixedSingle
        Panel106.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox106_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox106.MouseLeave
        ' After this line Panel106 paints its parent's background again. If the parent's colour
        ' changes, the resting panel follows it without any code here.
        Panel106.BackColor = System.Drawing.Color.Transparent
        PictureBox106.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox107_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox107.MouseHover
        PictureBox107.BorderStyle = BorderStyle.FixedSingle
        Panel107.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox107_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox107.MouseLeave
        Panel107.BackColor = System.Drawing.Color.Transparent
        PictureBox107.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox108_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox108.MouseHover
        PictureBox108.BorderStyle = BorderStyle.FixedSingle
        ' Only pointer movement raises these events. Moving keyboard focus onto PictureBox108
        ' raises no MouseHover, so the highlight never appears through the keyboard.
        Panel108.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox108_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox108.MouseLeave
        Panel108.BackColor = System.Drawing.Color.Transparent
        PictureBox108.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox109_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox109.MouseHover
        PictureBox109.BorderStyle = BorderStyle.FixedSingle
        Panel109.BackColor = System.Drawing.Color.Gold
    End Sub

    ''' <summary>
    ''' These handlers call neither Invalidate nor Refresh. Changing BorderStyle or BackColor is
    ''' enough, because each property triggers its own repaint when its value changes.
    ''' </summary>
    Private Sub PictureBox109_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox109.MouseLeave
        Panel109.BackColor = System.Drawing.Color.Transparent
        PictureBox109.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox110_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox110.MouseHover
        PictureBox110.BorderStyle = BorderStyle.FixedSingle
        Panel110.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox110_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox110.MouseLeave
        Panel110.BackColor = System.Drawing.Color.Transparent
        PictureBox110.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox111_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox111.MouseHover
        ' For example, resting on PictureBox111 for the hover time gives it a one-pixel border and
        ' turns Panel111 gold. Moving on to PictureBox112 then resets 111 through its MouseLeave,
        ' and after another pause 112 lights.
        PictureBox111.BorderStyle = BorderStyle.FixedSingle
        Panel111.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox111_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox111.MouseLeave
        Panel111.BackColor = System.Drawing.Color.Transparent
        PictureBox111.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox112_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox112.MouseHover
        PictureBox112.BorderStyle = BorderStyle.FixedSingle
        Panel112.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox112_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox112.MouseLeave
        Panel112.BackColor = System.Drawing.Color.Transparent
        PictureBox112.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Each handler has the Object and EventArgs signature, which matches the EventHandler delegate
    ''' that MouseHover and MouseLeave use. A Sub whose parameters did not fit that delegate could
    ''' not be named in a Handles clause.
    ''' </summary>
    Private Sub PictureBox113_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox113.MouseHover
        PictureBox113.BorderStyle = BorderStyle.FixedSingle
        Panel113.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox113_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox113.MouseLeave
        Panel113.BackColor = System.Drawing.Color.Transparent
        PictureBox113.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox114_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox114.MouseHover
        PictureBox114.BorderStyle = BorderStyle.FixedSingle
        Panel114.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox114_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox114.MouseLeave
        Panel114.BackColor = System.Drawing.Color.Transparent
        PictureBox114.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox115_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox115.MouseHover
        PictureBox115.BorderStyle = BorderStyle.FixedSingle
        Panel115.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox115_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox115.MouseLeave
        ' BackColorChanged is raised only when the colour actually differs. When Panel115 is
        ' already transparent, this write raises no change event.
        Panel115.BackColor = System.Drawing.Color.Transparent
        PictureBox115.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox116_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox116.MouseHover
        PictureBox116.BorderStyle = BorderStyle.FixedSingle
        Panel116.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox116_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox116.MouseLeave
        Panel116.BackColor = System.Drawing.Color.Transparent
        PictureBox116.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox117_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox117.MouseHover
        PictureBox117.BorderStyle = BorderStyle.FixedSingle
        ' A Panel also accepts a partly transparent colour, one with alpha below 255, in place of
        ' Gold. It would blend with the parent's background, not with the neighbouring icons.
        Panel117.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox117_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox117.MouseLeave
        Panel117.BackColor = System.Drawing.Color.Transparent
        PictureBox117.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox118_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox118.MouseHover
        PictureBox118.BorderStyle = BorderStyle.FixedSingle
        Panel118.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox118_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox118.MouseLeave
        Panel118.BackColor = System.Drawing.Color.Transparent
        PictureBox118.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox119_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox119.MouseHover
        PictureBox119.BorderStyle = BorderStyle.FixedSingle
        Panel119.BackColor = System.Drawing.Color.Gold
    End Sub

    ''' <summary>
    ''' PictureBox119 and Panel119 are separate controls. The border sits on the picture's own edge
    ''' and the gold fills the panel. How the two line up depends only on their positions and sizes.
    ''' </summary>
    Private Sub PictureBox119_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox119.MouseLeave
        Panel119.BackColor = System.Drawing.Color.Transparent
        PictureBox119.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox120_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox120.MouseHover
        PictureBox120.BorderStyle = BorderStyle.FixedSingle
        Panel120.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox120_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox120.MouseLeave
        Panel120.BackColor = System.Drawing.Color.Transparent
        PictureBox120.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' The remaining handlers follow the same pattern. Each keeps the PictureBox and Panel
    ''' numbers equal, and each leave resets exactly what its hover set.
    ''' </summary>
    Private Sub PictureBox121_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox121.MouseHover
        ' This event is raised only for PictureBox121. Resting the pointer on any part of Panel121
        ' that the picture does not cover does not run this handler.
        PictureBox121.BorderStyle = BorderStyle.FixedSingle
        Panel121.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox121_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox121.MouseLeave
        Panel121.BackColor = System.Drawing.Color.Transparent
        PictureBox121.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox122_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox122.MouseHover
        PictureBox122.BorderStyle = BorderStyle.FixedSingle
        ' The event is handled synchronously on the UI thread. No other handler for the grid can
        ' run between the border change and the colour change.
        Panel122.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox122_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox122.MouseLeave
        Panel122.BackColor = System.Drawing.Color.Transparent
        PictureBox122.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox123_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox123.MouseHover
        PictureBox123.BorderStyle = BorderStyle.FixedSingle
        Panel123.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox123_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox123.MouseLeave
        Panel123.BackColor = System.Drawing.Color.Transparent
        PictureBox123.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox124_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox124.MouseHover
        PictureBox124.BorderStyle = BorderStyle.FixedSingle
        Panel124.BackColor = System.Drawing.Color.Gold
    End Sub

    ''' <summary>
    ''' If the pointer leaves the form entirely from PictureBox124, this handler still runs.
    ''' MouseLeave is raised whenever the pointer exits the control's bounds, wherever it goes.
    ''' </summary>
    Private Sub PictureBox124_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox124.MouseLeave
        Panel124.BackColor = System.Drawing.Color.Transparent
        PictureBox124.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox125_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox125.MouseHover
        PictureBox125.BorderStyle = BorderStyle.FixedSingle
        Panel125.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox125_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox125.MouseLeave
        Panel125.BackColor = System.Drawing.Color.Transparent
        PictureBox125.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox126_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox126.MouseHover
        PictureBox126.BorderStyle = BorderStyle.FixedSingle
        Panel126.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox126_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox126.MouseLeave
        Panel126.BackColor = System.Drawing.Color.Transparent
        PictureBox126.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox127_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox127.MouseHover
        PictureBox127.BorderStyle = BorderStyle.FixedSingle
        Panel127.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox127_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox127.MouseLeave
        Panel127.BackColor = System.Drawing.Color.Transparent
        PictureBox127.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox128_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox128.MouseHover
        ' These handlers test nothing and branch on nothing. As far as they go, each pair ends in
        ' the state set by its last event: Gold and FixedSingle after a hover, Transparent and
        ' None after a leave.
        PictureBox128.BorderStyle = BorderStyle.FixedSingle
        Panel128.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox128_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox128.MouseLeave
        Panel128.BackColor = System.Drawing.Color.Transparent
        PictureBox128.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox129_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox129.MouseHover
        PictureBox129.BorderStyle = BorderStyle.FixedSingle
        Panel129.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox129_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox129.MouseLeave
        Panel129.BackColor = System.Drawing.Color.Transparent
        PictureBox129.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox130_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox130.MouseHover
        PictureBox130.BorderStyle = BorderStyle.FixedSingle
        Panel130.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox130_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox130.MouseLeave
        ' The Sub is Private, so code outside frmSelectIcon cannot call it by name. Within this
        ' code it is reached only through the Handles wiring.
        Panel130.BackColor = System.Drawing.Color.Transparent
        PictureBox130.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox131_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox131.MouseHover
        PictureBox131.BorderStyle = BorderStyle.FixedSingle
        Panel131.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox131_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox131.MouseLeave
        Panel131.BackColor = System.Drawing.Color.Transparent
        PictureBox131.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox132_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox132.MouseHover
        PictureBox132.BorderStyle = BorderStyle.FixedSingle
        Panel132.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox132_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox132.MouseLeave
        Panel132.BackColor = System.Drawing.Color.Transparent
        PictureBox132.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox133_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox133.MouseHover
        PictureBox133.BorderStyle = BorderStyle.FixedSingle
        ' Every picture in the grid has two handlers, one to set the highlight and one to clear
        ' it. Across the range 93 to 151 that makes 118 handlers.
        Panel133.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox133_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox133.MouseLeave
        Panel133.BackColor = System.Drawing.Color.Transparent
        PictureBox133.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox134_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox134.MouseHover
        PictureBox134.BorderStyle = BorderStyle.FixedSingle
        Panel134.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox134_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox134.MouseLeave
        Panel134.BackColor = System.Drawing.Color.Transparent
        PictureBox134.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox135_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox135.MouseHover
        PictureBox135.BorderStyle = BorderStyle.FixedSingle
        Panel135.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox135_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox135.MouseLeave
        Panel135.BackColor = System.Drawing.Color.Transparent
        PictureBox135.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox136_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox136.MouseHover
        PictureBox136.BorderStyle = BorderStyle.FixedSingle
        ' With a Transparent back colour, what shows behind Panel136 is whatever its parent paints
        ' at the time. The resting panel can look different on a differently coloured parent.
        Panel136.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox136_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox136.MouseLeave
        Panel136.BackColor = System.Drawing.Color.Transparent
        PictureBox136.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox137_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox137.MouseHover
        PictureBox137.BorderStyle = BorderStyle.FixedSingle
        Panel137.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox137_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox137.MouseLeave
        Panel137.BackColor = System.Drawing.Color.Transparent
        PictureBox137.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox138_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox138.MouseHover
        PictureBox138.BorderStyle = BorderStyle.FixedSingle
        Panel138.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox138_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox138.MouseLeave
        Panel138.BackColor = System.Drawing.Color.Transparent
        PictureBox138.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox139_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox139.MouseHover
        PictureBox139.BorderStyle = BorderStyle.FixedSingle
        ' The highlight does not depend on the image. A PictureBox139 with no Image still gets the
        ' border and the gold panel when hovered.
        Panel139.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox139_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox139.MouseLeave
        Panel139.BackColor = System.Drawing.Color.Transparent
        PictureBox139.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox140_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox140.MouseHover
        PictureBox140.BorderStyle = BorderStyle.FixedSingle
        Panel140.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox140_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox140.MouseLeave
        Panel140.BackColor = System.Drawing.Color.Transparent
        PictureBox140.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox141_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox141.MouseHover
        PictureBox141.BorderStyle = BorderStyle.FixedSingle
        Panel141.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox141_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox141.MouseLeave
        Panel141.BackColor = System.Drawing.Color.Transparent
        PictureBox141.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox142_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox142.MouseHover
        PictureBox142.BorderStyle = BorderStyle.FixedSingle
        Panel142.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox142_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox142.MouseLeave
        ' Returning the border to None gives back the pixel taken on each edge. The image in
        ' PictureBox142 is drawn at its full client size again.
        Panel142.BackColor = System.Drawing.Color.Transparent
        PictureBox142.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox143_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox143.MouseHover
        PictureBox143.BorderStyle = BorderStyle.FixedSingle
        Panel143.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox143_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox143.MouseLeave
        Panel143.BackColor = System.Drawing.Color.Transparent
        PictureBox143.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox144_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox144.MouseHover
        PictureBox144.BorderStyle = BorderStyle.FixedSingle
        Panel144.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox144_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox144.MouseLeave
        Panel144.BackColor = System.Drawing.Color.Transparent
        PictureBox144.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox145_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox145.MouseHover
        PictureBox145.BorderStyle = BorderStyle.FixedSingle
        ' Gold is fully opaque. While PictureBox145 is hovered, Panel145 covers whatever lies
        ' behind it, unlike in its transparent resting state.
        Panel145.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox145_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox145.MouseLeave
        Panel145.BackColor = System.Drawing.Color.Transparent
        PictureBox145.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox146_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox146.MouseHover
        PictureBox146.BorderStyle = BorderStyle.FixedSingle
        Panel146.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox146_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox146.MouseLeave
        Panel146.BackColor = System.Drawing.Color.Transparent
        PictureBox146.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox147_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox147.MouseHover
        PictureBox147.BorderStyle = BorderStyle.FixedSingle
        Panel147.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox147_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox147.MouseLeave
        Panel147.BackColor = System.Drawing.Color.Transparent
        PictureBox147.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' A click alone raises no MouseLeave. Hovering PictureBox148 and then clicking it leaves the
    ''' pair highlighted until the pointer moves off.
    ''' </summary>
    Private Sub PictureBox148_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox148.MouseHover
        PictureBox148.BorderStyle = BorderStyle.FixedSingle
        Panel148.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox148_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox148.MouseLeave
        Panel148.BackColor = System.Drawing.Color.Transparent
        PictureBox148.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox149_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox149.MouseHover
        PictureBox149.BorderStyle = BorderStyle.FixedSingle
        Panel149.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox149_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox149.MouseLeave
        Panel149.BackColor = System.Drawing.Color.Transparent
        PictureBox149.BorderStyle = BorderStyle.None
    End Sub

    Private Sub PictureBox150_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox150.MouseHover
        PictureBox150.BorderStyle = BorderStyle.FixedSingle
        Panel150.BackColor = System.Drawing.Color.Gold
    End Sub

    Private Sub PictureBox150_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox150.MouseLeave
        ' Moving from PictureBox150 to PictureBox151 clears this pair right away. The last pair
        ' still needs its own hover delay before it lights.
        Panel150.BackColor = System.Drawing.Color.Transparent
        PictureBox150.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' PictureBox151 and Panel151 are the last pair handled here. Pictures outside 93 to 151
    ''' get no hover highlight unless they are given handlers of their own.
    ''' </summary>
    Private Sub PictureBox151_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox151.MouseHover
        PictureBox151.BorderStyle = BorderStyle.FixedSingle
        Panel151.BackColor = System.Drawing.Color.Gold
    End Sub

    ''' <summary>
    ''' This is the reset for the last pair and mirrors the other leave handlers: the panel goes
    ''' back to Transparent and the border to None.
    ''' </summary>
    Private Sub PictureBox151_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox151.MouseLeave
        Panel151.BackColor = System.Drawing.Color.Transparent
        ' Once this line runs, the last pair is back at rest. If no other picture is hovered, no
        ' icon in the grid shows gold or a border until the next hover.
        PictureBox151.BorderStyle = BorderStyle.None
    End Sub

End Class
