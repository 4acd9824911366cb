' Lets a caller pick an icon from an image list in a modal dialog and returns the chosen index.
' ShowForm stores the caller's ImageList in glbImageList and the starting index in LastClicked. It
' then assigns the first 234 images to PictureBox1 through PictureBox234, blocks in ShowDialog,
' and reads LastClicked back once the dialog closes. While the dialog is open, the Load handler
' applies the workspace color, and each of PictureBox1 to PictureBox33 turns its matching Panel
' gold and gets a single border while hovered, clearing both on leave. PaintGradient renders a
' vertical two-color gradient bitmap as the form background.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class frmSelectIcon
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Returns the icon index to use. LastClicked is seeded with ImageIndex before the dialog opens
    ''' and read only after ShowDialog returns. Unless code running while the dialog is up changes
    ''' LastClicked, the caller gets back the index it passed in: 12 in, 12 out. The ImageList is
    ''' held by reference in glbImageList, so the images shown come from the caller's own list.
    ''' </summary>
    Public Function ShowForm(ByRef myImageList As ImageList, ByVal ImageIndex As Integer) As Integer
        ' Runs before ShowDialog, so whatever it sets is already in place before the form becomes
        ' visible.
        Call SetLabelColors()
        
        ' Seeding LastClicked here means a value left from an earlier showing of this same
        ' instance can never leak into this call's result.
        LastClicked = ImageIndex
        
        ' PopulateImages reads glbImageList, so this assignment must come before the call below;
        ' reversing them would read the previous list, or Nothing on a first use.
        glbImageList = myImageList
        
        ' The boxes are filled before ShowDialog, so an ImageList with fewer than 234 images
        ' throws here, before the dialog ever appears.
        Call PopulateImages()
        
        ' ShowDialog blocks until the form closes; the Load handler and the hover and leave
        ' handlers below all run inside this call.
        Me.ShowDialog()
        
        ' Read only after the dialog has closed, so it reflects whatever LastClicked held at that
        ' moment.
        ShowForm = LastClicked
        
    End Function
    
    ''' <summary>
    ''' Maps PictureBoxN to glbImageList.Images(N - 1) for N from 1 to 234, so PictureBox1 shows
    ''' index 0 and PictureBox234 shows index 233. The list must hold at least 234 images. The
    ''' ImageCollection indexer throws ArgumentOutOfRangeException at the first missing index,
    ''' leaving earlier boxes filled and later ones untouched. Images past index 233 are never
    ''' shown.
    ''' </summary>
    Private Sub PopulateImages()

        ' The offset of one between box number and image index starts here: box 1 takes index 0.
        PictureBox1.Image = glbImageList.Images(0)
        PictureBox2.Image = glbImageList.Images(1)
        PictureBox3.Image = glbImageList.Images(2)
        PictureBox4.Image = glbImageList.Images(3)
        PictureBox5.Image = glbImageList.Images(4)
        PictureBox6.Image = glbImageList.Images(5)
        PictureBox7.Image = glbImageList.Images(6)
        PictureBox8.Image = glbImageList.Images(7)
        PictureBox9.Image = glbImageList.Images(8)
        PictureBox10.Image = glbImageList.Images(9)
        PictureBox11.Image = glbImageList.Images(10)
        PictureBox12.Image = glbImageList.Images(11)
        PictureBox13.Image = glbImageList.Images(12)
        PictureBox14.Image = glbImageList.Images(13)
        PictureBox15.Image = glbImageList.Images(14)
        PictureBox16.Image = glbImageList.Images(15)
        PictureBox17.Image = glbImageList.Images(16)
        PictureBox18.Image = glbImageList.Images(17)
        PictureBox19.Image = glbImageList.Images(18)
        PictureBox20.Image = glbImageList.Images(19)
        PictureBox21.Image = glbImageList.Images(20)
        PictureBox22.Image = glbImageList.Images(21)
        PictureBox23.Image = glbImageList.Images(22)
        PictureBox24.Image = glbImageList.Images(23)
        PictureBox25.Image = glbImageList.Images(24)
        PictureBox26.Image = glbImageList.Images(25)
        PictureBox27.Image = glbImageList.Images(26)
        PictureBox28.Image = glbImageList.Images(27)
        PictureBox29.Image = glbImageList.Images(28)
        PictureBox30.Image = glbImageList.Images(29)
        PictureBox31.Image = glbImageList.Images(30)
        PictureBox32.Image = glbImageList.Images(31)
        PictureBox33.Image = glbImageList.Images(32)
        PictureBox34.Image = glbImageList.Images(33)
        PictureBox35.Image = glbImageList.Images(34)
        PictureBox36.Image = glbImageList.Images(35)
        PictureBox37.Image = glbImageList.Images(36)
        PictureBox38.Image = glbImageList.Images(37)
        PictureBox39.Image = glbImageList.Images(38)
        PictureBox40.Image = glbImageList.Images(39)
        PictureBox41.Image = glbImageList.Images(40)
        PictureBox42.Image = glbImageList.Images(41)
        PictureBox43.Image = glbImageList.Images(42)
        PictureBox44.Image = glbImageList.Images(43)
        PictureBox45.Image = glbImageList.Images(44)
        PictureBox46.Image = glbImageList.Images(45)
        PictureBox47.Image = glbImageList.Images(46)
        PictureBox48.Image = glbImageList.Images(47)
        PictureBox49.Image = glbImageList.Images(48)
        PictureBox50.Image = glbImageList.Images(49)
        PictureBox51.Image = glbImageList.Images(50)
        PictureBox52.Image = glbImageList.Images(51)
        PictureBox53.Image = glbImageList.Images(52)
        PictureBox54.Image = glbImageList.Images(53)
        PictureBox55.Image = glbImageList.Images(54)
        PictureBox56.Image = glbImageList.Images(55)
        PictureBox57.Image = glbImageList.Images(56)
        PictureBox58.Image = glbImageList.Images(57)
        PictureBox59.Image = glbImageList.Images(58)
        PictureBox60.Image = glbImageList.Images(59)
        PictureBox61.Image = glbImageList.Images(60)
        PictureBox62.Image = glbImageList.Images(61)
        PictureBox63.Image = glbImageList.Images(62)
        PictureBox64.Image = glbImageList.Images(63)
        PictureBox65.Image = glbImageList.Images(64)
        PictureBox66.Image = glbImageList.Images(65)
        PictureBox67.Image = glbImageList.Images(66)
        PictureBox68.Image = glbImageList.Images(67)
        PictureBox69.Image = glbImageList.Images(68)
        PictureBox70.Image = glbImageList.Images(69)
        PictureBox71.Image = glbImageList.Images(70)
        PictureBox72.Image = glbImageList.Images(71)
        PictureBox73.Image = glbImageList.Images(72)
        PictureBox74.Image = glbImageList.Images(73)
        PictureBox75.Image = glbImageList.Images(74)
        PictureBox76.Image = glbImageList.Images(75)
        PictureBox77.Image = glbImageList.Images(76)
        PictureBox78.Image = glbImageList.Images(77)
        PictureBox79.Image = glbImageList.Images(78)
        PictureBox80.Image = glbImageList.Images(79)
        PictureBox81.Image = glbImageList.Images(80)
        PictureBox82.Image = glbImageList.Images(81)
        PictureBox83.Image = glbImageList.Images(82)
        PictureBox84.Image = glbImageList.Images(83)
        PictureBox85.Image = glbImageList.Images(84)
        PictureBox86.Image = glbImageList.Images(85)
        PictureBox87.Image = glbImageList.Images(86)
        PictureBox88.Image = glbImageList.Images(87)
        PictureBox89.Image = glbImageList.Images(88)
        PictureBox90.Image = glbImageList.Images(89)
        PictureBox91.Image = glbImageList.Images(90)
        PictureBox92.Image = glbImageList.Images(91)
        PictureBox93.Image = glbImageList.Images(92)
        PictureBox94.Image = glbImageList.Images(93)
        PictureBox95.Image = glbImageList.Images(94)
        PictureBox96.Image = glbImageList.Images(95)
        PictureBox97.Image = glbImageList.Images(96)
        PictureBox98.Image = glbImageList.Images(97)
        PictureBox99.Image = glbImageList.Images(98)
        ' PictureBox100 takes index 99; the same minus-one rule holds on every line of this
        ' method.
        PictureBox100.Image = glbImageList.Images(99)
        PictureBox101.Image = glbImageList.Images(100)
        PictureBox102.Image = glbImageList.Images(101)
        PictureBox103.Image = glbImageList.Images(102)
        PictureBox104.Image = glbImageList.Images(103)
        PictureBox105.Image = glbImageList.Images(104)
        PictureBox106.Image = glbImageList.Images(105)
        PictureBox107.Image = glbImageList.Images(106)
        PictureBox108.Image = glbImageList.Images(107)
        PictureBox109.Image = glbImageList.Images(108)
        PictureBox110.Image = glbImageList.Images(109)
        PictureBox111.Image = glbImageList.Images(110)
        PictureBox112.Image = glbImageList.Images(111)
        PictureBox113.Image = glbImageList.Images(112)
        PictureBox114.Image = glbImageList.Images(113)
        PictureBox115.Image = glbImageList.Images(114)
        PictureBox116.Image = glbImageList.Images(115)
        PictureBox117.Image = glbImageList.Images(116)
        PictureBox118.Image = glbImageList.Images(117)
        PictureBox119.Image = glbImageList.Images(118)
        PictureBox120.Image = glbImageList.Images(119)
        PictureBox121.Image = glbImageList.Images(120)
        PictureBox122.Image = glbImageList.Images(121)
        PictureBox123.Image = glbImageList.Images(122)
        PictureBox124.Image = glbImageList.Images(123)
        PictureBox125.Image = glbImageList.Images(124)
        PictureBox126.Image = glbImageList.Images(125)
        PictureBox127.Image = glbImageList.Images(126)
        PictureBox128.Image = glbImageList.Images(127)
        PictureBox129.Image = glbImageList.Images(128)
        PictureBox130.Image = glbImageList.Images(129)
        PictureBox131.Image = glbImageList.Images(130)
        PictureBox132.Image = glbImageList.Images(131)
        PictureBox133.Image = glbImageList.Images(132)
        PictureBox134.Image = glbImageList.Images(133)
        PictureBox135.Image = glbImageList.Images(134)
        PictureBox136.Image = glbImageList.Images(135)
        PictureBox137.Image = glbImageList.Images(136)
        PictureBox138.Image = glbImageList.Images(137)
        PictureBox139.Image = glbImageList.Images(138)
        PictureBox140.Image = glbImageList.Images(139)
        PictureBox141.Image = glbImageList.Images(140)
        PictureBox142.Image = glbImageList.Images(141)
        PictureBox143.Image = glbImageList.Images(142)
        PictureBox144.Image = glbImageList.Images(143)
        PictureBox145.Image = glbImageList.Images(144)
        PictureBox146.Image = glbImageList.Images(145)
        PictureBox147.Image = glbImageList.Images(146)
        PictureBox148.Image = glbImageList.Images(147)
        PictureBox149.Image = glbImageList.Images(148)
        PictureBox150.Image = glbImageList.Images(149)
        PictureBox151.Image = glbImageList.Images(150)
        PictureBox152.Image = glbImageList.Images(151)
        PictureBox153.Image = glbImageList.Images(152)
        PictureBox154.Image = glbImageList.Images(153)
        PictureBox155.Image = glbImageList.Images(154)
        PictureBox156.Image = glbImageList.Images(155)
        PictureBox157.Image = glbImageList.Images(156)
        PictureBox158.Image = glbImageList.Images(157)
        PictureBox159.Image = glbImageList.Images(158)
        PictureBox160.Image = glbImageList.Images(159)
        PictureBox161.Image = glbImageList.Images(160)
        PictureBox162.Image = glbImageList.Images(161)
        PictureBox163.Image = glbImageList.Images(162)
        PictureBox164.Image = glbImageList.Images(163)
        PictureBox165.Image = glbImageList.Images(164)
        PictureBox166.Image = glbImageList.Images(165)
        PictureBox167.Image = glbImageList.Images(166)
        PictureBox168.Image = glbImageList.Images(167)
        PictureBox169.Image = glbImageList.Images(168)
        PictureBox170.Image = glbImageList.Images(169)
        PictureBox171.Image = glbImageList.Images(170)
        PictureBox172.Image = glbImageList.Images(171)
        PictureBox173.Image = glbImageList.Images(172)
        PictureBox174.Image = glbImageList.Images(173)
        PictureBox175.Image = glbImageList.Images(174)
        PictureBox176.Image = glbImageList.Images(175)
        PictureBox177.Image = glbImageList.Images(176)
        PictureBox178.Image = glbImageList.Images(177)
        PictureBox179.Image = glbImageList.Images(178)
        PictureBox180.Image = glbImageList.Images(179)
        PictureBox181.Image = glbImageList.Images(180)
        PictureBox182.Image = glbImageList.Images(181)
        PictureBox183.Image = glbImageList.Images(182)
        PictureBox184.Image = glbImageList.Images(183)
        PictureBox185.Image = glbImageList.Images(184)
        PictureBox186.Image = glbImageList.Images(185)
        PictureBox187.Image = glbImageList.Images(186)
        PictureBox188.Image = glbImageList.Images(187)
        PictureBox189.Image = glbImageList.Images(188)
        PictureBox190.Image = glbImageList.Images(189)
        PictureBox191.Image = glbImageList.Images(190)
        PictureBox192.Image = glbImageList.Images(191)
        PictureBox193.Image = glbImageList.Images(192)
        PictureBox194.Image = glbImageList.Images(193)
        PictureBox195.Image = glbImageList.Images(194)
        PictureBox196.Image = glbImageList.Images(195)
        PictureBox197.Image = glbImageList.Images(196)
        PictureBox198.Image = glbImageList.Images(197)
        PictureBox199.Image = glbImageList.Images(198)
        PictureBox200.Image = glbImageList.Images(199)
        PictureBox201.Image = glbImageList.Images(200)
        PictureBox202.Image = glbImageList.Images(201)
        PictureBox203.Image = glbImageList.Images(202)
        PictureBox204.Image = glbImageList.Images(203)
        PictureBox205.Image = glbImageList.Images(204)
        PictureBox206.Image = glbImageList.Images(205)
        PictureBox207.Image = glbImageList.Images(206)
        PictureBox208.Image = glbImageList.Images(207)
        PictureBox209.Image = glbImageList.Images(208)
        PictureBox210.Image = glbImageList.Images(209)
        PictureBox211.Image = glbImageList.Images(210)
        PictureBox212.Image = glbImageList.Images(211)
        PictureBox213.Image = glbImageList.Images(212)
        PictureBox214.Image = glbImageList.Images(213)
        PictureBox215.Image = glbImageList.Images(214)
        PictureBox216.Image = glbImageList.Images(215)
        PictureBox217.Image = glbImageList.Images(216)
        PictureBox218.Image = glbImageList.Images(217)
        PictureBox219.Image = glbImageList.Images(218)
        PictureBox220.Image = glbImageList.Images(219)
        PictureBox221.Image = glbImageList.Images(220)
        PictureBox222.Image = glbImageList.Images(221)
        PictureBox223.Image = glbImageList.Images(222)
        PictureBox224.Image = glbImageList.Images(223)
        PictureBox225.Image = glbImageList.Images(224)
        PictureBox226.Image = glbImageList.Images(225)
        PictureBox227.Image = glbImageList.Images(226)
        PictureBox228.Image = glbImageList.Images(227)
        PictureBox229.Image = glbImageList.Images(228)
        PictureBox230.Image = glbImageList.Images(229)
        PictureBox231.Image = glbImageList.Images(230)
        PictureBox232.Image = glbImageList.Images(231)
        PictureBox233.Image = glbImageList.Images(232)
        ' Last assignment: PictureBox234 takes index 233, so a list of exactly 234 images is the
        ' smallest that loads without error.
        PictureBox234.Image = glbImageList.Images(233)

    End Sub
    ''' <summary>
    ''' Builds a new bitmap the size of the whole form and fills its client-area region with a
    ''' vertical gradient from _Public.clrGadient1 at the top to _Public.clrGadient2 at the bottom.
    ''' It then installs the bitmap as BackgroundImage and disposes the image it replaces. The brush
    ''' and Graphics are released before the swap, so only the bitmap stays alive, referenced by the
    ''' form.
    ''' </summary>
    Private Sub PaintGradient()

        Dim gphs As System.Drawing.Graphics
        ' Declared without a type, so under Option Strict Off it is an Object, and the calls below
        ' that take it are resolved at run time.
        Dim gBitmap

        ' Me.Width and Me.Height give the outer size, which includes any border and title bar and
        ' is at least as large as ClientRectangle. For a 400 by 300 form with a 384 by 261 client
        ' area, only the top-left 384 by 261 pixels get painted. A zero width or height makes the
        ' Bitmap constructor throw ArgumentException.
        gBitmap = New System.Drawing.Bitmap(Me.Width, Me.Height)
        ' This Graphics draws into the bitmap, not onto the screen, so nothing changes on the form
        ' until the bitmap is assigned below.
        gphs = System.Drawing.Graphics.FromImage(gBitmap)


        ' Vertical mode runs the blend from the top edge of ClientRectangle to its bottom edge, so
        ' each row is a single color. With a client height of 261, the row near y = 130 lies
        ' roughly halfway between the two colors.
        Dim b As New System.Drawing.Drawing2D.LinearGradientBrush(Me.ClientRectangle, _Public.clrGadient1, _Public.clrGadient2, System.Drawing.Drawing2D.LinearGradientMode.Vertical)
        gphs.FillRectangle(b, Me.ClientRectangle)
        ' The brush and Graphics are disposed as soon as the fill is done; the bitmap they drew
        ' into keeps its pixels.
        b.Dispose()
        gphs.Dispose()

        ' The previous image is held in a local so it can be disposed only after the form stops
        ' referencing it; disposing it first would leave the form pointing at a disposed image.
        Dim oldImage As System.Drawing.Image = Me.BackgroundImage
        Me.BackgroundImage = gBitmap
        ' On a first call there is no previous image, hence the Nothing check. On later calls this
        ' frees the prior bitmap, so repeated calls do not accumulate bitmaps.
        If oldImage IsNot Nothing Then oldImage.Dispose()


    End Sub

    ''' <summary>
    ''' Wired to this form's own Load event through Handles MyBase.Load. It
    ''' runs once per instance, inside ShowDialog, after PopulateImages has already filled the
    ''' boxes.
    ''' </summary>
    Private Sub frmSelectIcon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Set before the call below, so the workspace color is already in place when
        ' SetPanel1000Gradient runs.
        Me.BackColor = _Public.WorkspaceColor

        ' Called once per Load and after BackColor; nothing in this handler repeats it on resize.
        Call SetPanel1000Gradient()

    End Sub

    ''' <summary>
    ''' MouseHover fires only after the pointer rests on the box for the system hover time, not on
    ''' entry, so the highlight appears after a short delay. It marks PictureBox1, which shows image
    ''' index 0, with a border and turns its partner Panel1 gold.
    ''' </summary>
    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseHover

        ' Under Option Strict Off, 1 converts to BorderStyle.FixedSingle; the 0 used in each leave
        ' handler is BorderStyle.None.
        PictureBox1.BorderStyle = 1
        Panel1.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Restores Panel1 and PictureBox1 to the unhovered look. MouseLeave can fire without a
    ''' preceding MouseHover when the pointer passes through quickly; the same values are then set
    ''' again, so that case changes nothing.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave

        ' Transparent lets the panel show what is behind it instead of a solid color.
        Panel1.BackColor = Color.Transparent
        PictureBox1.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox2 shows image index 1; hovering borders it and turns its partner Panel2 gold.
    ''' </summary>
    Private Sub PictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseHover

        PictureBox2.BorderStyle = 1
        Panel2.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Undoes the PictureBox2 hover by clearing Panel2 and the box border; harmless if no hover
    ''' came first.
    ''' </summary>
    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave

        Panel2.BackColor = Color.Transparent
        PictureBox2.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox3 holds image index 2, and Panel3 is the panel lit behind it while hovered.
    ''' </summary>
    Private Sub PictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseHover

        PictureBox3.BorderStyle = 1
        Panel3.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Returns Panel3 to transparent and removes PictureBox3's border.
    ''' </summary>
    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave

        Panel3.BackColor = Color.Transparent
        PictureBox3.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' Highlights PictureBox4, which shows index 3, with a border and a gold Panel4.
    ''' </summary>
    Private Sub PictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseHover

        PictureBox4.BorderStyle = 1
        Panel4.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Clears the PictureBox4 highlight set by the handler above.
    ''' </summary>
    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave

        Panel4.BackColor = Color.Transparent
        PictureBox4.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox5 shows image index 4; Panel5 turns gold while the pointer rests on it.
    ''' </summary>
    Private Sub PictureBox5_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseHover

        PictureBox5.BorderStyle = 1
        Panel5.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Drops Panel5 back to transparent and PictureBox5 back to no border.
    ''' </summary>
    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseLeave

        Panel5.BackColor = Color.Transparent
        PictureBox5.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox6 holds index 5; the hover pairs it with Panel6.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseHover

        PictureBox6.BorderStyle = 1
        Panel6.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Undoes the PictureBox6 hover; resetting already-cleared values has no effect.
    ''' </summary>
    Private Sub PictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseLeave

        Panel6.BackColor = Color.Transparent
        PictureBox6.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' Highlights PictureBox7, which shows index 6, through Panel7.
    ''' </summary>
    Private Sub PictureBox7_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseHover

        PictureBox7.BorderStyle = 1
        Panel7.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Clears Panel7 and the PictureBox7 border on exit.
    ''' </summary>
    Private Sub PictureBox7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseLeave

        Panel7.BackColor = Color.Transparent
        PictureBox7.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox8 shows index 7; the gold goes to Panel8.
    ''' </summary>
    Private Sub PictureBox8_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseHover

        PictureBox8.BorderStyle = 1
        Panel8.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Restores Panel8 and PictureBox8 to their unhovered state.
    ''' </summary>
    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseLeave

        Panel8.BackColor = Color.Transparent
        PictureBox8.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox9 holds index 8, and Panel9 is its highlight panel.
    ''' </summary>
    Private Sub PictureBox9_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.MouseHover

        PictureBox9.BorderStyle = 1
        Panel9.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Removes the PictureBox9 highlight.
    ''' </summary>
    Private Sub PictureBox9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.MouseLeave

        Panel9.BackColor = Color.Transparent
        PictureBox9.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox10 shows index 9; hovering borders it and lights Panel10.
    ''' </summary>
    Private Sub PictureBox10_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.MouseHover

        PictureBox10.BorderStyle = 1
        Panel10.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Clears Panel10 and the PictureBox10 border.
    ''' </summary>
    Private Sub PictureBox10_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.MouseLeave

        Panel10.BackColor = Color.Transparent
        PictureBox10.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox11 holds index 10, paired with Panel11.
    ''' </summary>
    Private Sub PictureBox11_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.MouseHover

        PictureBox11.BorderStyle = 1
        Panel11.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Undoes the PictureBox11 hover.
    ''' </summary>
    Private Sub PictureBox11_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.MouseLeave

        Panel11.BackColor = Color.Transparent
        PictureBox11.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox12 shows index 11; Panel12 turns gold behind it.
    ''' </summary>
    Private Sub PictureBox12_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.MouseHover

        PictureBox12.BorderStyle = 1
        Panel12.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Resets Panel12 and PictureBox12.
    ''' </summary>
    Private Sub PictureBox12_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.MouseLeave

        Panel12.BackColor = Color.Transparent
        PictureBox12.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox13 holds index 12, highlighted through Panel13.
    ''' </summary>
    Private Sub PictureBox13_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.MouseHover

        PictureBox13.BorderStyle = 1
        Panel13.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Clears the PictureBox13 highlight on exit.
    ''' </summary>
    Private Sub PictureBox13_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.MouseLeave

        Panel13.BackColor = Color.Transparent
        PictureBox13.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox14 shows index 13; its partner panel is Panel14.
    ''' </summary>
    Private Sub PictureBox14_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.MouseHover

        PictureBox14.BorderStyle = 1
        Panel14.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Restores Panel14 and PictureBox14.
    ''' </summary>
    Private Sub PictureBox14_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.MouseLeave

        Panel14.BackColor = Color.Transparent
        PictureBox14.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox15 holds index 14, lit through Panel15.
    ''' </summary>
    Private Sub PictureBox15_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.MouseHover

        PictureBox15.BorderStyle = 1
        Panel15.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Removes the PictureBox15 border and Panel15 gold.
    ''' </summary>
    Private Sub PictureBox15_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.MouseLeave

        Panel15.BackColor = Color.Transparent
        PictureBox15.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox16 shows index 15, paired with Panel16.
    ''' </summary>
    Private Sub PictureBox16_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.MouseHover

        PictureBox16.BorderStyle = 1
        Panel16.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Undoes the PictureBox16 hover.
    ''' </summary>
    Private Sub PictureBox16_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.MouseLeave

        Panel16.BackColor = Color.Transparent
        PictureBox16.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox17 holds index 16; Panel17 turns gold while hovered.
    ''' </summary>
    Private Sub PictureBox17_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.MouseHover

        PictureBox17.BorderStyle = 1
        Panel17.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Clears Panel17 and the PictureBox17 border.
    ''' </summary>
    Private Sub PictureBox17_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.MouseLeave

        Panel17.BackColor = Color.Transparent
        PictureBox17.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox18 shows index 17, highlighted via Panel18.
    ''' </summary>
    Private Sub PictureBox18_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.MouseHover

        PictureBox18.BorderStyle = 1
        Panel18.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Resets the PictureBox18 highlight.
    ''' </summary>
    Private Sub PictureBox18_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.MouseLeave

        Panel18.BackColor = Color.Transparent
        PictureBox18.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox19 holds index 18; its partner is Panel19.
    ''' </summary>
    Private Sub PictureBox19_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.MouseHover

        PictureBox19.BorderStyle = 1
        Panel19.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Restores Panel19 and PictureBox19.
    ''' </summary>
    Private Sub PictureBox19_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.MouseLeave

        Panel19.BackColor = Color.Transparent
        PictureBox19.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox20 shows index 19, lit through Panel20.
    ''' </summary>
    Private Sub PictureBox20_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.MouseHover

        PictureBox20.BorderStyle = 1
        Panel20.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Undoes the PictureBox20 hover.
    ''' </summary>
    Private Sub PictureBox20_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.MouseLeave

        Panel20.BackColor = Color.Transparent
        PictureBox20.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox21 holds index 20, paired with Panel21.
    ''' </summary>
    Private Sub PictureBox21_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.MouseHover

        PictureBox21.BorderStyle = 1
        Panel21.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Clears the PictureBox21 highlight.
    ''' </summary>
    Private Sub PictureBox21_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.MouseLeave

        Panel21.BackColor = Color.Transparent
        PictureBox21.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox22 shows index 21; Panel22 turns gold behind it.
    ''' </summary>
    Private Sub PictureBox22_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.MouseHover

        PictureBox22.BorderStyle = 1
        Panel22.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Resets Panel22 and PictureBox22.
    ''' </summary>
    Private Sub PictureBox22_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.MouseLeave

        Panel22.BackColor = Color.Transparent
        PictureBox22.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox23 holds index 22, highlighted through Panel23.
    ''' </summary>
    Private Sub PictureBox23_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.MouseHover

        PictureBox23.BorderStyle = 1
        Panel23.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Removes the PictureBox23 border and Panel23 gold.
    ''' </summary>
    Private Sub PictureBox23_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.MouseLeave

        Panel23.BackColor = Color.Transparent
        PictureBox23.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox24 shows index 23, paired with Panel24.
    ''' </summary>
    Private Sub PictureBox24_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox24.MouseHover

        PictureBox24.BorderStyle = 1
        Panel24.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Undoes the PictureBox24 hover.
    ''' </summary>
    Private Sub PictureBox24_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox24.MouseLeave

        Panel24.BackColor = Color.Transparent
        PictureBox24.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox25 holds index 24; Panel25 is its highlight panel.
    ''' </summary>
    Private Sub PictureBox25_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox25.MouseHover

        PictureBox25.BorderStyle = 1
        Panel25.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Restores Panel25 and PictureBox25.
    ''' </summary>
    Private Sub PictureBox25_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox25.MouseLeave

        Panel25.BackColor = Color.Transparent
        PictureBox25.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox26 shows index 25, lit through Panel26.
    ''' </summary>
    Private Sub PictureBox26_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox26.MouseHover

        PictureBox26.BorderStyle = 1
        Panel26.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Clears the PictureBox26 highlight.
    ''' </summary>
    Private Sub PictureBox26_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox26.MouseLeave

        Panel26.BackColor = Color.Transparent
        PictureBox26.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox27 holds index 26, paired with Panel27.
    ''' </summary>
    Private Sub PictureBox27_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.MouseHover

        PictureBox27.BorderStyle = 1
        Panel27.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Resets Panel27 and PictureBox27.
    ''' </summary>
    Private Sub PictureBox27_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.MouseLeave

        Panel27.BackColor = Color.Transparent
        PictureBox27.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox28 shows index 27; Panel28 turns gold while hovered.
    ''' </summary>
    Private Sub PictureBox28_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox28.MouseHover

        PictureBox28.BorderStyle = 1
        Panel28.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Undoes the PictureBox28 hover.
    ''' </summary>
    Private Sub PictureBox28_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox28.MouseLeave

        Panel28.BackColor = Color.Transparent
        PictureBox28.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox29 holds index 28, highlighted via Panel29.
    ''' </summary>
    Private Sub PictureBox29_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox29.MouseHover

        PictureBox29.BorderStyle = 1
        Panel29.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Clears Panel29 and the PictureBox29 border.
    ''' </summary>
    Private Sub PictureBox29_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox29.MouseLeave

        Panel29.BackColor = Color.Transparent
        PictureBox29.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox30 shows index 29, paired with Panel30.
    ''' </summary>
    Private Sub PictureBox30_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox30.MouseHover

        PictureBox30.BorderStyle = 1
        Panel30.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Restores the PictureBox30 unhovered look.
    ''' </summary>
    Private Sub PictureBox30_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox30.MouseLeave

        Panel30.BackColor = Color.Transparent
        PictureBox30.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox31 holds index 30; its partner is Panel31.
    ''' </summary>
    Private Sub PictureBox31_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox31.MouseHover

        PictureBox31.BorderStyle = 1
        Panel31.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Removes the PictureBox31 highlight.
    ''' </summary>
    Private Sub PictureBox31_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox31.MouseLeave

        Panel31.BackColor = Color.Transparent
        PictureBox31.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox32 shows index 31, lit through Panel32.
    ''' </summary>
    Private Sub PictureBox32_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox32.MouseHover

        PictureBox32.BorderStyle = 1
        Panel32.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Resets Panel32 and PictureBox32.
    ''' </summary>
    Private Sub PictureBox32_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox32.MouseLeave

        Panel32.BackColor = Color.Transparent
        PictureBox32.BorderStyle = 0

    End Sub

    ''' <summary>
    ''' PictureBox33 holds index 32 and is the last box given hover handlers here; PictureBox34
    ''' through PictureBox234 get no highlight from this class's shown handlers.
    ''' </summary>
    Private Sub PictureBox33_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox33.MouseHover

        PictureBox33.BorderStyle = 1
        Panel33.BackColor = Color.Gold

    End Sub

    ''' <summary>
    ''' Clears Panel33 and the PictureBox33 border, the last of the leave handlers.
    ''' </summary>
    Private Sub PictureBox33_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox33.MouseLeave

        Panel33.BackColor = Color.Transparent
        PictureBox33.BorderStyle = 0

    End Sub

End Class
