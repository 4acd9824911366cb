Option Strict Off
Option Explicit On

Partial Public Class frmCalanderView
	Inherits System.Windows.Forms.Form
	
	
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		'NOTE: The following procedure is required by the Windows Form Designer
		'It can be modified using the Windows Form Designer.
		'Do not modify it using the code editor.
		Label27.ForeColor = System.Drawing.Color.Black
		Label27.Location = New System.Drawing.Point(58, 80)
		Label27.Name = "Label27"
		Label27.Size = New System.Drawing.Size(27, 22)
		Label27.TabIndex = 16
		Label27.Tag = "33"
		Label27.Text = "31"
		Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label28.BackColor = System.Drawing.Color.Orange
		Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label28.ForeColor = System.Drawing.Color.Black
		Label28.Location = New System.Drawing.Point(31, 80)
		Label28.Name = "Label28"
		Label28.Size = New System.Drawing.Size(27, 22)
		Label28.TabIndex = 15
		Label28.Tag = "32"
		Label28.Text = "31"
		Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label29.BackColor = System.Drawing.Color.Orange
		Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label29.ForeColor = System.Drawing.Color.Black
		Label29.Location = New System.Drawing.Point(4, 80)
		Label29.Name = "Label29"
		Label29.Size = New System.Drawing.Size(27, 22)
		Label29.TabIndex = 14
		Label29.Tag = "31"
		Label29.Text = "31"
		Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label9.BackColor = System.Drawing.Color.Orange
		Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label9.ForeColor = System.Drawing.Color.Black
		Label9.Location = New System.Drawing.Point(166, 58)
		Label9.Name = "Label9"
		Label9.Size = New System.Drawing.Size(27, 22)
		Label9.TabIndex = 13
		Label9.Tag = "27"
		Label9.Text = "31"
		Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label10.BackColor = System.Drawing.Color.Orange
		Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label10.ForeColor = System.Drawing.Color.Black
		Label10.Location = New System.Drawing.Point(139, 58)
		Label10.Name = "Label10"
		Label10.Size = New System.Drawing.Size(27, 22)
		Label10.TabIndex = 12
		Label10.Tag = "26"
		Label10.Text = "31"
		Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label11.BackColor = System.Drawing.Color.Orange
		Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label11.ForeColor = System.Drawing.Color.Black
		Label11.Location = New System.Drawing.Point(112, 58)
		Label11.Name = "Label11"
		Label11.Size = New System.Drawing.Size(27, 22)
		Label11.TabIndex = 11
		Label11.Tag = "25"
		Label11.Text = "31"
		Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label12.BackColor = System.Drawing.Color.Orange
		Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label12.ForeColor = System.Drawing.Color.Black
		Label12.Location = New System.Drawing.Point(85, 58)
		Label12.Name = "Label12"
		Label12.Size = New System.Drawing.Size(27, 22)
		Label12.TabIndex = 10
		Label12.Tag = "24"
		Label12.Text = "31"
		Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label13.BackColor = System.Drawing.Color.Orange
		Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label13.ForeColor = System.Drawing.Color.Black
		Label13.Location = New System.Drawing.Point(58, 58)
		Label13.Name = "Label13"
		Label13.Size = New System.Drawing.Size(27, 22)
		Label13.TabIndex = 9
		Label13.Tag = "23"
		Label13.Text = "31"
		Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label14.BackColor = System.Drawing.Color.Orange
		Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label14.ForeColor = System.Drawing.Color.Black
		Label14.Location = New System.Drawing.Point(31, 58)
		Label14.Name = "Label14"
		Label14.Size = New System.Drawing.Size(27, 22)
		Label14.TabIndex = 8
		Label14.Tag = "22"
		Label14.Text = "31"
		Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label15.BackColor = System.Drawing.Color.Orange
		Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label15.ForeColor = System.Drawing.Color.Black
		Label15.Location = New System.Drawing.Point(4, 58)
		Label15.Name = "Label15"
		Label15.Size = New System.Drawing.Size(27, 22)
		Label15.TabIndex = 7
		Label15.Tag = "21"
		Label15.Text = "31"
		Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label0107.BackColor = System.Drawing.Color.Orange
		Label0107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label0107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label0107.ForeColor = System.Drawing.Color.Black
		Label0107.Location = New System.Drawing.Point(166, 36)
		Label0107.Name = "Label0107"
		Label0107.Size = New System.Drawing.Size(27, 22)
		Label0107.TabIndex = 6
		Label0107.Tag = "17"
		Label0107.Text = "31"
		Label0107.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label0106.BackColor = System.Drawing.Color.Orange
		Label0106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label0106.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label0106.ForeColor = System.Drawing.Color.Black
		Label0106.Location = New System.Drawing.Point(139, 36)
		Label0106.Name = "Label0106"
		Label0106.Size = New System.Drawing.Size(27, 22)
		Label0106.TabIndex = 5
		Label0106.Tag = "16"
		Label0106.Text = "31"
		Label0106.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label0105.BackColor = System.Drawing.Color.Orange
		Label0105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label0105.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label0105.ForeColor = System.Drawing.Color.Black
		Label0105.Location = New System.Drawing.Point(112, 36)
		Label0105.Name = "Label0105"
		Label0105.Size = New System.Drawing.Size(27, 22)
		Label0105.TabIndex = 4
		Label0105.Tag = "15"
		Label0105.Text = "31"
		Label0105.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label0104.BackColor = System.Drawing.Color.Orange
		Label0104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label0104.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label0104.ForeColor = System.Drawing.Color.Black
		Label0104.Location = New System.Drawing.Point(85, 36)
		Label0104.Name = "Label0104"
		Label0104.Size = New System.Drawing.Size(27, 22)
		Label0104.TabIndex = 3
		Label0104.Tag = "14"
		Label0104.Text = "31"
		Label0104.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label0103.BackColor = System.Drawing.Color.Orange
		Label0103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label0103.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label0103.ForeColor = System.Drawing.Color.Black
		Label0103.Location = New System.Drawing.Point(58, 36)
		Label0103.Name = "Label0103"
		Label0103.Size = New System.Drawing.Size(27, 22)
		Label0103.TabIndex = 2
		Label0103.Tag = "13"
		Label0103.Text = "31"
		Label0103.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label0102.BackColor = System.Drawing.Color.Orange
		Label0102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label0102.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label0102.ForeColor = System.Drawing.Color.Black
		Label0102.Location = New System.Drawing.Point(31, 36)
		Label0102.Name = "Label0102"
		Label0102.Size = New System.Drawing.Size(27, 22)
		Label0102.TabIndex = 1
		Label0102.Tag = "12"
		Label0102.Text = "31"
		Label0102.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label0101.BackColor = System.Drawing.Color.Orange
		Label0101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label0101.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label0101.ForeColor = System.Drawing.Color.Black
		Label0101.Location = New System.Drawing.Point(4, 36)
		Label0101.Name = "Label0101"
		Label0101.Size = New System.Drawing.Size(27, 22)
		Label0101.TabIndex = 0
		Label0101.Tag = "11"
		Label0101.Text = "31"
		Label0101.TextAlign = System.Drawing.ContentAlignment.TopRight
		Panel8.BackColor = System.Drawing.SystemColors.Control
		Panel8.Controls.Add(lblTextThree)
		Panel8.Controls.Add(lblTextTwo)
		Panel8.Controls.Add(lblTextOne)
		Panel8.Controls.Add(lblTextZero)
		Panel8.Controls.Add(Label582)
		Panel8.Controls.Add(lblThree)
		Panel8.Controls.Add(lblTwo)
		Panel8.Controls.Add(lblOne)
		Panel8.Controls.Add(lblZero)
		Panel8.Controls.Add(nudYear)
		Panel8.Controls.Add(btnCancel)
		Panel8.Dock = System.Windows.Forms.DockStyle.Top
		Panel8.Location = New System.Drawing.Point(0, 0)
		Panel8.Name = "Panel8"
		Panel8.Size = New System.Drawing.Size(794, 48)
		Panel8.TabIndex = 823
		lblTextThree.BackColor = System.Drawing.Color.Transparent
		lblTextThree.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
		lblTextThree.ForeColor = System.Drawing.Color.MidnightBlue
		lblTextThree.Location = New System.Drawing.Point(652, 28)
		lblTextThree.Name = "lblTextThree"
		lblTextThree.Size = New System.Drawing.Size(140, 18)
		lblTextThree.TabIndex = 832
		lblTextThree.Text = "3+ Memories"
		lblTextThree.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		lblTextTwo.BackColor = System.Drawing.Color.Transparent
		lblTextTwo.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
		lblTextTwo.ForeColor = System.Drawing.Color.MidnightBlue
		lblTextTwo.Location = New System.Drawing.Point(652, 8)
		lblTextTwo.Name = "lblTextTwo"
		lblTextTwo.Size = New System.Drawing.Size(140, 18)
		lblTextTwo.TabIndex = 831
		lblTextTwo.Text = "2 Memories"
		lblTextTwo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		lblTextOne.BackColor = System.Drawing.Color.Transparent
		lblTextOne.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
		lblTextOne.ForeColor = System.Drawing.Color.MidnightBlue
		lblTextOne.Location = New System.Drawing.Point(480, 28)
		lblTextOne.Name = "lblTextOne"
		lblTextOne.Size = New System.Drawing.Size(140, 18)
		lblTextOne.TabIndex = 830
		lblTextOne.Text = "1 Memory"
		lblTextOne.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		lblTextZero.BackColor = System.Drawing.Color.Transparent
		lblTextZero.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
		lblTextZero.ForeColor = System.Drawing.Color.MidnightBlue
		lblTextZero.Location = New System.Drawing.Point(480, 8)
		lblTextZero.Name = "lblTextZero"
		lblTextZero.Size = New System.Drawing.Size(140, 18)
		lblTextZero.TabIndex = 829
		lblTextZero.Text = "No Memories"
		lblTextZero.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Label582.BackColor = System.Drawing.Color.Transparent
		Label582.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
		Label582.ForeColor = System.Drawing.Color.MidnightBlue
		Label582.Location = New System.Drawing.Point(304, 12)
		Label582.Name = "Label582"
		Label582.Size = New System.Drawing.Size(52, 24)
		Label582.TabIndex = 828
		Label582.Text = "Year"
		Label582.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		lblThree.BackColor = System.Drawing.Color.Orange
		lblThree.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		lblThree.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblThree.ForeColor = System.Drawing.Color.Black
		lblThree.Location = New System.Drawing.Point(620, 24)
		lblThree.Name = "lblThree"
		lblThree.Size = New System.Drawing.Size(27, 22)
		lblThree.TabIndex = 827
		lblThree.Tag = ""
		lblThree.TextAlign = System.Drawing.ContentAlignment.TopRight
		lblTwo.BackColor = System.Drawing.Color.Orange
		lblTwo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		lblTwo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblTwo.ForeColor = System.Drawing.Color.Black
		lblTwo.Location = New System.Drawing.Point(620, 4)
		lblTwo.Name = "lblTwo"
		lblTwo.Size = New System.Drawing.Size(27, 22)
		lblTwo.TabIndex = 826
		lblTwo.Tag = ""
		lblTwo.TextAlign = System.Drawing.ContentAlignment.TopRight
		lblOne.BackColor = System.Drawing.Color.Orange
		lblOne.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		lblOne.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblOne.ForeColor = System.Drawing.Color.Black
		lblOne.Location = New System.Drawing.Point(448, 24)
		lblOne.Name = "lblOne"
		lblOne.Size = New System.Drawing.Size(27, 22)
		lblOne.TabIndex = 825
		lblOne.Tag = ""
		lblOne.TextAlign = System.Drawing.ContentAlignment.TopRight
		lblZero.BackColor = System.Drawing.Color.Orange
		lblZero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		lblZero.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		lblZero.ForeColor = System.Drawing.Color.Black
		lblZero.Location = New System.Drawing.Point(448, 4)
		lblZero.Name = "lblZero"
		lblZero.Size = New System.Drawing.Size(27, 22)
		lblZero.TabIndex = 824
		lblZero.Tag = ""
		lblZero.TextAlign = System.Drawing.ContentAlignment.TopRight
		nudYear.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
		nudYear.ForeColor = System.Drawing.Color.MidnightBlue
		nudYear.Location = New System.Drawing.Point(360, 12)
		nudYear.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
		nudYear.Minimum = New Decimal(New Integer() {1000, 0, 0, 0})
		nudYear.Name = "nudYear"
		nudYear.Size = New System.Drawing.Size(76, 26)
		nudYear.TabIndex = 823
		nudYear.Value = New Decimal(New Integer() {2005, 0, 0, 0})
		btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
		btnCancel.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
		btnCancel.ForeColor = System.Drawing.Color.MidnightBlue
		btnCancel.Location = New System.Drawing.Point(20, 8)
		btnCancel.Name = "btnCancel"
		btnCancel.Size = New System.Drawing.Size(104, 32)
		btnCancel.TabIndex = 822
		btnCancel.Text = "&Done"
		'
		'grpFebruary
		'
		grpFebruary.BackColor = System.Drawing.SystemColors.Control
		grpFebruary.CausesValidation = False
		grpFebruary.Controls.Add(Label1)
		grpFebruary.Controls.Add(Label44)
		grpFebruary.Controls.Add(Label45)
		grpFebruary.Controls.Add(Label46)
		grpFebruary.Controls.Add(Label47)
		grpFebruary.Controls.Add(Label48)
		grpFebruary.Controls.Add(Label49)
		grpFebruary.Controls.Add(Label50)
		grpFebruary.Controls.Add(Label51)
		grpFebruary.Controls.Add(Label52)
		grpFebruary.Controls.Add(Label53)
		grpFebruary.Controls.Add(Label54)
		grpFebruary.Controls.Add(Label55)
		grpFebruary.Controls.Add(Label56)
		grpFebruary.Controls.Add(Label57)
		grpFebruary.Controls.Add(Label58)
		grpFebruary.Controls.Add(Label59)
		grpFebruary.Controls.Add(Label60)
		grpFebruary.Controls.Add(Label61)
		grpFebruary.Controls.Add(Label62)
		grpFebruary.Controls.Add(Label63)
		grpFebruary.Controls.Add(Label64)
		grpFebruary.Controls.Add(Label65)
		grpFebruary.Controls.Add(Label66)
		grpFebruary.Controls.Add(Label67)
		grpFebruary.Controls.Add(Label68)
		grpFebruary.Controls.Add(Label69)
		grpFebruary.Controls.Add(Label70)
		grpFebruary.Controls.Add(Label71)
		grpFebruary.Controls.Add(Label72)
		grpFebruary.Controls.Add(Label73)
		grpFebruary.Controls.Add(Label74)
		grpFebruary.Controls.Add(Label75)
		grpFebruary.Controls.Add(Label76)
		grpFebruary.Controls.Add(Label77)
		grpFebruary.Controls.Add(Label78)
		grpFebruary.Controls.Add(Label79)
		grpFebruary.Controls.Add(Label80)
		grpFebruary.Controls.Add(Label81)
		grpFebruary.Controls.Add(Label82)
		grpFebruary.Controls.Add(Label83)
		grpFebruary.Controls.Add(Label84)
		grpFebruary.Controls.Add(Label85)
		grpFebruary.Controls.Add(Label86)
		grpFebruary.Controls.Add(Label87)
		grpFebruary.Controls.Add(Label88)
		grpFebruary.Controls.Add(Label89)
		grpFebruary.Controls.Add(Label90)
		grpFebruary.Controls.Add(Label91)
		grpFebruary.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
		grpFebruary.ForeColor = System.Drawing.Color.MidnightBlue
		grpFebruary.Location = New System.Drawing.Point(200, 48)
		grpFebruary.Name = "grpFebruary"
		grpFebruary.Size = New System.Drawing.Size(198, 172)
		grpFebruary.TabIndex = 824
		grpFebruary.TabStop = False
		grpFebruary.Text = "February"
		Label1.BackColor = System.Drawing.Color.LightSteelBlue
		Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label1.ForeColor = System.Drawing.Color.MidnightBlue
		Label1.Location = New System.Drawing.Point(166, 24)
		Label1.Name = "Label1"
		Label1.Size = New System.Drawing.Size(27, 12)
		Label1.TabIndex = 48
		Label1.Tag = ""
		Label1.Text = "S"
		Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Label44.BackColor = System.Drawing.Color.LightSteelBlue
		Label44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label44.ForeColor = System.Drawing.Color.MidnightBlue
		Label44.Location = New System.Drawing.Point(139, 24)
		Label44.Name = "Label44"
		Label44.Size = New System.Drawing.Size(27, 12)
		Label44.TabIndex = 47
		Label44.Tag = ""
		Label44.Text = "F"
		Label44.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Label45.BackColor = System.Drawing.Color.LightSteelBlue
		Label45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label45.ForeColor = System.Drawing.Color.MidnightBlue
		Label45.Location = New System.Drawing.Point(112, 24)
		Label45.Name = "Label45"
		Label45.Size = New System.Drawing.Size(27, 12)
		Label45.TabIndex = 46
		Label45.Tag = ""
		Label45.Text = "T"
		Label45.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Label46.BackColor = System.Drawing.Color.LightSteelBlue
		Label46.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label46.ForeColor = System.Drawing.Color.MidnightBlue
		Label46.Location = New System.Drawing.Point(85, 24)
		Label46.Name = "Label46"
		Label46.Size = New System.Drawing.Size(27, 12)
		Label46.TabIndex = 45
		Label46.Tag = ""
		Label46.Text = "W"
		Label46.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Label47.BackColor = System.Drawing.Color.LightSteelBlue
		Label47.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label47.ForeColor = System.Drawing.Color.MidnightBlue
		Label47.Location = New System.Drawing.Point(58, 24)
		Label47.Name = "Label47"
		Label47.Size = New System.Drawing.Size(27, 12)
		Label47.TabIndex = 44
		Label47.Tag = ""
		Label47.Text = "T"
		Label47.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Label48.BackColor = System.Drawing.Color.LightSteelBlue
		Label48.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label48.ForeColor = System.Drawing.Color.MidnightBlue
		Label48.Location = New System.Drawing.Point(31, 24)
		Label48.Name = "Label48"
		Label48.Size = New System.Drawing.Size(27, 12)
		Label48.TabIndex = 43
		Label48.Tag = ""
		Label48.Text = "M"
		Label48.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Label49.BackColor = System.Drawing.Color.LightSteelBlue
		Label49.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label49.ForeColor = System.Drawing.Color.MidnightBlue
		Label49.Location = New System.Drawing.Point(4, 24)
		Label49.Name = "Label49"
		Label49.Size = New System.Drawing.Size(27, 12)
		Label49.TabIndex = 42
		Label49.Tag = ""
		Label49.Text = "S"
		Label49.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Label50.BackColor = System.Drawing.Color.Orange
		Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label50.ForeColor = System.Drawing.Color.Black
		Label50.Location = New System.Drawing.Point(166, 146)
		Label50.Name = "Label50"
		Label50.Size = New System.Drawing.Size(27, 22)
		Label50.TabIndex = 41
		Label50.Tag = "67"
		Label50.Text = "31"
		Label50.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label51.BackColor = System.Drawing.Color.Orange
		Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label51.ForeColor = System.Drawing.Color.Black
		Label51.Location = New System.Drawing.Point(139, 146)
		Label51.Name = "Label51"
		Label51.Size = New System.Drawing.Size(27, 22)
		Label51.TabIndex = 40
		Label51.Tag = "66"
		Label51.Text = "31"
		Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label52.BackColor = System.Drawing.Color.Orange
		Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label52.ForeColor = System.Drawing.Color.Black
		Label52.Location = New System.Drawing.Point(112, 146)
		Label52.Name = "Label52"
		Label52.Size = New System.Drawing.Size(27, 22)
		Label52.TabIndex = 39
		Label52.Tag = "65"
		Label52.Text = "31"
		Label52.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label53.BackColor = System.Drawing.Color.Orange
		Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label53.ForeColor = System.Drawing.Color.Black
		Label53.Location = New System.Drawing.Point(85, 146)
		Label53.Name = "Label53"
		Label53.Size = New System.Drawing.Size(27, 22)
		Label53.TabIndex = 38
		Label53.Tag = "64"
		Label53.Text = "31"
		Label53.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label54.BackColor = System.Drawing.Color.Orange
		Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label54.ForeColor = System.Drawing.Color.Black
		Label54.Location = New System.Drawing.Point(58, 146)
		Label54.Name = "Label54"
		Label54.Size = New System.Drawing.Size(27, 22)
		Label54.TabIndex = 37
		Label54.Tag = "63"
		Label54.Text = "31"
		Label54.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label55.BackColor = System.Drawing.Color.Orange
		Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label55.ForeColor = System.Drawing.Color.Black
		Label55.Location = New System.Drawing.Point(31, 146)
		Label55.Name = "Label55"
		Label55.Size = New System.Drawing.Size(27, 22)
		Label55.TabIndex = 36
		Label55.Tag = "62"
		Label55.Text = "31"
		Label55.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label56.BackColor = System.Drawing.Color.Orange
		Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label56.ForeColor = System.Drawing.Color.Black
		Label56.Location = New System.Drawing.Point(4, 146)
		Label56.Name = "Label56"
		Label56.Size = New System.Drawing.Size(27, 22)
		Label56.TabIndex = 35
		Label56.Tag = "61"
		Label56.Text = "31"
		Label56.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label57.BackColor = System.Drawing.Color.Orange
		Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label57.ForeColor = System.Drawing.Color.Black
		Label57.Location = New System.Drawing.Point(166, 124)
		Label57.Name = "Label57"
		Label57.Size = New System.Drawing.Size(27, 22)
		Label57.TabIndex = 34
		Label57.Tag = "57"
		Label57.Text = "31"
		Label57.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label58.BackColor = System.Drawing.Color.Orange
		Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label58.ForeColor = System.Drawing.Color.Black
		Label58.Location = New System.Drawing.Point(139, 124)
		Label58.Name = "Label58"
		Label58.Size = New System.Drawing.Size(27, 22)
		Label58.TabIndex = 33
		Label58.Tag = "56"
		Label58.Text = "31"
		Label58.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label59.BackColor = System.Drawing.Color.Orange
		Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label59.ForeColor = System.Drawing.Color.Black
		Label59.Location = New System.Drawing.Point(112, 124)
		Label59.Name = "Label59"
		Label59.Size = New System.Drawing.Size(27, 22)
		Label59.TabIndex = 32
		Label59.Tag = "55"
		Label59.Text = "31"
		Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label60.BackColor = System.Drawing.Color.Orange
		Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label60.ForeColor = System.Drawing.Color.Black
		Label60.Location = New System.Drawing.Point(85, 124)
		Label60.Name = "Label60"
		Label60.Size = New System.Drawing.Size(27, 22)
		Label60.TabIndex = 31
		Label60.Tag = "54"
		Label60.Text = "31"
		Label60.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label61.BackColor = System.Drawing.Color.Orange
		Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label61.ForeColor = System.Drawing.Color.Black
		Label61.Location = New System.Drawing.Point(58, 124)
		Label61.Name = "Label61"
		Label61.Size = New System.Drawing.Size(27, 22)
		Label61.TabIndex = 30
		Label61.Tag = "53"
		Label61.Text = "31"
		Label61.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label62.BackColor = System.Drawing.Color.Orange
		Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label62.ForeColor = System.Drawing.Color.Black
		Label62.Location = New System.Drawing.Point(31, 124)
		Label62.Name = "Label62"
		Label62.Size = New System.Drawing.Size(27, 22)
		Label62.TabIndex = 29
		Label62.Tag = "52"
		Label62.Text = "31"
		Label62.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label63.BackColor = System.Drawing.Color.Orange
		Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label63.ForeColor = System.Drawing.Color.Black
		Label63.Location = New System.Drawing.Point(4, 124)
		Label63.Name = "Label63"
		Label63.Size = New System.Drawing.Size(27, 22)
		Label63.TabIndex = 28
		Label63.Tag = "51"
		Label63.Text = "31"
		Label63.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label64.BackColor = System.Drawing.Color.Orange
		Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label64.ForeColor = System.Drawing.Color.Black
		Label64.Location = New System.Drawing.Point(166, 102)
		Label64.Name = "Label64"
		Label64.Size = New System.Drawing.Size(27, 22)
		Label64.TabIndex = 27
		Label64.Tag = "47"
		Label64.Text = "31"
		Label64.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label65.BackColor = System.Drawing.Color.Orange
		Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label65.ForeColor = System.Drawing.Color.Black
		Label65.Location = New System.Drawing.Point(139, 102)
		Label65.Name = "Label65"
		Label65.Size = New System.Drawing.Size(27, 22)
		Label65.TabIndex = 26
		Label65.Tag = "46"
		Label65.Text = "31"
		Label65.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label66.BackColor = System.Drawing.Color.Orange
		Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label66.ForeColor = System.Drawing.Color.Black
		Label66.Location = New System.Drawing.Point(112, 102)
		Label66.Name = "Label66"
		Label66.Size = New System.Drawing.Size(27, 22)
		Label66.TabIndex = 25
		Label66.Tag = "45"
		Label66.Text = "31"
		Label66.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label67.BackColor = System.Drawing.Color.Orange
		Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label67.ForeColor = System.Drawing.Color.Black
		Label67.Location = New System.Drawing.Point(85, 102)
		Label67.Name = "Label67"
		Label67.Size = New System.Drawing.Size(27, 22)
		Label67.TabIndex = 24
		Label67.Tag = "44"
		Label67.Text = "31"
		Label67.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label68.BackColor = System.Drawing.Color.Orange
		Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label68.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label68.ForeColor = System.Drawing.Color.Black
		Label68.Location = New System.Drawing.Point(58, 102)
		Label68.Name = "Label68"
		Label68.Size = New System.Drawing.Size(27, 22)
		Label68.TabIndex = 23
		Label68.Tag = "43"
		Label68.Text = "31"
		Label68.TextAlign = System.Drawing.ContentAlignment.TopRight
		Label69.BackColor = System.Drawing.Color.Orange
		Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label69.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label69.ForeColor = System.Drawing.Color.Black
		Label69.Location = New System.Drawing.Point(31, 102)
	End Sub
#End Region 
End Class
