Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'MenuItem29
        '
        Me.KmMenuSkinner1.SetMenuStyle(Me.MenuItem29, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles))
        Me.MenuItem29.OwnerDraw = True
        Me.KmMenuSkinner1.SetShadowUnderMBMItem(Me.MenuItem29, True)
        Me.KmMenuSkinner1.SetSideBarLeftColor(Me.MenuItem29, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.KmMenuSkinner1.SetSideBarRightColor(Me.MenuItem29, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.MenuItem29.Text = "-"
        '
        'mnuEditCut
        '
        Me.KmMenuSkinner1.SetBackColor(Me.mnuEditCut, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetBackColorGradientMode(Me.mnuEditCut, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        Me.KmMenuSkinner1.SetBackColorStyle(Me.mnuEditCut, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles))
        Me.KmMenuSkinner1.SetBarColor(Me.mnuEditCut, System.Drawing.Color.CornflowerBlue)
        Me.KmMenuSkinner1.SetBorderColor(Me.mnuEditCut, System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(193, Byte), Integer)))
        Me.KmMenuSkinner1.SetCheckBoxBackColor(Me.mnuEditCut, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetCheckBoxHiLiteColor(Me.mnuEditCut, System.Drawing.Color.LightSkyBlue)
        Me.KmMenuSkinner1.SetGradientBackColorLeft(Me.mnuEditCut, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetGradientBackColorRight(Me.mnuEditCut, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetHiLiteColor(Me.mnuEditCut, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetHiLiteFont(Me.mnuEditCut, New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World))
        Me.KmMenuSkinner1.SetHiLiteFontColor(Me.mnuEditCut, System.Drawing.Color.Black)
        Me.KmMenuSkinner1.SetImageIndex(Me.mnuEditCut, 4)
        Me.mnuEditCut.Index = 3
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor1(Me.mnuEditCut, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor2(Me.mnuEditCut, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor1(Me.mnuEditCut, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor2(Me.mnuEditCut, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMenuBarItemFillStyle(Me.mnuEditCut, CType(1, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles))
        Me.KmMenuSkinner1.SetMenuBarMenuItemShadowColor(Me.mnuEditCut, System.Drawing.Color.Gray)
        Me.KmMenuSkinner1.SetMenuFont(Me.mnuEditCut, New System.Drawing.Font("Verdana", 11.25!))
        Me.KmMenuSkinner1.SetMenuFontColor(Me.mnuEditCut, System.Drawing.Color.MidnightBlue)
        Me.KmMenuSkinner1.SetMenuIconStyle(Me.mnuEditCut, CType(6, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle))
        Me.KmMenuSkinner1.SetMenuItemImageList(Me.mnuEditCut, Me.ImageList1)
        Me.KmMenuSkinner1.SetMenuStyle(Me.mnuEditCut, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles))
        Me.mnuEditCut.OwnerDraw = True
        Me.KmMenuSkinner1.SetShadowUnderMBMItem(Me.mnuEditCut, True)
        Me.mnuEditCut.Shortcut = System.Windows.Forms.Shortcut.CtrlX
        Me.KmMenuSkinner1.SetSideBarLeftColor(Me.mnuEditCut, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.KmMenuSkinner1.SetSideBarRightColor(Me.mnuEditCut, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.mnuEditCut.Text = "Cu&t"
        '
        'mnuEditCopy
        '
        Me.KmMenuSkinner1.SetBackColor(Me.mnuEditCopy, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetBackColorGradientMode(Me.mnuEditCopy, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        Me.KmMenuSkinner1.SetBackColorStyle(Me.mnuEditCopy, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles))
        Me.KmMenuSkinner1.SetBarColor(Me.mnuEditCopy, System.Drawing.Color.CornflowerBlue)
        Me.KmMenuSkinner1.SetBorderColor(Me.mnuEditCopy, System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(193, Byte), Integer)))
        Me.KmMenuSkinner1.SetCheckBoxBackColor(Me.mnuEditCopy, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetCheckBoxHiLiteColor(Me.mnuEditCopy, System.Drawing.Color.LightSkyBlue)
        Me.KmMenuSkinner1.SetGradientBackColorLeft(Me.mnuEditCopy, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetGradientBackColorRight(Me.mnuEditCopy, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetHiLiteColor(Me.mnuEditCopy, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetHiLiteFont(Me.mnuEditCopy, New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World))
        Me.KmMenuSkinner1.SetHiLiteFontColor(Me.mnuEditCopy, System.Drawing.Color.Black)
        Me.KmMenuSkinner1.SetImageIndex(Me.mnuEditCopy, 5)
        Me.mnuEditCopy.Index = 4
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor1(Me.mnuEditCopy, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor2(Me.mnuEditCopy, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor1(Me.mnuEditCopy, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor2(Me.mnuEditCopy, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMenuBarItemFillStyle(Me.mnuEditCopy, CType(1, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles))
        Me.KmMenuSkinner1.SetMenuBarMenuItemShadowColor(Me.mnuEditCopy, System.Drawing.Color.Gray)
        Me.KmMenuSkinner1.SetMenuFont(Me.mnuEditCopy, New System.Drawing.Font("Verdana", 11.25!))
        Me.KmMenuSkinner1.SetMenuFontColor(Me.mnuEditCopy, System.Drawing.Color.MidnightBlue)
        Me.KmMenuSkinner1.SetMenuIconStyle(Me.mnuEditCopy, CType(6, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle))
        Me.KmMenuSkinner1.SetMenuItemImageList(Me.mnuEditCopy, Me.ImageList1)
        Me.KmMenuSkinner1.SetMenuStyle(Me.mnuEditCopy, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles))
        Me.mnuEditCopy.OwnerDraw = True
        Me.KmMenuSkinner1.SetShadowUnderMBMItem(Me.mnuEditCopy, True)
        Me.mnuEditCopy.Shortcut = System.Windows.Forms.Shortcut.CtrlC
        Me.KmMenuSkinner1.SetSideBarLeftColor(Me.mnuEditCopy, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.KmMenuSkinner1.SetSideBarRightColor(Me.mnuEditCopy, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.mnuEditCopy.Text = "&Copy"
        '
        'mnuEditPaste
        '
        Me.KmMenuSkinner1.SetBackColor(Me.mnuEditPaste, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetBackColorGradientMode(Me.mnuEditPaste, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        Me.KmMenuSkinner1.SetBackColorStyle(Me.mnuEditPaste, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles))
        Me.KmMenuSkinner1.SetBarColor(Me.mnuEditPaste, System.Drawing.Color.CornflowerBlue)
        Me.KmMenuSkinner1.SetBorderColor(Me.mnuEditPaste, System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(193, Byte), Integer)))
        Me.KmMenuSkinner1.SetCheckBoxBackColor(Me.mnuEditPaste, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetCheckBoxHiLiteColor(Me.mnuEditPaste, System.Drawing.Color.LightSkyBlue)
        Me.KmMenuSkinner1.SetGradientBackColorLeft(Me.mnuEditPaste, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetGradientBackColorRight(Me.mnuEditPaste, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetHiLiteColor(Me.mnuEditPaste, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetHiLiteFont(Me.mnuEditPaste, New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World))
        Me.KmMenuSkinner1.SetHiLiteFontColor(Me.mnuEditPaste, System.Drawing.Color.Black)
        Me.KmMenuSkinner1.SetImageIndex(Me.mnuEditPaste, 6)
        Me.mnuEditPaste.Index = 5
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor1(Me.mnuEditPaste, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor2(Me.mnuEditPaste, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor1(Me.mnuEditPaste, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor2(Me.mnuEditPaste, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMenuBarItemFillStyle(Me.mnuEditPaste, CType(1, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles))
        Me.KmMenuSkinner1.SetMenuBarMenuItemShadowColor(Me.mnuEditPaste, System.Drawing.Color.Gray)
        Me.KmMenuSkinner1.SetMenuFont(Me.mnuEditPaste, New System.Drawing.Font("Verdana", 11.25!))
        Me.KmMenuSkinner1.SetMenuFontColor(Me.mnuEditPaste, System.Drawing.Color.MidnightBlue)
        Me.KmMenuSkinner1.SetMenuIconStyle(Me.mnuEditPaste, CType(6, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle))
        Me.KmMenuSkinner1.SetMenuItemImageList(Me.mnuEditPaste, Me.ImageList1)
        Me.KmMenuSkinner1.SetMenuStyle(Me.mnuEditPaste, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles))
        Me.mnuEditPaste.OwnerDraw = True
        Me.KmMenuSkinner1.SetShadowUnderMBMItem(Me.mnuEditPaste, True)
        Me.mnuEditPaste.Shortcut = System.Windows.Forms.Shortcut.CtrlV
        Me.KmMenuSkinner1.SetSideBarLeftColor(Me.mnuEditPaste, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.KmMenuSkinner1.SetSideBarRightColor(Me.mnuEditPaste, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.mnuEditPaste.Text = "&Paste"
        '
        'mnuEditDelete
        '
        Me.KmMenuSkinner1.SetBackColor(Me.mnuEditDelete, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetBackColorGradientMode(Me.mnuEditDelete, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        Me.KmMenuSkinner1.SetBackColorStyle(Me.mnuEditDelete, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles))
        Me.KmMenuSkinner1.SetBarColor(Me.mnuEditDelete, System.Drawing.Color.CornflowerBlue)
        Me.KmMenuSkinner1.SetBorderColor(Me.mnuEditDelete, System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(193, Byte), Integer)))
        Me.KmMenuSkinner1.SetCheckBoxBackColor(Me.mnuEditDelete, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetCheckBoxHiLiteColor(Me.mnuEditDelete, System.Drawing.Color.LightSkyBlue)
        Me.KmMenuSkinner1.SetGradientBackColorLeft(Me.mnuEditDelete, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetGradientBackColorRight(Me.mnuEditDelete, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetHiLiteColor(Me.mnuEditDelete, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetHiLiteFont(Me.mnuEditDelete, New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World))
        Me.KmMenuSkinner1.SetHiLiteFontColor(Me.mnuEditDelete, System.Drawing.Color.Black)
        Me.mnuEditDelete.Index = 6
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor1(Me.mnuEditDelete, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor2(Me.mnuEditDelete, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor1(Me.mnuEditDelete, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor2(Me.mnuEditDelete, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMenuBarItemFillStyle(Me.mnuEditDelete, CType(1, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles))
        Me.KmMenuSkinner1.SetMenuBarMenuItemShadowColor(Me.mnuEditDelete, System.Drawing.Color.Gray)
        Me.KmMenuSkinner1.SetMenuFont(Me.mnuEditDelete, New System.Drawing.Font("Verdana", 11.25!))
        Me.KmMenuSkinner1.SetMenuFontColor(Me.mnuEditDelete, System.Drawing.Color.MidnightBlue)
        Me.KmMenuSkinner1.SetMenuIconStyle(Me.mnuEditDelete, CType(6, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle))
        Me.KmMenuSkinner1.SetMenuItemImageList(Me.mnuEditDelete, Me.ImageList1)
        Me.KmMenuSkinner1.SetMenuStyle(Me.mnuEditDelete, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles))
        Me.mnuEditDelete.OwnerDraw = True
        Me.KmMenuSkinner1.SetShadowUnderMBMItem(Me.mnuEditDelete, True)
        Me.mnuEditDelete.Shortcut = System.Windows.Forms.Shortcut.CtrlDel
        Me.KmMenuSkinner1.SetSideBarLeftColor(Me.mnuEditDelete, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.KmMenuSkinner1.SetSideBarRightColor(Me.mnuEditDelete, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.mnuEditDelete.Text = "&Delete"
        '
        'mnuSearch
        '
        Me.KmMenuSkinner1.SetBackColor(Me.mnuSearch, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetBackColorGradientMode(Me.mnuSearch, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        Me.KmMenuSkinner1.SetBackColorStyle(Me.mnuSearch, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles))
        Me.KmMenuSkinner1.SetBarColor(Me.mnuSearch, System.Drawing.Color.CornflowerBlue)
        Me.KmMenuSkinner1.SetBorderColor(Me.mnuSearch, System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(193, Byte), Integer)))
        Me.KmMenuSkinner1.SetCheckBoxBackColor(Me.mnuSearch, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetCheckBoxHiLiteColor(Me.mnuSearch, System.Drawing.Color.LightSkyBlue)
        Me.KmMenuSkinner1.SetGradientBackColorLeft(Me.mnuSearch, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetGradientBackColorRight(Me.mnuSearch, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetHiLiteColor(Me.mnuSearch, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetHiLiteFont(Me.mnuSearch, New System.Drawing.Font("Verdana", 11.25!))
        Me.KmMenuSkinner1.SetHiLiteFontColor(Me.mnuSearch, System.Drawing.Color.Black)
        Me.mnuSearch.Index = 2
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor1(Me.mnuSearch, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor2(Me.mnuSearch, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor1(Me.mnuSearch, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor2(Me.mnuSearch, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMenuBarItemFillStyle(Me.mnuSearch, CType(1, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles))
        Me.KmMenuSkinner1.SetMenuBarMenuItemShadowColor(Me.mnuSearch, System.Drawing.Color.Gray)
        Me.KmMenuSkinner1.SetMenuFont(Me.mnuSearch, New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Me.KmMenuSkinner1.SetMenuFontColor(Me.mnuSearch, System.Drawing.Color.MidnightBlue)
        Me.KmMenuSkinner1.SetMenuIconStyle(Me.mnuSearch, CType(6, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle))
        Me.KmMenuSkinner1.SetMenuItemImageList(Me.mnuSearch, Me.ImageList1)
        Me.mnuSearch.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuBrowse, Me.mnuCalendarView, Me.mnuFind, Me.mnuRandomMemory})
        Me.KmMenuSkinner1.SetMenuStyle(Me.mnuSearch, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles))
        Me.mnuSearch.OwnerDraw = True
        Me.KmMenuSkinner1.SetShadowUnderMBMItem(Me.mnuSearch, True)
        Me.KmMenuSkinner1.SetSideBarLeftColor(Me.mnuSearch, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.KmMenuSkinner1.SetSideBarRightColor(Me.mnuSearch, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.mnuSearch.Text = "&Search"
        '
        'mnuBrowse
        '
        Me.KmMenuSkinner1.SetBackColor(Me.mnuBrowse, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetBackColorGradientMode(Me.mnuBrowse, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        Me.KmMenuSkinner1.SetBackColorStyle(Me.mnuBrowse, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles))
        Me.KmMenuSkinner1.SetBarColor(Me.mnuBrowse, System.Drawing.Color.CornflowerBlue)
        Me.KmMenuSkinner1.SetBorderColor(Me.mnuBrowse, System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(193, Byte), Integer)))
        Me.KmMenuSkinner1.SetCheckBoxBackColor(Me.mnuBrowse, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetCheckBoxHiLiteColor(Me.mnuBrowse, System.Drawing.Color.LightSkyBlue)
        Me.KmMenuSkinner1.SetGradientBackColorLeft(Me.mnuBrowse, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetGradientBackColorRight(Me.mnuBrowse, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetHiLiteColor(Me.mnuBrowse, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetHiLiteFont(Me.mnuBrowse, New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World))
        Me.KmMenuSkinner1.SetHiLiteFontColor(Me.mnuBrowse, System.Drawing.Color.Black)
        Me.KmMenuSkinner1.SetImageIndex(Me.mnuBrowse, 1)
        Me.mnuBrowse.Index = 0
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor1(Me.mnuBrowse, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor2(Me.mnuBrowse, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor1(Me.mnuBrowse, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor2(Me.mnuBrowse, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMenuBarItemFillStyle(Me.mnuBrowse, CType(1, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles))
        Me.KmMenuSkinner1.SetMenuBarMenuItemShadowColor(Me.mnuBrowse, System.Drawing.Color.Gray)
        Me.KmMenuSkinner1.SetMenuFont(Me.mnuBrowse, New System.Drawing.Font("Verdana", 11.25!))
        Me.KmMenuSkinner1.SetMenuFontColor(Me.mnuBrowse, System.Drawing.Color.MidnightBlue)
        Me.KmMenuSkinner1.SetMenuIconStyle(Me.mnuBrowse, CType(6, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle))
        Me.KmMenuSkinner1.SetMenuItemImageList(Me.mnuBrowse, Me.ImageList1)
        Me.KmMenuSkinner1.SetMenuStyle(Me.mnuBrowse, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles))
        Me.mnuBrowse.OwnerDraw = True
        Me.KmMenuSkinner1.SetShadowUnderMBMItem(Me.mnuBrowse, True)
        Me.KmMenuSkinner1.SetSideBarLeftColor(Me.mnuBrowse, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.KmMenuSkinner1.SetSideBarRightColor(Me.mnuBrowse, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.mnuBrowse.Text = "&Browse"
        '
        'mnuCalendarView
        '
        Me.KmMenuSkinner1.SetBackColor(Me.mnuCalendarView, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetBackColorGradientMode(Me.mnuCalendarView, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        Me.KmMenuSkinner1.SetBackColorStyle(Me.mnuCalendarView, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles))
        Me.KmMenuSkinner1.SetBarColor(Me.mnuCalendarView, System.Drawing.Color.CornflowerBlue)
        Me.KmMenuSkinner1.SetBorderColor(Me.mnuCalendarView, System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(193, Byte), Integer)))
        Me.KmMenuSkinner1.SetCheckBoxBackColor(Me.mnuCalendarView, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetCheckBoxHiLiteColor(Me.mnuCalendarView, System.Drawing.Color.LightSkyBlue)
        Me.KmMenuSkinner1.SetGradientBackColorLeft(Me.mnuCalendarView, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetGradientBackColorRight(Me.mnuCalendarView, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetHiLiteColor(Me.mnuCalendarView, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetHiLiteFont(Me.mnuCalendarView, New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World))
        Me.KmMenuSkinner1.SetHiLiteFontColor(Me.mnuCalendarView, System.Drawing.Color.Black)
        Me.KmMenuSkinner1.SetImageIndex(Me.mnuCalendarView, 20)
        Me.mnuCalendarView.Index = 1
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor1(Me.mnuCalendarView, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor2(Me.mnuCalendarView, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor1(Me.mnuCalendarView, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor2(Me.mnuCalendarView, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMenuBarItemFillStyle(Me.mnuCalendarView, CType(1, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles))
        Me.KmMenuSkinner1.SetMenuBarMenuItemShadowColor(Me.mnuCalendarView, System.Drawing.Color.Gray)
        Me.KmMenuSkinner1.SetMenuFont(Me.mnuCalendarView, New System.Drawing.Font("Verdana", 11.25!))
        Me.KmMenuSkinner1.SetMenuFontColor(Me.mnuCalendarView, System.Drawing.Color.MidnightBlue)
        Me.KmMenuSkinner1.SetMenuIconStyle(Me.mnuCalendarView, CType(6, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle))
        Me.KmMenuSkinner1.SetMenuItemImageList(Me.mnuCalendarView, Me.ImageList1)
        Me.KmMenuSkinner1.SetMenuStyle(Me.mnuCalendarView, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles))
        Me.mnuCalendarView.OwnerDraw = True
        Me.KmMenuSkinner1.SetShadowUnderMBMItem(Me.mnuCalendarView, True)
        Me.KmMenuSkinner1.SetSideBarLeftColor(Me.mnuCalendarView, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.KmMenuSkinner1.SetSideBarRightColor(Me.mnuCalendarView, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.mnuCalendarView.Text = "&Calendar View"
        '
        'mnuFind
        '
        Me.KmMenuSkinner1.SetBackColor(Me.mnuFind, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetBackColorGradientMode(Me.mnuFind, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        Me.KmMenuSkinner1.SetBackColorStyle(Me.mnuFind, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles))
        Me.KmMenuSkinner1.SetBarColor(Me.mnuFind, System.Drawing.Color.CornflowerBlue)
        Me.KmMenuSkinner1.SetBorderColor(Me.mnuFind, System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(193, Byte), Integer)))
        Me.KmMenuSkinner1.SetCheckBoxBackColor(Me.mnuFind, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetCheckBoxHiLiteColor(Me.mnuFind, System.Drawing.Color.LightSkyBlue)
        Me.KmMenuSkinner1.SetGradientBackColorLeft(Me.mnuFind, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetGradientBackColorRight(Me.mnuFind, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetHiLiteColor(Me.mnuFind, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetHiLiteFont(Me.mnuFind, New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World))
        Me.KmMenuSkinner1.SetHiLiteFontColor(Me.mnuFind, System.Drawing.Color.Black)
        Me.KmMenuSkinner1.SetImageIndex(Me.mnuFind, 21)
        Me.mnuFind.Index = 2
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor1(Me.mnuFind, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor2(Me.mnuFind, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor1(Me.mnuFind, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor2(Me.mnuFind, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMenuBarItemFillStyle(Me.mnuFind, CType(1, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles))
        Me.KmMenuSkinner1.SetMenuBarMenuItemShadowColor(Me.mnuFind, System.Drawing.Color.Gray)
        Me.KmMenuSkinner1.SetMenuFont(Me.mnuFind, New System.Drawing.Font("Verdana", 11.25!))
        Me.KmMenuSkinner1.SetMenuFontColor(Me.mnuFind, System.Drawing.Color.MidnightBlue)
        Me.KmMenuSkinner1.SetMenuIconStyle(Me.mnuFind, CType(6, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle))
        Me.KmMenuSkinner1.SetMenuItemImageList(Me.mnuFind, Me.ImageList1)
        Me.KmMenuSkinner1.SetMenuStyle(Me.mnuFind, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles))
        Me.mnuFind.OwnerDraw = True
        Me.KmMenuSkinner1.SetShadowUnderMBMItem(Me.mnuFind, True)
        Me.KmMenuSkinner1.SetSideBarLeftColor(Me.mnuFind, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.KmMenuSkinner1.SetSideBarRightColor(Me.mnuFind, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.mnuFind.Text = "&Find Memory"
        '
        'mnuRandomMemory
        '
        Me.KmMenuSkinner1.SetBackColor(Me.mnuRandomMemory, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetBackColorGradientMode(Me.mnuRandomMemory, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        Me.KmMenuSkinner1.SetBackColorStyle(Me.mnuRandomMemory, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles))
        Me.KmMenuSkinner1.SetBarColor(Me.mnuRandomMemory, System.Drawing.Color.CornflowerBlue)
        Me.KmMenuSkinner1.SetBorderColor(Me.mnuRandomMemory, System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(193, Byte), Integer)))
        Me.KmMenuSkinner1.SetCheckBoxBackColor(Me.mnuRandomMemory, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetCheckBoxHiLiteColor(Me.mnuRandomMemory, System.Drawing.Color.LightSkyBlue)
        Me.KmMenuSkinner1.SetGradientBackColorLeft(Me.mnuRandomMemory, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetGradientBackColorRight(Me.mnuRandomMemory, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetHiLiteColor(Me.mnuRandomMemory, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetHiLiteFont(Me.mnuRandomMemory, New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World))
        Me.KmMenuSkinner1.SetHiLiteFontColor(Me.mnuRandomMemory, System.Drawing.Color.Black)
        Me.mnuRandomMemory.Index = 3
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor1(Me.mnuRandomMemory, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor2(Me.mnuRandomMemory, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor1(Me.mnuRandomMemory, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor2(Me.mnuRandomMemory, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMenuBarItemFillStyle(Me.mnuRandomMemory, CType(1, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles))
        Me.KmMenuSkinner1.SetMenuBarMenuItemShadowColor(Me.mnuRandomMemory, System.Drawing.Color.Gray)
        Me.KmMenuSkinner1.SetMenuFont(Me.mnuRandomMemory, New System.Drawing.Font("Verdana", 11.25!))
        Me.KmMenuSkinner1.SetMenuFontColor(Me.mnuRandomMemory, System.Drawing.Color.MidnightBlue)
        Me.KmMenuSkinner1.SetMenuIconStyle(Me.mnuRandomMemory, CType(6, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle))
        Me.KmMenuSkinner1.SetMenuItemImageList(Me.mnuRandomMemory, Me.ImageList1)
        Me.KmMenuSkinner1.SetMenuStyle(Me.mnuRandomMemory, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles))
        Me.mnuRandomMemory.OwnerDraw = True
        Me.KmMenuSkinner1.SetShadowUnderMBMItem(Me.mnuRandomMemory, True)
        Me.KmMenuSkinner1.SetSideBarLeftColor(Me.mnuRandomMemory, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.KmMenuSkinner1.SetSideBarRightColor(Me.mnuRandomMemory, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.mnuRandomMemory.Text = "&Random Memory"
        '
        'mnuInsert
        '
        Me.KmMenuSkinner1.SetBackColor(Me.mnuInsert, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetBackColorGradientMode(Me.mnuInsert, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        Me.KmMenuSkinner1.SetBackColorStyle(Me.mnuInsert, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles))
        Me.KmMenuSkinner1.SetBarColor(Me.mnuInsert, System.Drawing.Color.CornflowerBlue)
        Me.KmMenuSkinner1.SetBorderColor(Me.mnuInsert, System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(193, Byte), Integer)))
        Me.KmMenuSkinner1.SetCheckBoxBackColor(Me.mnuInsert, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetCheckBoxHiLiteColor(Me.mnuInsert, System.Drawing.Color.LightSkyBlue)
        Me.KmMenuSkinner1.SetGradientBackColorLeft(Me.mnuInsert, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetGradientBackColorRight(Me.mnuInsert, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetHiLiteColor(Me.mnuInsert, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetHiLiteFont(Me.mnuInsert, New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World))
        Me.KmMenuSkinner1.SetHiLiteFontColor(Me.mnuInsert, System.Drawing.Color.Black)
        Me.mnuInsert.Index = 3
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor1(Me.mnuInsert, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor2(Me.mnuInsert, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor1(Me.mnuInsert, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor2(Me.mnuInsert, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMenuBarItemFillStyle(Me.mnuInsert, CType(1, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles))
        Me.KmMenuSkinner1.SetMenuBarMenuItemShadowColor(Me.mnuInsert, System.Drawing.Color.Gray)
        Me.KmMenuSkinner1.SetMenuFont(Me.mnuInsert, New System.Drawing.Font("Verdana", 11.25!))
        Me.KmMenuSkinner1.SetMenuFontColor(Me.mnuInsert, System.Drawing.Color.MidnightBlue)
        Me.KmMenuSkinner1.SetMenuIconStyle(Me.mnuInsert, CType(6, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle))
        Me.KmMenuSkinner1.SetMenuItemImageList(Me.mnuInsert, Me.ImageList1)
        Me.mnuInsert.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuInsertPicture, Me.mnuInsertHyperlink})
        Me.KmMenuSkinner1.SetMenuStyle(Me.mnuInsert, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles))
        Me.mnuInsert.OwnerDraw = True
        Me.KmMenuSkinner1.SetShadowUnderMBMItem(Me.mnuInsert, True)
        Me.KmMenuSkinner1.SetSideBarLeftColor(Me.mnuInsert, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.KmMenuSkinner1.SetSideBarRightColor(Me.mnuInsert, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.mnuInsert.Text = "&Insert"
        '
        'mnuInsertPicture
        '
        Me.KmMenuSkinner1.SetBackColor(Me.mnuInsertPicture, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetBackColorGradientMode(Me.mnuInsertPicture, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        Me.KmMenuSkinner1.SetBackColorStyle(Me.mnuInsertPicture, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles))
        Me.KmMenuSkinner1.SetBarColor(Me.mnuInsertPicture, System.Drawing.Color.CornflowerBlue)
        Me.KmMenuSkinner1.SetBorderColor(Me.mnuInsertPicture, System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(193, Byte), Integer)))
        Me.KmMenuSkinner1.SetCheckBoxBackColor(Me.mnuInsertPicture, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetCheckBoxHiLiteColor(Me.mnuInsertPicture, System.Drawing.Color.LightSkyBlue)
        Me.KmMenuSkinner1.SetGradientBackColorLeft(Me.mnuInsertPicture, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetGradientBackColorRight(Me.mnuInsertPicture, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetHiLiteColor(Me.mnuInsertPicture, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetHiLiteFont(Me.mnuInsertPicture, New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World))
        Me.KmMenuSkinner1.SetHiLiteFontColor(Me.mnuInsertPicture, System.Drawing.Color.Black)
        Me.KmMenuSkinner1.SetImageIndex(Me.mnuInsertPicture, 7)
        Me.mnuInsertPicture.Index = 0
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor1(Me.mnuInsertPicture, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor2(Me.mnuInsertPicture, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor1(Me.mnuInsertPicture, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor2(Me.mnuInsertPicture, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMenuBarItemFillStyle(Me.mnuInsertPicture, CType(1, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles))
        Me.KmMenuSkinner1.SetMenuBarMenuItemShadowColor(Me.mnuInsertPicture, System.Drawing.Color.Gray)
        Me.KmMenuSkinner1.SetMenuFont(Me.mnuInsertPicture, New System.Drawing.Font("Verdana", 11.25!))
        Me.KmMenuSkinner1.SetMenuFontColor(Me.mnuInsertPicture, System.Drawing.Color.MidnightBlue)
        Me.KmMenuSkinner1.SetMenuIconStyle(Me.mnuInsertPicture, CType(6, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle))
        Me.KmMenuSkinner1.SetMenuItemImageList(Me.mnuInsertPicture, Me.ImageList1)
        Me.KmMenuSkinner1.SetMenuStyle(Me.mnuInsertPicture, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles))
        Me.mnuInsertPicture.OwnerDraw = True
        Me.KmMenuSkinner1.SetShadowUnderMBMItem(Me.mnuInsertPicture, True)
        Me.KmMenuSkinner1.SetSideBarLeftColor(Me.mnuInsertPicture, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.KmMenuSkinner1.SetSideBarRightColor(Me.mnuInsertPicture, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.mnuInsertPicture.Text = "&Picture"
        '
        'mnuInsertHyperlink
        '
        Me.KmMenuSkinner1.SetBackColor(Me.mnuInsertHyperlink, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetBackColorGradientMode(Me.mnuInsertHyperlink, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        Me.KmMenuSkinner1.SetBackColorStyle(Me.mnuInsertHyperlink, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles))
        Me.KmMenuSkinner1.SetBarColor(Me.mnuInsertHyperlink, System.Drawing.Color.CornflowerBlue)
        Me.KmMenuSkinner1.SetBorderColor(Me.mnuInsertHyperlink, System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(193, Byte), Integer)))
        Me.KmMenuSkinner1.SetCheckBoxBackColor(Me.mnuInsertHyperlink, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetCheckBoxHiLiteColor(Me.mnuInsertHyperlink, System.Drawing.Color.LightSkyBlue)
        Me.KmMenuSkinner1.SetGradientBackColorLeft(Me.mnuInsertHyperlink, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetGradientBackColorRight(Me.mnuInsertHyperlink, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetHiLiteColor(Me.mnuInsertHyperlink, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetHiLiteFont(Me.mnuInsertHyperlink, New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World))
        Me.KmMenuSkinner1.SetHiLiteFontColor(Me.mnuInsertHyperlink, System.Drawing.Color.Black)
        Me.KmMenuSkinner1.SetImageIndex(Me.mnuInsertHyperlink, 8)
        Me.mnuInsertHyperlink.Index = 1
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor1(Me.mnuInsertHyperlink, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor2(Me.mnuInsertHyperlink, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor1(Me.mnuInsertHyperlink, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor2(Me.mnuInsertHyperlink, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMenuBarItemFillStyle(Me.mnuInsertHyperlink, CType(1, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles))
        Me.KmMenuSkinner1.SetMenuBarMenuItemShadowColor(Me.mnuInsertHyperlink, System.Drawing.Color.Gray)
        Me.KmMenuSkinner1.SetMenuFont(Me.mnuInsertHyperlink, New System.Drawing.Font("Verdana", 11.25!))
        Me.KmMenuSkinner1.SetMenuFontColor(Me.mnuInsertHyperlink, System.Drawing.Color.MidnightBlue)
        Me.KmMenuSkinner1.SetMenuIconStyle(Me.mnuInsertHyperlink, CType(6, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle))
        Me.KmMenuSkinner1.SetMenuItemImageList(Me.mnuInsertHyperlink, Me.ImageList1)
        Me.KmMenuSkinner1.SetMenuStyle(Me.mnuInsertHyperlink, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles))
        Me.mnuInsertHyperlink.OwnerDraw = True
        Me.KmMenuSkinner1.SetShadowUnderMBMItem(Me.mnuInsertHyperlink, True)
        Me.KmMenuSkinner1.SetSideBarLeftColor(Me.mnuInsertHyperlink, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.KmMenuSkinner1.SetSideBarRightColor(Me.mnuInsertHyperlink, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.mnuInsertHyperlink.Text = "&Hyperlink"
        '
        'mnuFormat
        '
        Me.KmMenuSkinner1.SetBackColor(Me.mnuFormat, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetBackColorGradientMode(Me.mnuFormat, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        Me.KmMenuSkinner1.SetBackColorStyle(Me.mnuFormat, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles))
        Me.KmMenuSkinner1.SetBarColor(Me.mnuFormat, System.Drawing.Color.CornflowerBlue)
        Me.KmMenuSkinner1.SetBorderColor(Me.mnuFormat, System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(193, Byte), Integer)))
        Me.KmMenuSkinner1.SetCheckBoxBackColor(Me.mnuFormat, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetCheckBoxHiLiteColor(Me.mnuFormat, System.Drawing.Color.LightSkyBlue)
        Me.KmMenuSkinner1.SetGradientBackColorLeft(Me.mnuFormat, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetGradientBackColorRight(Me.mnuFormat, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetHiLiteColor(Me.mnuFormat, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetHiLiteFont(Me.mnuFormat, New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World))
        Me.KmMenuSkinner1.SetHiLiteFontColor(Me.mnuFormat, System.Drawing.Color.Black)
        Me.mnuFormat.Index = 4
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor1(Me.mnuFormat, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor2(Me.mnuFormat, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor1(Me.mnuFormat, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor2(Me.mnuFormat, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMenuBarItemFillStyle(Me.mnuFormat, CType(1, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles))
        Me.KmMenuSkinner1.SetMenuBarMenuItemShadowColor(Me.mnuFormat, System.Drawing.Color.Gray)
        Me.KmMenuSkinner1.SetMenuFont(Me.mnuFormat, New System.Drawing.Font("Verdana", 11.25!))
        Me.KmMenuSkinner1.SetMenuFontColor(Me.mnuFormat, System.Drawing.Color.MidnightBlue)
        Me.KmMenuSkinner1.SetMenuIconStyle(Me.mnuFormat, CType(6, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle))
        Me.KmMenuSkinner1.SetMenuItemImageList(Me.mnuFormat, Me.ImageList1)
        Me.mnuFormat.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFormatFont, Me.mnuFormatBold, Me.mnuFormatItalic, Me.mnuFormatUnderlin, Me.MenuItem9, Me.mnuFormatBullets, Me.mnuFormatMoveLeft, Me.mnuFormatMoveRight, Me.MenuItem13, Me.mnuFormatAlignLeft, Me.mnuFormatAlignCenter, Me.mnuFormatAlignRight})
        Me.KmMenuSkinner1.SetMenuStyle(Me.mnuFormat, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles))
        Me.mnuFormat.OwnerDraw = True
        Me.KmMenuSkinner1.SetShadowUnderMBMItem(Me.mnuFormat, True)
        Me.KmMenuSkinner1.SetSideBarLeftColor(Me.mnuFormat, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.KmMenuSkinner1.SetSideBarRightColor(Me.mnuFormat, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.mnuFormat.Text = "F&ormat"
        '
        'mnuFormatFont
        '
        Me.KmMenuSkinner1.SetBackColor(Me.mnuFormatFont, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetBackColorGradientMode(Me.mnuFormatFont, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        Me.KmMenuSkinner1.SetBackColorStyle(Me.mnuFormatFont, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles))
        Me.KmMenuSkinner1.SetBarColor(Me.mnuFormatFont, System.Drawing.Color.CornflowerBlue)
        Me.KmMenuSkinner1.SetBorderColor(Me.mnuFormatFont, System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(193, Byte), Integer)))
        Me.KmMenuSkinner1.SetCheckBoxBackColor(Me.mnuFormatFont, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetCheckBoxHiLiteColor(Me.mnuFormatFont, System.Drawing.Color.LightSkyBlue)
        Me.KmMenuSkinner1.SetGradientBackColorLeft(Me.mnuFormatFont, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetGradientBackColorRight(Me.mnuFormatFont, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetHiLiteColor(Me.mnuFormatFont, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetHiLiteFont(Me.mnuFormatFont, New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World))
        Me.KmMenuSkinner1.SetHiLiteFontColor(Me.mnuFormatFont, System.Drawing.Color.Black)
        Me.KmMenuSkinner1.SetImageIndex(Me.mnuFormatFont, 9)
        Me.mnuFormatFont.Index = 0
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor1(Me.mnuFormatFont, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor2(Me.mnuFormatFont, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor1(Me.mnuFormatFont, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor2(Me.mnuFormatFont, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMenuBarItemFillStyle(Me.mnuFormatFont, CType(1, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles))
        Me.KmMenuSkinner1.SetMenuBarMenuItemShadowColor(Me.mnuFormatFont, System.Drawing.Color.Gray)
        Me.KmMenuSkinner1.SetMenuFont(Me.mnuFormatFont, New System.Drawing.Font("Verdana", 11.25!))
        Me.KmMenuSkinner1.SetMenuFontColor(Me.mnuFormatFont, System.Drawing.Color.MidnightBlue)
        Me.KmMenuSkinner1.SetMenuIconStyle(Me.mnuFormatFont, CType(6, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle))
        Me.KmMenuSkinner1.SetMenuItemImageList(Me.mnuFormatFont, Me.ImageList1)
        Me.KmMenuSkinner1.SetMenuStyle(Me.mnuFormatFont, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles))
        Me.mnuFormatFont.OwnerDraw = True
        Me.KmMenuSkinner1.SetShadowUnderMBMItem(Me.mnuFormatFont, True)
        Me.KmMenuSkinner1.SetSideBarLeftColor(Me.mnuFormatFont, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.KmMenuSkinner1.SetSideBarRightColor(Me.mnuFormatFont, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.mnuFormatFont.Text = "&Font"
        '
        'mnuFormatBold
        '
        Me.KmMenuSkinner1.SetBackColor(Me.mnuFormatBold, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetBackColorGradientMode(Me.mnuFormatBold, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        Me.KmMenuSkinner1.SetBackColorStyle(Me.mnuFormatBold, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles))
        Me.KmMenuSkinner1.SetBarColor(Me.mnuFormatBold, System.Drawing.Color.CornflowerBlue)
        Me.KmMenuSkinner1.SetBorderColor(Me.mnuFormatBold, System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(193, Byte), Integer)))
        Me.KmMenuSkinner1.SetCheckBoxBackColor(Me.mnuFormatBold, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetCheckBoxHiLiteColor(Me.mnuFormatBold, System.Drawing.Color.LightSkyBlue)
        Me.KmMenuSkinner1.SetGradientBackColorLeft(Me.mnuFormatBold, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetGradientBackColorRight(Me.mnuFormatBold, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetHiLiteColor(Me.mnuFormatBold, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetHiLiteFont(Me.mnuFormatBold, New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World))
        Me.KmMenuSkinner1.SetHiLiteFontColor(Me.mnuFormatBold, System.Drawing.Color.Black)
        Me.KmMenuSkinner1.SetImageIndex(Me.mnuFormatBold, 10)
        Me.mnuFormatBold.Index = 1
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor1(Me.mnuFormatBold, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor2(Me.mnuFormatBold, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor1(Me.mnuFormatBold, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor2(Me.mnuFormatBold, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMenuBarItemFillStyle(Me.mnuFormatBold, CType(1, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles))
        Me.KmMenuSkinner1.SetMenuBarMenuItemShadowColor(Me.mnuFormatBold, System.Drawing.Color.Gray)
        Me.KmMenuSkinner1.SetMenuFont(Me.mnuFormatBold, New System.Drawing.Font("Verdana", 11.25!))
        Me.KmMenuSkinner1.SetMenuFontColor(Me.mnuFormatBold, System.Drawing.Color.MidnightBlue)
        Me.KmMenuSkinner1.SetMenuIconStyle(Me.mnuFormatBold, CType(6, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle))
        Me.KmMenuSkinner1.SetMenuItemImageList(Me.mnuFormatBold, Me.ImageList1)
        Me.KmMenuSkinner1.SetMenuStyle(Me.mnuFormatBold, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles))
        Me.mnuFormatBold.OwnerDraw = True
        Me.KmMenuSkinner1.SetShadowUnderMBMItem(Me.mnuFormatBold, True)
        Me.KmMenuSkinner1.SetSideBarLeftColor(Me.mnuFormatBold, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.KmMenuSkinner1.SetSideBarRightColor(Me.mnuFormatBold, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.mnuFormatBold.Text = "&Bold"
        '
        'mnuFormatItalic
        '
        Me.KmMenuSkinner1.SetBackColor(Me.mnuFormatItalic, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetBackColorGradientMode(Me.mnuFormatItalic, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        Me.KmMenuSkinner1.SetBackColorStyle(Me.mnuFormatItalic, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles))
        Me.KmMenuSkinner1.SetBarColor(Me.mnuFormatItalic, System.Drawing.Color.CornflowerBlue)
        Me.KmMenuSkinner1.SetBorderColor(Me.mnuFormatItalic, System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(193, Byte), Integer)))
        Me.KmMenuSkinner1.SetCheckBoxBackColor(Me.mnuFormatItalic, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetCheckBoxHiLiteColor(Me.mnuFormatItalic, System.Drawing.Color.LightSkyBlue)
        Me.KmMenuSkinner1.SetGradientBackColorLeft(Me.mnuFormatItalic, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetGradientBackColorRight(Me.mnuFormatItalic, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetHiLiteColor(Me.mnuFormatItalic, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetHiLiteFont(Me.mnuFormatItalic, New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World))
        Me.KmMenuSkinner1.SetHiLiteFontColor(Me.mnuFormatItalic, System.Drawing.Color.Black)
        Me.KmMenuSkinner1.SetImageIndex(Me.mnuFormatItalic, 11)
        Me.mnuFormatItalic.Index = 2
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor1(Me.mnuFormatItalic, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor2(Me.mnuFormatItalic, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor1(Me.mnuFormatItalic, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor2(Me.mnuFormatItalic, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMenuBarItemFillStyle(Me.mnuFormatItalic, CType(1, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles))
        Me.KmMenuSkinner1.SetMenuBarMenuItemShadowColor(Me.mnuFormatItalic, System.Drawing.Color.Gray)
        Me.KmMenuSkinner1.SetMenuFont(Me.mnuFormatItalic, New System.Drawing.Font("Verdana", 11.25!))
        Me.KmMenuSkinner1.SetMenuFontColor(Me.mnuFormatItalic, System.Drawing.Color.MidnightBlue)
        Me.KmMenuSkinner1.SetMenuIconStyle(Me.mnuFormatItalic, CType(6, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle))
        Me.KmMenuSkinner1.SetMenuItemImageList(Me.mnuFormatItalic, Me.ImageList1)
        Me.KmMenuSkinner1.SetMenuStyle(Me.mnuFormatItalic, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles))
        Me.mnuFormatItalic.OwnerDraw = True
        Me.KmMenuSkinner1.SetShadowUnderMBMItem(Me.mnuFormatItalic, True)
        Me.KmMenuSkinner1.SetSideBarLeftColor(Me.mnuFormatItalic, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.KmMenuSkinner1.SetSideBarRightColor(Me.mnuFormatItalic, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.mnuFormatItalic.Text = "&Italic"
        '
        'mnuFormatUnderlin
        '
        Me.KmMenuSkinner1.SetBackColor(Me.mnuFormatUnderlin, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetBackColorGradientMode(Me.mnuFormatUnderlin, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        Me.KmMenuSkinner1.SetBackColorStyle(Me.mnuFormatUnderlin, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles))
        Me.KmMenuSkinner1.SetBarColor(Me.mnuFormatUnderlin, System.Drawing.Color.CornflowerBlue)
        Me.KmMenuSkinner1.SetBorderColor(Me.mnuFormatUnderlin, System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(193, Byte), Integer)))
        Me.KmMenuSkinner1.SetCheckBoxBackColor(Me.mnuFormatUnderlin, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetCheckBoxHiLiteColor(Me.mnuFormatUnderlin, System.Drawing.Color.LightSkyBlue)
        Me.KmMenuSkinner1.SetGradientBackColorLeft(Me.mnuFormatUnderlin, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetGradientBackColorRight(Me.mnuFormatUnderlin, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetHiLiteColor(Me.mnuFormatUnderlin, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetHiLiteFont(Me.mnuFormatUnderlin, New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World))
        Me.KmMenuSkinner1.SetHiLiteFontColor(Me.mnuFormatUnderlin, System.Drawing.Color.Black)
        Me.KmMenuSkinner1.SetImageIndex(Me.mnuFormatUnderlin, 12)
        Me.mnuFormatUnderlin.Index = 3
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor1(Me.mnuFormatUnderlin, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor2(Me.mnuFormatUnderlin, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor1(Me.mnuFormatUnderlin, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor2(Me.mnuFormatUnderlin, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMenuBarItemFillStyle(Me.mnuFormatUnderlin, CType(1, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles))
        Me.KmMenuSkinner1.SetMenuBarMenuItemShadowColor(Me.mnuFormatUnderlin, System.Drawing.Color.Gray)
        Me.KmMenuSkinner1.SetMenuFont(Me.mnuFormatUnderlin, New System.Drawing.Font("Verdana", 11.25!))
        Me.KmMenuSkinner1.SetMenuFontColor(Me.mnuFormatUnderlin, System.Drawing.Color.MidnightBlue)
        Me.KmMenuSkinner1.SetMenuIconStyle(Me.mnuFormatUnderlin, CType(6, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle))
        Me.KmMenuSkinner1.SetMenuItemImageList(Me.mnuFormatUnderlin, Me.ImageList1)
        Me.KmMenuSkinner1.SetMenuStyle(Me.mnuFormatUnderlin, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles))
        Me.mnuFormatUnderlin.OwnerDraw = True
        Me.KmMenuSkinner1.SetShadowUnderMBMItem(Me.mnuFormatUnderlin, True)
        Me.KmMenuSkinner1.SetSideBarLeftColor(Me.mnuFormatUnderlin, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.KmMenuSkinner1.SetSideBarRightColor(Me.mnuFormatUnderlin, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.mnuFormatUnderlin.Text = "&Underline"
        '
        'MenuItem9
        '
        Me.KmMenuSkinner1.SetBackColor(Me.MenuItem9, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetBackColorGradientMode(Me.MenuItem9, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        Me.KmMenuSkinner1.SetBackColorStyle(Me.MenuItem9, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles))
        Me.KmMenuSkinner1.SetBarColor(Me.MenuItem9, System.Drawing.Color.CornflowerBlue)
        Me.KmMenuSkinner1.SetBorderColor(Me.MenuItem9, System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(193, Byte), Integer)))
        Me.KmMenuSkinner1.SetCheckBoxBackColor(Me.MenuItem9, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetCheckBoxHiLiteColor(Me.MenuItem9, System.Drawing.Color.LightSkyBlue)
        Me.KmMenuSkinner1.SetGradientBackColorLeft(Me.MenuItem9, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetGradientBackColorRight(Me.MenuItem9, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetHiLiteColor(Me.MenuItem9, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetHiLiteFont(Me.MenuItem9, New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World))
        Me.KmMenuSkinner1.SetHiLiteFontColor(Me.MenuItem9, System.Drawing.Color.Black)
        Me.MenuItem9.Index = 4
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor1(Me.MenuItem9, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuHiLiteColor2(Me.MenuItem9, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor1(Me.MenuItem9, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor2(Me.MenuItem9, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetMenuBarItemFillStyle(Me.MenuItem9, CType(1, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles))
        Me.KmMenuSkinner1.SetMenuBarMenuItemShadowColor(Me.MenuItem9, System.Drawing.Color.Gray)
        Me.KmMenuSkinner1.SetMenuFont(Me.MenuItem9, New System.Drawing.Font("Verdana", 11.25!))
        Me.KmMenuSkinner1.SetMenuFontColor(Me.MenuItem9, System.Drawing.Color.MidnightBlue)
        Me.KmMenuSkinner1.SetMenuIconStyle(Me.MenuItem9, CType(6, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle))
        Me.KmMenuSkinner1.SetMenuItemImageList(Me.MenuItem9, Me.ImageList1)
        Me.KmMenuSkinner1.SetMenuStyle(Me.MenuItem9, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles))
        Me.MenuItem9.OwnerDraw = True
        Me.KmMenuSkinner1.SetShadowUnderMBMItem(Me.MenuItem9, True)
        Me.KmMenuSkinner1.SetSideBarLeftColor(Me.MenuItem9, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.KmMenuSkinner1.SetSideBarRightColor(Me.MenuItem9, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
        Me.MenuItem9.Text = "-"
        '
        'mnuFormatBullets
        '
        Me.KmMenuSkinner1.SetBackColor(Me.mnuFormatBullets, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetBackColorGradientMode(Me.mnuFormatBullets, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        Me.KmMenuSkinner1.SetBackColorStyle(Me.mnuFormatBullets, CType(0, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles))
        Me.KmMenuSkinner1.SetBarColor(Me.mnuFormatBullets, System.Drawing.Color.CornflowerBlue)
        Me.KmMenuSkinner1.SetBorderColor(Me.mnuFormatBullets, System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(193, Byte), Integer)))
        Me.KmMenuSkinner1.SetCheckBoxBackColor(Me.mnuFormatBullets, System.Drawing.Color.White)
        Me.KmMenuSkinner1.SetCheckBoxHiLiteColor(Me.mnuFormatBullets, System.Drawing.Color.LightSkyBlue)
    End Sub 'InitializeComponentPart2

#End Region

End Class
