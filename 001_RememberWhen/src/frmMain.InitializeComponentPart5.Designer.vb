Option Strict Off
Option Explicit On
Imports KMMenuDesignerComponent
Imports NetSpell

Partial Public Class frmMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
		Me.btnCut.Size = New System.Drawing.Size(24, 24)
		Me.btnCut.TabIndex = 7
		Me.btnFind.BackColor = System.Drawing.Color.Transparent
		Me.btnFind.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnFind.Image = CType(resources.GetObject("btnFind.Image"), System.Drawing.Image)
		Me.btnFind.ImageAlign = System.Drawing.ContentAlignment.BottomRight
		Me.btnFind.Location = New System.Drawing.Point(150, 4)
		Me.btnFind.Name = "btnFind"
		Me.btnFind.Size = New System.Drawing.Size(24, 24)
		Me.btnFind.TabIndex = 6
		Me.btnSave.BackColor = System.Drawing.Color.Transparent
		Me.btnSave.Enabled = False
		Me.btnSave.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
		Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.BottomRight
		Me.btnSave.Location = New System.Drawing.Point(52, 4)
		Me.btnSave.Name = "btnSave"
		Me.btnSave.Size = New System.Drawing.Size(24, 24)
		Me.btnSave.TabIndex = 3
		Me.btnOpen.BackColor = System.Drawing.Color.Transparent
		Me.btnOpen.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnOpen.Image = CType(resources.GetObject("btnOpen.Image"), System.Drawing.Image)
		Me.btnOpen.ImageAlign = System.Drawing.ContentAlignment.BottomRight
		Me.btnOpen.Location = New System.Drawing.Point(28, 4)
		Me.btnOpen.Name = "btnOpen"
		Me.btnOpen.Size = New System.Drawing.Size(24, 24)
		Me.btnOpen.TabIndex = 2
		Me.btnNew.BackColor = System.Drawing.Color.Transparent
		Me.btnNew.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnNew.Image = CType(resources.GetObject("btnNew.Image"), System.Drawing.Image)
		Me.btnNew.ImageAlign = System.Drawing.ContentAlignment.BottomRight
		Me.btnNew.Location = New System.Drawing.Point(4, 4)
		Me.btnNew.Name = "btnNew"
		Me.btnNew.Size = New System.Drawing.Size(24, 24)
		Me.btnNew.TabIndex = 1
		Me.Panel3.Controls.Add(Me.Label2)
		Me.Panel3.Controls.Add(Me.txtSubject)
		Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
		Me.Panel3.Location = New System.Drawing.Point(0, 28)
		Me.Panel3.Name = "Panel3"
		Me.Panel3.Size = New System.Drawing.Size(552, 34)
		Me.Panel3.TabIndex = 222
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
		Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
		Me.Label2.Location = New System.Drawing.Point(4, 4)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(52, 28)
		Me.Label2.TabIndex = 176
		Me.Label2.Text = "Title:"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.txtSubject.Font = New System.Drawing.Font("Verdana", 11.25!)
		Me.txtSubject.Location = New System.Drawing.Point(60, 4)
		Me.txtSubject.MaxLength = 255
		Me.txtSubject.Name = "txtSubject"
		Me.txtSubject.Size = New System.Drawing.Size(484, 26)
		Me.txtSubject.TabIndex = 175
		Me.txtSubject.Text = ""
		Me.txtInfo.AcceptsTab = True
		Me.txtInfo.AllowDrop = True
		Me.txtInfo.AutoWordSelection = True
		Me.txtInfo.Dock = System.Windows.Forms.DockStyle.Fill
		Me.txtInfo.Font = New System.Drawing.Font("Verdana", 11.25!)
		Me.txtInfo.HideSelection = False
		Me.txtInfo.Location = New System.Drawing.Point(0, 62)
		Me.txtInfo.Name = "txtInfo"
		Me.txtInfo.ShowSelectionMargin = True
		Me.txtInfo.Size = New System.Drawing.Size(552, 483)
		Me.txtInfo.TabIndex = 223
		Me.txtInfo.Text = ""
		Me.OpenFileDialog1.Filter = "Image Files (*.bmp,*.gif,*.jpg)|*.bmp;*.gif;*.jpg||"
		Me.PrintDialog1.Document = Me.PrintDocument1
		Me.PrintDocument1.DocumentName = "Remember When"
		Me.PageSetupDialog1.Document = Me.PrintDocument1
		Me.PageSetupDialog1.MinMargins = New System.Drawing.Printing.Margins(0, 0, 170, 120)
		Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
		Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
		Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
		Me.PrintPreviewDialog1.Document = Me.PrintDocument1
		Me.PrintPreviewDialog1.Enabled = True
		Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
		Me.PrintPreviewDialog1.Location = New System.Drawing.Point(231, 17)
		Me.PrintPreviewDialog1.MinimumSize = New System.Drawing.Size(375, 250)
		Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
		Me.PrintPreviewDialog1.TransparencyKey = System.Drawing.Color.Empty
		Me.PrintPreviewDialog1.Visible = False
		Me.WordDictionary1.DictionaryFolder = "dic"
		Me.Spelling1.AlertComplete = False
		Me.Spelling1.Dictionary = Me.WordDictionary1
		Me.Spelling2.AlertComplete = False
		Me.Spelling2.Dictionary = Me.WordDictionary1
		Me.KmMenuSkinner1.SetBackColor(Me.mnuEditPersonalDic, System.Drawing.Color.White)
		Me.KmMenuSkinner1.SetBackColorGradientMode(Me.mnuEditPersonalDic, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
		Me.KmMenuSkinner1.SetBackColorStyle(Me.mnuEditPersonalDic, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.BackColorStyles.SolidBackColor)
		Me.KmMenuSkinner1.SetBarColor(Me.mnuEditPersonalDic, System.Drawing.Color.CornflowerBlue)
		Me.KmMenuSkinner1.SetBorderColor(Me.mnuEditPersonalDic, System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(193, Byte), Integer)))
		Me.KmMenuSkinner1.SetCheckBoxBackColor(Me.mnuEditPersonalDic, System.Drawing.Color.White)
		Me.KmMenuSkinner1.SetCheckBoxHiLiteColor(Me.mnuEditPersonalDic, System.Drawing.Color.LightSkyBlue)
		Me.KmMenuSkinner1.SetGradientBackColorLeft(Me.mnuEditPersonalDic, System.Drawing.Color.White)
		Me.KmMenuSkinner1.SetGradientBackColorRight(Me.mnuEditPersonalDic, System.Drawing.Color.White)
		Me.KmMenuSkinner1.SetHiLiteColor(Me.mnuEditPersonalDic, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
		Me.KmMenuSkinner1.SetHiLiteFont(Me.mnuEditPersonalDic, New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World))
		Me.KmMenuSkinner1.SetHiLiteFontColor(Me.mnuEditPersonalDic, System.Drawing.Color.Black)
		Me.mnuEditPersonalDic.Index = 2
		Me.KmMenuSkinner1.SetMainMenuHiLiteColor1(Me.mnuEditPersonalDic, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
		Me.KmMenuSkinner1.SetMainMenuHiLiteColor2(Me.mnuEditPersonalDic, System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(236, Byte), Integer)))
		Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor1(Me.mnuEditPersonalDic, System.Drawing.Color.White)
		Me.KmMenuSkinner1.SetMainMenuSelectionGradientColor2(Me.mnuEditPersonalDic, System.Drawing.Color.White)
		Me.KmMenuSkinner1.SetMenuBarItemFillStyle(Me.mnuEditPersonalDic, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuBarItemFillStyles.FillWithGradient)
		Me.KmMenuSkinner1.SetMenuBarMenuItemShadowColor(Me.mnuEditPersonalDic, System.Drawing.Color.Gray)
		Me.KmMenuSkinner1.SetMenuFont(Me.mnuEditPersonalDic, New System.Drawing.Font("Verdana", 11.25!))
		Me.KmMenuSkinner1.SetMenuFontColor(Me.mnuEditPersonalDic, System.Drawing.Color.MidnightBlue)
		Me.KmMenuSkinner1.SetMenuIconStyle(Me.mnuEditPersonalDic, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.IconStyle.SolidBackColorLine)
		Me.KmMenuSkinner1.SetMenuItemImageList(Me.mnuEditPersonalDic, Me.ImageList1)
		Me.KmMenuSkinner1.SetMenuStyle(Me.mnuEditPersonalDic, KMMenuDesignerComponent.KMMenuDesignerComponent.Globals.MenuStyles.Office2000)
		Me.mnuEditPersonalDic.OwnerDraw = True
		Me.KmMenuSkinner1.SetShadowUnderMBMItem(Me.mnuEditPersonalDic, True)
		Me.KmMenuSkinner1.SetSideBarLeftColor(Me.mnuEditPersonalDic, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
		Me.KmMenuSkinner1.SetSideBarRightColor(Me.mnuEditPersonalDic, System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(222, Byte), Integer)))
		Me.mnuEditPersonalDic.Text = "&Edit Personal Dictionary"
		Me.AllowDrop = True
		Me.AutoScaleBaseSize = New System.Drawing.Size(7, 18)
		Me.ClientSize = New System.Drawing.Size(792, 545)
		Me.Controls.Add(Me.txtInfo)
		Me.Controls.Add(Me.Panel3)
		Me.Controls.Add(Me.Panel1)
		Me.Controls.Add(Me.Splitter1)
		Me.Controls.Add(Me.Panel4)
		Me.Font = New System.Drawing.Font("Maiandra GD", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.KeyPreview = True
		Me.Menu = Me.MainMenu1
		Me.Name = "frmMain"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Remember When ..."
		Me.Panel4.ResumeLayout(False)
		Me.Panel11.ResumeLayout(False)
		Me.Panel5.ResumeLayout(False)
		Me.Panel1.ResumeLayout(False)
		Me.Panel3.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
