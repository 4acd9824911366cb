Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        '
        'KmMenuSkinner1
        '
        KmMenuSkinner1.SetMenuBarItemFillStyle(mnuCategorySelect, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles.Gradientsplit)
        KmMenuSkinner1.SetMenuBarMenuItemShadowColor(mnuCategorySelect, System.Drawing.Color.Gray)
        KmMenuSkinner1.SetMenuFont(mnuCategorySelect, New System.Drawing.Font("Verdana", 11.25!))
        KmMenuSkinner1.SetMenuFontColor(mnuCategorySelect, System.Drawing.Color.MidnightBlue)
        KmMenuSkinner1.SetMenuIconStyle(mnuCategorySelect, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle.Colorimage)
        KmMenuSkinner1.SetMenuItemImageList(mnuCategorySelect, Me.ImageList1)
        KmMenuSkinner1.SetMenuStyle(mnuCategorySelect, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles.Skin)
        Me.mnuCategorySelect.OwnerDraw = True
        KmMenuSkinner1.SetShadowUnderMBMItem(mnuCategorySelect, True)
        KmMenuSkinner1.SetSideBarLeftColor(mnuCategorySelect, System.Drawing.Color.FromArgb(CType(239, Byte), CType(237, Byte), CType(222, Byte)))
        KmMenuSkinner1.SetSideBarRightColor(mnuCategorySelect, System.Drawing.Color.FromArgb(CType(239, Byte), CType(237, Byte), CType(222, Byte)))
        Me.mnuCategorySelect.Text = "Select Category"
        KmMenuSkinner1.SetBackColor(mnuCategorySelectAll, System.Drawing.Color.White)
        KmMenuSkinner1.SetBackColorGradientMode(mnuCategorySelectAll, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        KmMenuSkinner1.SetBackColorStyle(mnuCategorySelectAll, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles.DefaultColor)
        KmMenuSkinner1.SetBarColor(mnuCategorySelectAll, System.Drawing.Color.CornflowerBlue)
        KmMenuSkinner1.SetBorderColor(mnuCategorySelectAll, System.Drawing.Color.FromArgb(CType(91, Byte), CType(142, Byte), CType(193, Byte)))
        KmMenuSkinner1.SetCheckBoxBackColor(mnuCategorySelectAll, System.Drawing.Color.White)
        KmMenuSkinner1.SetCheckBoxHiLiteColor(mnuCategorySelectAll, System.Drawing.Color.LightSkyBlue)
        KmMenuSkinner1.SetGradientBackColorLeft(mnuCategorySelectAll, System.Drawing.Color.White)
        KmMenuSkinner1.SetGradientBackColorRight(mnuCategorySelectAll, System.Drawing.Color.White)
        KmMenuSkinner1.SetHiLiteColor(mnuCategorySelectAll, System.Drawing.Color.FromArgb(CType(189, Byte), CType(212, Byte), CType(236, Byte)))
        KmMenuSkinner1.SetHiLiteFont(mnuCategorySelectAll, New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World))
        KmMenuSkinner1.SetHiLiteFontColor(mnuCategorySelectAll, System.Drawing.Color.Black)
        Me.mnuCategorySelectAll.Index = 5
        KmMenuSkinner1.SetMainMenuHiLiteColor1(mnuCategorySelectAll, System.Drawing.Color.FromArgb(CType(189, Byte), CType(212, Byte), CType(236, Byte)))
        KmMenuSkinner1.SetMainMenuHiLiteColor2(mnuCategorySelectAll, System.Drawing.Color.FromArgb(CType(189, Byte), CType(212, Byte), CType(236, Byte)))
        KmMenuSkinner1.SetMainMenuSelectionGradientColor1(mnuCategorySelectAll, System.Drawing.Color.White)
        KmMenuSkinner1.SetMainMenuSelectionGradientColor2(mnuCategorySelectAll, System.Drawing.Color.White)
        KmMenuSkinner1.SetMenuBarItemFillStyle(mnuCategorySelectAll, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles.Gradientsplit)
        KmMenuSkinner1.SetMenuBarMenuItemShadowColor(mnuCategorySelectAll, System.Drawing.Color.Gray)
        KmMenuSkinner1.SetMenuFont(mnuCategorySelectAll, New System.Drawing.Font("Verdana", 11.25!))
        KmMenuSkinner1.SetMenuFontColor(mnuCategorySelectAll, System.Drawing.Color.MidnightBlue)
        KmMenuSkinner1.SetMenuIconStyle(mnuCategorySelectAll, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle.Colorimage)
        KmMenuSkinner1.SetMenuItemImageList(mnuCategorySelectAll, Me.ImageList1)
        KmMenuSkinner1.SetMenuStyle(mnuCategorySelectAll, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles.Skin)
        Me.mnuCategorySelectAll.OwnerDraw = True
        KmMenuSkinner1.SetShadowUnderMBMItem(mnuCategorySelectAll, True)
        KmMenuSkinner1.SetSideBarLeftColor(mnuCategorySelectAll, System.Drawing.Color.FromArgb(CType(239, Byte), CType(237, Byte), CType(222, Byte)))
        KmMenuSkinner1.SetSideBarRightColor(mnuCategorySelectAll, System.Drawing.Color.FromArgb(CType(239, Byte), CType(237, Byte), CType(222, Byte)))
        Me.mnuCategorySelectAll.Text = "Select All Sub-Categories"
        '
        'ListBoxMenu
        '
        Me.ListBoxMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuCategoryRemove, Me.mnuCategoryRemoveAll})
        '
        'KmMenuSkinner1
        '
        KmMenuSkinner1.SetBackColor(mnuCategoryRemove, System.Drawing.Color.White)
        KmMenuSkinner1.SetBackColorGradientMode(mnuCategoryRemove, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        KmMenuSkinner1.SetBackColorStyle(mnuCategoryRemove, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles.DefaultColor)
        KmMenuSkinner1.SetBarColor(mnuCategoryRemove, System.Drawing.Color.CornflowerBlue)
        KmMenuSkinner1.SetBorderColor(mnuCategoryRemove, System.Drawing.Color.FromArgb(CType(91, Byte), CType(142, Byte), CType(193, Byte)))
        KmMenuSkinner1.SetCheckBoxBackColor(mnuCategoryRemove, System.Drawing.Color.White)
        KmMenuSkinner1.SetCheckBoxHiLiteColor(mnuCategoryRemove, System.Drawing.Color.LightSkyBlue)
        KmMenuSkinner1.SetGradientBackColorLeft(mnuCategoryRemove, System.Drawing.Color.White)
        KmMenuSkinner1.SetGradientBackColorRight(mnuCategoryRemove, System.Drawing.Color.White)
        KmMenuSkinner1.SetHiLiteColor(mnuCategoryRemove, System.Drawing.Color.FromArgb(CType(189, Byte), CType(212, Byte), CType(236, Byte)))
        KmMenuSkinner1.SetHiLiteFont(mnuCategoryRemove, New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World))
        KmMenuSkinner1.SetHiLiteFontColor(mnuCategoryRemove, System.Drawing.Color.MidnightBlue)
        Me.mnuCategoryRemove.Index = 0
        KmMenuSkinner1.SetMainMenuHiLiteColor1(mnuCategoryRemove, System.Drawing.Color.FromArgb(CType(189, Byte), CType(212, Byte), CType(236, Byte)))
        KmMenuSkinner1.SetMainMenuHiLiteColor2(mnuCategoryRemove, System.Drawing.Color.FromArgb(CType(189, Byte), CType(212, Byte), CType(236, Byte)))
        KmMenuSkinner1.SetMainMenuSelectionGradientColor1(mnuCategoryRemove, System.Drawing.Color.White)
        KmMenuSkinner1.SetMainMenuSelectionGradientColor2(mnuCategoryRemove, System.Drawing.Color.White)
        KmMenuSkinner1.SetMenuBarItemFillStyle(mnuCategoryRemove, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles.Gradientsplit)
        KmMenuSkinner1.SetMenuBarMenuItemShadowColor(mnuCategoryRemove, System.Drawing.Color.Gray)
        KmMenuSkinner1.SetMenuFont(mnuCategoryRemove, New System.Drawing.Font("Verdana", 11.25!))
        KmMenuSkinner1.SetMenuFontColor(mnuCategoryRemove, System.Drawing.Color.MidnightBlue)
        KmMenuSkinner1.SetMenuIconStyle(mnuCategoryRemove, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle.Colorimage)
        KmMenuSkinner1.SetMenuItemImageList(mnuCategoryRemove, Me.ImageList1)
        KmMenuSkinner1.SetMenuStyle(mnuCategoryRemove, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles.Skin)
        Me.mnuCategoryRemove.OwnerDraw = True
        KmMenuSkinner1.SetShadowUnderMBMItem(mnuCategoryRemove, True)
        KmMenuSkinner1.SetSideBarLeftColor(mnuCategoryRemove, System.Drawing.Color.FromArgb(CType(239, Byte), CType(237, Byte), CType(222, Byte)))
        KmMenuSkinner1.SetSideBarRightColor(mnuCategoryRemove, System.Drawing.Color.FromArgb(CType(239, Byte), CType(237, Byte), CType(222, Byte)))
        Me.mnuCategoryRemove.Text = "Remove Category"
        KmMenuSkinner1.SetBackColor(mnuCategoryRemoveAll, System.Drawing.Color.White)
        KmMenuSkinner1.SetBackColorGradientMode(mnuCategoryRemoveAll, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        KmMenuSkinner1.SetBackColorStyle(mnuCategoryRemoveAll, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles.DefaultColor)
        KmMenuSkinner1.SetBarColor(mnuCategoryRemoveAll, System.Drawing.Color.CornflowerBlue)
        KmMenuSkinner1.SetBorderColor(mnuCategoryRemoveAll, System.Drawing.Color.FromArgb(CType(91, Byte), CType(142, Byte), CType(193, Byte)))
        KmMenuSkinner1.SetCheckBoxBackColor(mnuCategoryRemoveAll, System.Drawing.Color.White)
        KmMenuSkinner1.SetCheckBoxHiLiteColor(mnuCategoryRemoveAll, System.Drawing.Color.LightSkyBlue)
        KmMenuSkinner1.SetGradientBackColorLeft(mnuCategoryRemoveAll, System.Drawing.Color.White)
        KmMenuSkinner1.SetGradientBackColorRight(mnuCategoryRemoveAll, System.Drawing.Color.White)
        KmMenuSkinner1.SetHiLiteColor(mnuCategoryRemoveAll, System.Drawing.Color.FromArgb(CType(189, Byte), CType(212, Byte), CType(236, Byte)))
        KmMenuSkinner1.SetHiLiteFont(mnuCategoryRemoveAll, New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World))
        KmMenuSkinner1.SetHiLiteFontColor(mnuCategoryRemoveAll, System.Drawing.Color.MidnightBlue)
        Me.mnuCategoryRemoveAll.Index = 1
        KmMenuSkinner1.SetMainMenuHiLiteColor1(mnuCategoryRemoveAll, System.Drawing.Color.FromArgb(CType(189, Byte), CType(212, Byte), CType(236, Byte)))
        KmMenuSkinner1.SetMainMenuHiLiteColor2(mnuCategoryRemoveAll, System.Drawing.Color.FromArgb(CType(189, Byte), CType(212, Byte), CType(236, Byte)))
        KmMenuSkinner1.SetMainMenuSelectionGradientColor1(mnuCategoryRemoveAll, System.Drawing.Color.White)
        KmMenuSkinner1.SetMainMenuSelectionGradientColor2(mnuCategoryRemoveAll, System.Drawing.Color.White)
        KmMenuSkinner1.SetMenuBarItemFillStyle(mnuCategoryRemoveAll, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles.Gradientsplit)
        KmMenuSkinner1.SetMenuBarMenuItemShadowColor(mnuCategoryRemoveAll, System.Drawing.Color.Gray)
        KmMenuSkinner1.SetMenuFont(mnuCategoryRemoveAll, New System.Drawing.Font("Verdana", 11.25!))
        KmMenuSkinner1.SetMenuFontColor(mnuCategoryRemoveAll, System.Drawing.Color.MidnightBlue)
        KmMenuSkinner1.SetMenuIconStyle(mnuCategoryRemoveAll, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle.Colorimage)
        KmMenuSkinner1.SetMenuItemImageList(mnuCategoryRemoveAll, Me.ImageList1)
        KmMenuSkinner1.SetMenuStyle(mnuCategoryRemoveAll, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles.Skin)
        Me.mnuCategoryRemoveAll.OwnerDraw = True
        KmMenuSkinner1.SetShadowUnderMBMItem(mnuCategoryRemoveAll, True)
        KmMenuSkinner1.SetSideBarLeftColor(mnuCategoryRemoveAll, System.Drawing.Color.FromArgb(CType(239, Byte), CType(237, Byte), CType(222, Byte)))
        KmMenuSkinner1.SetSideBarRightColor(mnuCategoryRemoveAll, System.Drawing.Color.FromArgb(CType(239, Byte), CType(237, Byte), CType(222, Byte)))
        Me.mnuCategoryRemoveAll.Text = "Remove All Categories"
        KmMenuSkinner1.IconStyle = KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle.Colorimage
        KmMenuSkinner1.ImageList = Me.ImageList1
        KmMenuSkinner1.MenuBarColor = System.Drawing.Color.CornflowerBlue
        KmMenuSkinner1.MenuBarItemShadowColor = System.Drawing.Color.Gray
        KmMenuSkinner1.SelectMenuBarItemFillStyle = KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles.Gradientsplit
        KmMenuSkinner1.SelectMenuStyle = KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles.Skin
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.TreeView1)
        Me.Panel4.Controls.Add(Me.Splitter2)
        Me.Panel4.Controls.Add(Me.Panel11)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(556, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(236, 545)
        Me.Panel4.TabIndex = 218
        '
        'TreeView1
        '
        Me.TreeView1.AllowDrop = True
        Me.TreeView1.ContextMenu = Me.TreeMenu
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Font = New System.Drawing.Font("Verdana", 11.25!)
        Me.TreeView1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TreeView1.ImageList = Me.ImageList2
        Me.TreeView1.Location = New System.Drawing.Point(0, 84)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.PathSeparator = "."
        Me.TreeView1.Size = New System.Drawing.Size(236, 297)
        Me.TreeView1.TabIndex = 226
        '
        'Splitter2
        '
        Me.Splitter2.BackColor = System.Drawing.Color.Red
        Me.Splitter2.Cursor = System.Windows.Forms.Cursors.HSplit
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Splitter2.Font = New System.Drawing.Font("Maiandra GD", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Splitter2.Location = New System.Drawing.Point(0, 381)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(236, 4)
        Me.Splitter2.TabIndex = 225
        Me.Splitter2.TabStop = False
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.lbMemCat)
        Me.Panel11.Controls.Add(Me.Label3)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel11.Location = New System.Drawing.Point(0, 385)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(236, 160)
        Me.Panel11.TabIndex = 224
        '
        'lbMemCat
        '
        Me.lbMemCat.AllowDrop = True
        Me.lbMemCat.ContextMenu = Me.ListBoxMenu
        Me.lbMemCat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbMemCat.Font = New System.Drawing.Font("Verdana", 11.25!)
        Me.lbMemCat.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbMemCat.HorizontalScrollbar = True
        Me.lbMemCat.ItemHeight = 18
        Me.lbMemCat.Location = New System.Drawing.Point(0, 22)
        Me.lbMemCat.Name = "lbMemCat"
        Me.lbMemCat.Size = New System.Drawing.Size(236, 130)
        Me.lbMemCat.TabIndex = 219
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(236, 22)
        Me.Label3.TabIndex = 218
        Me.Label3.Text = "Selected Categories"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Location = New System.Drawing.Point(0, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(236, 22)
        Me.Label6.TabIndex = 217
        Me.Label6.Text = "Categories"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.cbDateUncertain)
        Me.Panel5.Controls.Add(Me.txtEnterDate)
        Me.Panel5.Controls.Add(Me.Label1)
        Me.Panel5.Controls.Add(Me.btnDate)
        Me.Panel5.Controls.Add(Me.cbReview)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(236, 62)
        Me.Panel5.TabIndex = 215
        '
        'cbDateUncertain
        '
        Me.cbDateUncertain.BackColor = System.Drawing.Color.Transparent
        Me.cbDateUncertain.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.cbDateUncertain.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbDateUncertain.Location = New System.Drawing.Point(4, 36)
        Me.cbDateUncertain.Name = "cbDateUncertain"
        Me.cbDateUncertain.Size = New System.Drawing.Size(156, 20)
        Me.cbDateUncertain.TabIndex = 175
        Me.cbDateUncertain.Text = "Date Uncertain"
        '
        'txtEnterDate
        '
        Me.txtEnterDate.BackColor = System.Drawing.Color.Transparent
        Me.txtEnterDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEnterDate.Font = New System.Drawing.Font("Verdana", 11.25!)
        Me.txtEnterDate.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtEnterDate.Location = New System.Drawing.Point(56, 4)
        Me.txtEnterDate.Name = "txtEnterDate"
        Me.txtEnterDate.Size = New System.Drawing.Size(112, 24)
        Me.txtEnterDate.TabIndex = 174
        Me.txtEnterDate.Text = "Date"
        Me.txtEnterDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(4, 8)
        Me.Label1.Name = "Label1"
        ' This label is 18 high, not 16: Mono's Label draws nothing when its line is taller than the label.
        Me.Label1.Size = New System.Drawing.Size(52, 18)
        Me.Label1.TabIndex = 173
        Me.Label1.Text = "Date"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnDate
        '
        Me.btnDate.BackColor = System.Drawing.Color.Transparent
        Me.btnDate.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDate.Image = CType(resources.GetObject("btnDate.Image"), System.Drawing.Image)
        Me.btnDate.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnDate.Location = New System.Drawing.Point(168, 4)
        Me.btnDate.Name = "btnDate"
        Me.btnDate.Size = New System.Drawing.Size(24, 24)
        Me.btnDate.TabIndex = 172
        '
        'cbReview
        '
        Me.cbReview.BackColor = System.Drawing.Color.Transparent
        Me.cbReview.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.cbReview.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbReview.Location = New System.Drawing.Point(160, 36)
        Me.cbReview.Name = "cbReview"
        Me.cbReview.Size = New System.Drawing.Size(72, 20)
        Me.cbReview.TabIndex = 173
        Me.cbReview.Text = "Draft"
        '
        'Splitter1
        '
        Me.Splitter1.BackColor = System.Drawing.Color.Red
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Splitter1.Location = New System.Drawing.Point(552, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(4, 545)
        Me.Splitter1.TabIndex = 219
        Me.Splitter1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnSpellCheck)
        Me.Panel1.Controls.Add(Me.btnCalendar)
        Me.Panel1.Controls.Add(Me.btnPrint)
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Controls.Add(Me.btnHyperLink)
        Me.Panel1.Controls.Add(Me.btnImgae)
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Controls.Add(Me.btnJustRight)
        Me.Panel1.Controls.Add(Me.btnJustCenter)
        Me.Panel1.Controls.Add(Me.btnJustLeft)
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Controls.Add(Me.btnMoveRight)
        Me.Panel1.Controls.Add(Me.btnMoveLeft)
        Me.Panel1.Controls.Add(Me.btnBullet)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.btnFontUnderline)
        Me.Panel1.Controls.Add(Me.btnFontItalic)
        Me.Panel1.Controls.Add(Me.btnFontBold)
        Me.Panel1.Controls.Add(Me.btnFont)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.btnPaste)
        Me.Panel1.Controls.Add(Me.btnCopy)
        Me.Panel1.Controls.Add(Me.btnCut)
        Me.Panel1.Controls.Add(Me.btnFind)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Controls.Add(Me.btnOpen)
        Me.Panel1.Controls.Add(Me.btnNew)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(552, 28)
        Me.Panel1.TabIndex = 221
        '
        'btnSpellCheck
        '
        Me.btnSpellCheck.BackColor = System.Drawing.Color.Transparent
        Me.btnSpellCheck.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpellCheck.Image = CType(resources.GetObject("btnSpellCheck.Image"), System.Drawing.Image)
        Me.btnSpellCheck.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnSpellCheck.Location = New System.Drawing.Point(102, 4)
        Me.btnSpellCheck.Name = "btnSpellCheck"
        Me.btnSpellCheck.Size = New System.Drawing.Size(24, 24)
        Me.btnSpellCheck.TabIndex = 199
        '
        'btnCalendar
        '
        Me.btnCalendar.BackColor = System.Drawing.Color.Transparent
        Me.btnCalendar.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalendar.Image = CType(resources.GetObject("btnCalendar.Image"), System.Drawing.Image)
        Me.btnCalendar.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnCalendar.Location = New System.Drawing.Point(126, 4)
        Me.btnCalendar.Name = "btnCalendar"
        Me.btnCalendar.Size = New System.Drawing.Size(24, 24)
        Me.btnCalendar.TabIndex = 5
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.Color.Transparent
        Me.btnPrint.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnPrint.Location = New System.Drawing.Point(78, 4)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(24, 24)
        Me.btnPrint.TabIndex = 4
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel10.ForeColor = System.Drawing.Color.Gray
        Me.Panel10.Location = New System.Drawing.Point(75, 4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(2, 24)
        Me.Panel10.TabIndex = 198
        '
        'btnHyperLink
        '
        Me.btnHyperLink.BackColor = System.Drawing.Color.Transparent
        Me.btnHyperLink.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHyperLink.Image = CType(resources.GetObject("btnHyperLink.Image"), System.Drawing.Image)
        Me.btnHyperLink.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnHyperLink.Location = New System.Drawing.Point(520, 4)
        Me.btnHyperLink.Name = "btnHyperLink"
        Me.btnHyperLink.Size = New System.Drawing.Size(24, 24)
        Me.btnHyperLink.TabIndex = 21
        '
        'btnImgae
        '
        Me.btnImgae.BackColor = System.Drawing.Color.Transparent
        Me.btnImgae.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImgae.Image = CType(resources.GetObject("btnImgae.Image"), System.Drawing.Image)
        Me.btnImgae.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnImgae.Location = New System.Drawing.Point(496, 4)
        Me.btnImgae.Name = "btnImgae"
        Me.btnImgae.Size = New System.Drawing.Size(24, 24)
        Me.btnImgae.TabIndex = 20
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel9.ForeColor = System.Drawing.Color.Gray
        Me.Panel9.Location = New System.Drawing.Point(494, 4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(2, 24)
        Me.Panel9.TabIndex = 195
        '
        'btnJustRight
        '
        Me.btnJustRight.BackColor = System.Drawing.Color.Transparent
        Me.btnJustRight.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJustRight.Image = CType(resources.GetObject("btnJustRight.Image"), System.Drawing.Image)
        Me.btnJustRight.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnJustRight.Location = New System.Drawing.Point(470, 4)
        Me.btnJustRight.Name = "btnJustRight"
        Me.btnJustRight.Size = New System.Drawing.Size(24, 24)
        Me.btnJustRight.TabIndex = 19
        '
        'btnJustCenter
        '
        Me.btnJustCenter.BackColor = System.Drawing.Color.Transparent
        Me.btnJustCenter.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJustCenter.Image = CType(resources.GetObject("btnJustCenter.Image"), System.Drawing.Image)
        Me.btnJustCenter.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnJustCenter.Location = New System.Drawing.Point(446, 4)
        Me.btnJustCenter.Name = "btnJustCenter"
        Me.btnJustCenter.Size = New System.Drawing.Size(24, 24)
        Me.btnJustCenter.TabIndex = 18
        '
        'btnJustLeft
        '
        Me.btnJustLeft.BackColor = System.Drawing.Color.Transparent
        Me.btnJustLeft.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJustLeft.Image = CType(resources.GetObject("btnJustLeft.Image"), System.Drawing.Image)
        Me.btnJustLeft.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnJustLeft.Location = New System.Drawing.Point(422, 4)
        Me.btnJustLeft.Name = "btnJustLeft"
        Me.btnJustLeft.Size = New System.Drawing.Size(24, 24)
        Me.btnJustLeft.TabIndex = 17
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel8.ForeColor = System.Drawing.Color.Gray
        Me.Panel8.Location = New System.Drawing.Point(420, 4)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(2, 24)
        Me.Panel8.TabIndex = 190
        '
        'btnMoveRight
        '
        Me.btnMoveRight.BackColor = System.Drawing.Color.Transparent
        Me.btnMoveRight.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMoveRight.Image = CType(resources.GetObject("btnMoveRight.Image"), System.Drawing.Image)
        Me.btnMoveRight.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnMoveRight.Location = New System.Drawing.Point(396, 4)
        Me.btnMoveRight.Name = "btnMoveRight"
        Me.btnMoveRight.Size = New System.Drawing.Size(24, 24)
        Me.btnMoveRight.TabIndex = 16
        '
        'btnMoveLeft
        '
        Me.btnMoveLeft.BackColor = System.Drawing.Color.Transparent
        Me.btnMoveLeft.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMoveLeft.Image = CType(resources.GetObject("btnMoveLeft.Image"), System.Drawing.Image)
        Me.btnMoveLeft.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnMoveLeft.Location = New System.Drawing.Point(372, 4)
        Me.btnMoveLeft.Name = "btnMoveLeft"
        Me.btnMoveLeft.Size = New System.Drawing.Size(24, 24)
        Me.btnMoveLeft.TabIndex = 15
        '
        'btnBullet
        '
        Me.btnBullet.BackColor = System.Drawing.Color.Transparent
        Me.btnBullet.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBullet.Image = CType(resources.GetObject("btnBullet.Image"), System.Drawing.Image)
        Me.btnBullet.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnBullet.Location = New System.Drawing.Point(348, 4)
        Me.btnBullet.Name = "btnBullet"
        Me.btnBullet.Size = New System.Drawing.Size(24, 24)
        Me.btnBullet.TabIndex = 14
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel7.ForeColor = System.Drawing.Color.Gray
        Me.Panel7.Location = New System.Drawing.Point(346, 4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(2, 24)
        Me.Panel7.TabIndex = 186
        '
        'btnFontUnderline
        '
        Me.btnFontUnderline.BackColor = System.Drawing.Color.Transparent
        Me.btnFontUnderline.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFontUnderline.Image = CType(resources.GetObject("btnFontUnderline.Image"), System.Drawing.Image)
        Me.btnFontUnderline.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnFontUnderline.Location = New System.Drawing.Point(322, 4)
        Me.btnFontUnderline.Name = "btnFontUnderline"
        Me.btnFontUnderline.Size = New System.Drawing.Size(24, 24)
        Me.btnFontUnderline.TabIndex = 13
        '
        'btnFontItalic
        '
        Me.btnFontItalic.BackColor = System.Drawing.Color.Transparent
        Me.btnFontItalic.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFontItalic.Image = CType(resources.GetObject("btnFontItalic.Image"), System.Drawing.Image)
        Me.btnFontItalic.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnFontItalic.Location = New System.Drawing.Point(298, 4)
        Me.btnFontItalic.Name = "btnFontItalic"
        Me.btnFontItalic.Size = New System.Drawing.Size(24, 24)
        Me.btnFontItalic.TabIndex = 12
        '
        'btnFontBold
        '
        Me.btnFontBold.BackColor = System.Drawing.Color.Transparent
        Me.btnFontBold.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFontBold.Image = CType(resources.GetObject("btnFontBold.Image"), System.Drawing.Image)
        Me.btnFontBold.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnFontBold.Location = New System.Drawing.Point(274, 4)
        Me.btnFontBold.Name = "btnFontBold"
        Me.btnFontBold.Size = New System.Drawing.Size(24, 24)
        Me.btnFontBold.TabIndex = 11
        '
        'btnFont
        '
        Me.btnFont.BackColor = System.Drawing.Color.Transparent
        Me.btnFont.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFont.Image = CType(resources.GetObject("btnFont.Image"), System.Drawing.Image)
        Me.btnFont.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnFont.Location = New System.Drawing.Point(250, 4)
        Me.btnFont.Name = "btnFont"
        Me.btnFont.Size = New System.Drawing.Size(24, 24)
        Me.btnFont.TabIndex = 10
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel6.ForeColor = System.Drawing.Color.Gray
        Me.Panel6.Location = New System.Drawing.Point(248, 4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(2, 24)
        Me.Panel6.TabIndex = 181
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel2.ForeColor = System.Drawing.Color.Gray
        Me.Panel2.Location = New System.Drawing.Point(174, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(2, 24)
        Me.Panel2.TabIndex = 180
        '
        'btnPaste
        '
        Me.btnPaste.BackColor = System.Drawing.Color.Transparent
        Me.btnPaste.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPaste.Image = CType(resources.GetObject("btnPaste.Image"), System.Drawing.Image)
        Me.btnPaste.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnPaste.Location = New System.Drawing.Point(224, 4)
        Me.btnPaste.Name = "btnPaste"
        Me.btnPaste.Size = New System.Drawing.Size(24, 24)
        Me.btnPaste.TabIndex = 9
        '
        'btnCopy
        '
        Me.btnCopy.BackColor = System.Drawing.Color.Transparent
        Me.btnCopy.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopy.Image = CType(resources.GetObject("btnCopy.Image"), System.Drawing.Image)
        Me.btnCopy.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnCopy.Location = New System.Drawing.Point(200, 4)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(24, 24)
        Me.btnCopy.TabIndex = 8
        '
        'btnCut
        '
        Me.btnCut.BackColor = System.Drawing.Color.Transparent
        Me.btnCut.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCut.Image = CType(resources.GetObject("btnCut.Image"), System.Drawing.Image)
        Me.btnCut.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnCut.Location = New System.Drawing.Point(176, 4)
        Me.btnCut.Name = "btnCut"
    End Sub

#End Region

End Class
