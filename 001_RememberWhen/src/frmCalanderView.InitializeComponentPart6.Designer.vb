Partial Public Class frmCalanderView
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Label235.ForeColor = System.Drawing.Color.Black
        Label235.Location = New System.Drawing.Point(85, 36)
        Label235.Name = "Label235"
        Label235.Size = New System.Drawing.Size(27, 22)
        Label235.TabIndex = 3
        Label235.Tag = "14"
        Label235.Text = "31"
        Label235.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label236.BackColor = System.Drawing.Color.Orange
        Label236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label236.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label236.ForeColor = System.Drawing.Color.Black
        Label236.Location = New System.Drawing.Point(58, 36)
        Label236.Name = "Label236"
        Label236.Size = New System.Drawing.Size(27, 22)
        Label236.TabIndex = 2
        Label236.Tag = "13"
        Label236.Text = "31"
        Label236.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label237.BackColor = System.Drawing.Color.Orange
        Label237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label237.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label237.ForeColor = System.Drawing.Color.Black
        Label237.Location = New System.Drawing.Point(31, 36)
        Label237.Name = "Label237"
        Label237.Size = New System.Drawing.Size(27, 22)
        Label237.TabIndex = 1
        Label237.Tag = "12"
        Label237.Text = "31"
        Label237.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label238.BackColor = System.Drawing.Color.Orange
        Label238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label238.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label238.ForeColor = System.Drawing.Color.Black
        Label238.Location = New System.Drawing.Point(4, 36)
        Label238.Name = "Label238"
        Label238.Size = New System.Drawing.Size(27, 22)
        Label238.TabIndex = 0
        Label238.Tag = "11"
        Label238.Text = "31"
        Label238.TextAlign = System.Drawing.ContentAlignment.TopRight
        grpJuly.BackColor = System.Drawing.SystemColors.Control
        grpJuly.Controls.Add(Label239)
        grpJuly.Controls.Add(Label240)
        grpJuly.Controls.Add(Label241)
        grpJuly.Controls.Add(Label242)
        grpJuly.Controls.Add(Label243)
        grpJuly.Controls.Add(Label244)
        grpJuly.Controls.Add(Label245)
        grpJuly.Controls.Add(Label246)
        grpJuly.Controls.Add(Label247)
        grpJuly.Controls.Add(Label248)
        grpJuly.Controls.Add(Label249)
        grpJuly.Controls.Add(Label250)
        grpJuly.Controls.Add(Label251)
        grpJuly.Controls.Add(Label252)
        grpJuly.Controls.Add(Label253)
        grpJuly.Controls.Add(Label254)
        grpJuly.Controls.Add(Label255)
        grpJuly.Controls.Add(Label256)
        grpJuly.Controls.Add(Label257)
        grpJuly.Controls.Add(Label258)
        grpJuly.Controls.Add(Label259)
        grpJuly.Controls.Add(Label260)
        grpJuly.Controls.Add(Label261)
        grpJuly.Controls.Add(Label262)
        grpJuly.Controls.Add(Label263)
        grpJuly.Controls.Add(Label264)
        grpJuly.Controls.Add(Label265)
        grpJuly.Controls.Add(Label266)
        grpJuly.Controls.Add(Label267)
        grpJuly.Controls.Add(Label268)
        grpJuly.Controls.Add(Label269)
        grpJuly.Controls.Add(Label270)
        grpJuly.Controls.Add(Label271)
        grpJuly.Controls.Add(Label272)
        grpJuly.Controls.Add(Label273)
        grpJuly.Controls.Add(Label274)
        grpJuly.Controls.Add(Label275)
        grpJuly.Controls.Add(Label276)
        grpJuly.Controls.Add(Label277)
        grpJuly.Controls.Add(Label278)
        grpJuly.Controls.Add(Label279)
        grpJuly.Controls.Add(Label280)
        grpJuly.Controls.Add(Label281)
        grpJuly.Controls.Add(Label282)
        grpJuly.Controls.Add(Label283)
        grpJuly.Controls.Add(Label284)
        grpJuly.Controls.Add(Label285)
        grpJuly.Controls.Add(Label286)
        grpJuly.Controls.Add(Label287)
        grpJuly.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        grpJuly.ForeColor = System.Drawing.Color.MidnightBlue
        grpJuly.Location = New System.Drawing.Point(396, 220)
        grpJuly.Name = "grpJuly"
        grpJuly.Size = New System.Drawing.Size(198, 172)
        grpJuly.TabIndex = 829
        grpJuly.TabStop = False
        grpJuly.Text = "July"
        Label239.BackColor = System.Drawing.Color.LightSteelBlue
        Label239.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label239.ForeColor = System.Drawing.Color.MidnightBlue
        Label239.Location = New System.Drawing.Point(166, 24)
        Label239.Name = "Label239"
        Label239.Size = New System.Drawing.Size(27, 12)
        Label239.TabIndex = 48
        Label239.Tag = ""
        Label239.Text = "S"
        Label239.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label240.BackColor = System.Drawing.Color.LightSteelBlue
        Label240.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label240.ForeColor = System.Drawing.Color.MidnightBlue
        Label240.Location = New System.Drawing.Point(139, 24)
        Label240.Name = "Label240"
        Label240.Size = New System.Drawing.Size(27, 12)
        Label240.TabIndex = 47
        Label240.Tag = ""
        Label240.Text = "F"
        Label240.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label241.BackColor = System.Drawing.Color.LightSteelBlue
        Label241.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label241.ForeColor = System.Drawing.Color.MidnightBlue
        Label241.Location = New System.Drawing.Point(112, 24)
        Label241.Name = "Label241"
        Label241.Size = New System.Drawing.Size(27, 12)
        Label241.TabIndex = 46
        Label241.Tag = ""
        Label241.Text = "T"
        Label241.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label242.BackColor = System.Drawing.Color.LightSteelBlue
        Label242.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label242.ForeColor = System.Drawing.Color.MidnightBlue
        Label242.Location = New System.Drawing.Point(85, 24)
        Label242.Name = "Label242"
        Label242.Size = New System.Drawing.Size(27, 12)
        Label242.TabIndex = 45
        Label242.Tag = ""
        Label242.Text = "W"
        Label242.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label243.BackColor = System.Drawing.Color.LightSteelBlue
        Label243.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label243.ForeColor = System.Drawing.Color.MidnightBlue
        Label243.Location = New System.Drawing.Point(58, 24)
        Label243.Name = "Label243"
        Label243.Size = New System.Drawing.Size(27, 12)
        Label243.TabIndex = 44
        Label243.Tag = ""
        Label243.Text = "T"
        Label243.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label244.BackColor = System.Drawing.Color.LightSteelBlue
        Label244.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label244.ForeColor = System.Drawing.Color.MidnightBlue
        Label244.Location = New System.Drawing.Point(31, 24)
        Label244.Name = "Label244"
        Label244.Size = New System.Drawing.Size(27, 12)
        Label244.TabIndex = 43
        Label244.Tag = ""
        Label244.Text = "M"
        Label244.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label245.BackColor = System.Drawing.Color.LightSteelBlue
        Label245.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label245.ForeColor = System.Drawing.Color.MidnightBlue
        Label245.Location = New System.Drawing.Point(4, 24)
        Label245.Name = "Label245"
        Label245.Size = New System.Drawing.Size(27, 12)
        Label245.TabIndex = 42
        Label245.Tag = ""
        Label245.Text = "S"
        Label245.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label246.BackColor = System.Drawing.Color.Orange
        Label246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label246.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label246.ForeColor = System.Drawing.Color.Black
        Label246.Location = New System.Drawing.Point(166, 146)
        Label246.Name = "Label246"
        Label246.Size = New System.Drawing.Size(27, 22)
        Label246.TabIndex = 41
        Label246.Tag = "67"
        Label246.Text = "31"
        Label246.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label247.BackColor = System.Drawing.Color.Orange
        Label247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label247.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label247.ForeColor = System.Drawing.Color.Black
        Label247.Location = New System.Drawing.Point(139, 146)
        Label247.Name = "Label247"
        Label247.Size = New System.Drawing.Size(27, 22)
        Label247.TabIndex = 40
        Label247.Tag = "66"
        Label247.Text = "31"
        Label247.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label248.BackColor = System.Drawing.Color.Orange
        Label248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label248.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label248.ForeColor = System.Drawing.Color.Black
        Label248.Location = New System.Drawing.Point(112, 146)
        Label248.Name = "Label248"
        Label248.Size = New System.Drawing.Size(27, 22)
        Label248.TabIndex = 39
        Label248.Tag = "65"
        Label248.Text = "31"
        Label248.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label249.BackColor = System.Drawing.Color.Orange
        Label249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label249.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label249.ForeColor = System.Drawing.Color.Black
        Label249.Location = New System.Drawing.Point(85, 146)
        Label249.Name = "Label249"
        Label249.Size = New System.Drawing.Size(27, 22)
        Label249.TabIndex = 38
        Label249.Tag = "64"
        Label249.Text = "31"
        Label249.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label250.BackColor = System.Drawing.Color.Orange
        Label250.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label250.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label250.ForeColor = System.Drawing.Color.Black
        Label250.Location = New System.Drawing.Point(58, 146)
        Label250.Name = "Label250"
        Label250.Size = New System.Drawing.Size(27, 22)
        Label250.TabIndex = 37
        Label250.Tag = "63"
        Label250.Text = "31"
        Label250.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label251.BackColor = System.Drawing.Color.Orange
        Label251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label251.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label251.ForeColor = System.Drawing.Color.Black
        Label251.Location = New System.Drawing.Point(31, 146)
        Label251.Name = "Label251"
        Label251.Size = New System.Drawing.Size(27, 22)
        Label251.TabIndex = 36
        Label251.Tag = "62"
        Label251.Text = "31"
        Label251.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label252.BackColor = System.Drawing.Color.Orange
        Label252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label252.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label252.ForeColor = System.Drawing.Color.Black
        Label252.Location = New System.Drawing.Point(4, 146)
        Label252.Name = "Label252"
        Label252.Size = New System.Drawing.Size(27, 22)
        Label252.TabIndex = 35
        Label252.Tag = "61"
        Label252.Text = "31"
        Label252.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label253.BackColor = System.Drawing.Color.Orange
        Label253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label253.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label253.ForeColor = System.Drawing.Color.Black
        Label253.Location = New System.Drawing.Point(166, 124)
        Label253.Name = "Label253"
        Label253.Size = New System.Drawing.Size(27, 22)
        Label253.TabIndex = 34
        Label253.Tag = "57"
        Label253.Text = "31"
        Label253.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label254.BackColor = System.Drawing.Color.Orange
        Label254.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label254.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label254.ForeColor = System.Drawing.Color.Black
        Label254.Location = New System.Drawing.Point(139, 124)
        Label254.Name = "Label254"
        Label254.Size = New System.Drawing.Size(27, 22)
        Label254.TabIndex = 33
        Label254.Tag = "56"
        Label254.Text = "31"
        Label254.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label255.BackColor = System.Drawing.Color.Orange
        Label255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label255.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label255.ForeColor = System.Drawing.Color.Black
        Label255.Location = New System.Drawing.Point(112, 124)
        Label255.Name = "Label255"
        Label255.Size = New System.Drawing.Size(27, 22)
        Label255.TabIndex = 32
        Label255.Tag = "55"
        Label255.Text = "31"
        Label255.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label256.BackColor = System.Drawing.Color.Orange
        Label256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label256.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label256.ForeColor = System.Drawing.Color.Black
        Label256.Location = New System.Drawing.Point(85, 124)
        Label256.Name = "Label256"
        Label256.Size = New System.Drawing.Size(27, 22)
        Label256.TabIndex = 31
        Label256.Tag = "54"
        Label256.Text = "31"
        Label256.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label257.BackColor = System.Drawing.Color.Orange
        Label257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label257.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label257.ForeColor = System.Drawing.Color.Black
        Label257.Location = New System.Drawing.Point(58, 124)
        Label257.Name = "Label257"
        Label257.Size = New System.Drawing.Size(27, 22)
        Label257.TabIndex = 30
        Label257.Tag = "53"
        Label257.Text = "31"
        Label257.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label258.BackColor = System.Drawing.Color.Orange
        Label258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label258.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label258.ForeColor = System.Drawing.Color.Black
        Label258.Location = New System.Drawing.Point(31, 124)
        Label258.Name = "Label258"
        Label258.Size = New System.Drawing.Size(27, 22)
        Label258.TabIndex = 29
        Label258.Tag = "52"
        Label258.Text = "31"
        Label258.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label259.BackColor = System.Drawing.Color.Orange
        Label259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label259.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label259.ForeColor = System.Drawing.Color.Black
        Label259.Location = New System.Drawing.Point(4, 124)
        Label259.Name = "Label259"
        Label259.Size = New System.Drawing.Size(27, 22)
        Label259.TabIndex = 28
        Label259.Tag = "51"
        Label259.Text = "31"
        Label259.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label260.BackColor = System.Drawing.Color.Orange
        Label260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label260.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label260.ForeColor = System.Drawing.Color.Black
        Label260.Location = New System.Drawing.Point(166, 102)
        Label260.Name = "Label260"
        Label260.Size = New System.Drawing.Size(27, 22)
        Label260.TabIndex = 27
        Label260.Tag = "47"
        Label260.Text = "31"
        Label260.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label261.BackColor = System.Drawing.Color.Orange
        Label261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label261.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label261.ForeColor = System.Drawing.Color.Black
        Label261.Location = New System.Drawing.Point(139, 102)
        Label261.Name = "Label261"
        Label261.Size = New System.Drawing.Size(27, 22)
        Label261.TabIndex = 26
        Label261.Tag = "46"
        Label261.Text = "31"
        Label261.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label262.BackColor = System.Drawing.Color.Orange
        Label262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label262.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label262.ForeColor = System.Drawing.Color.Black
        Label262.Location = New System.Drawing.Point(112, 102)
        Label262.Name = "Label262"
        Label262.Size = New System.Drawing.Size(27, 22)
        Label262.TabIndex = 25
        Label262.Tag = "45"
        Label262.Text = "31"
        Label262.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label263.BackColor = System.Drawing.Color.Orange
        Label263.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label263.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label263.ForeColor = System.Drawing.Color.Black
        Label263.Location = New System.Drawing.Point(85, 102)
        Label263.Name = "Label263"
        Label263.Size = New System.Drawing.Size(27, 22)
        Label263.TabIndex = 24
        Label263.Tag = "44"
        Label263.Text = "31"
        Label263.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label264.BackColor = System.Drawing.Color.Orange
        Label264.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label264.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label264.ForeColor = System.Drawing.Color.Black
        Label264.Location = New System.Drawing.Point(58, 102)
        Label264.Name = "Label264"
        Label264.Size = New System.Drawing.Size(27, 22)
        Label264.TabIndex = 23
        Label264.Tag = "43"
        Label264.Text = "31"
        Label264.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label265.BackColor = System.Drawing.Color.Orange
        Label265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label265.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label265.ForeColor = System.Drawing.Color.Black
        Label265.Location = New System.Drawing.Point(31, 102)
        Label265.Name = "Label265"
        Label265.Size = New System.Drawing.Size(27, 22)
        Label265.TabIndex = 22
        Label265.Tag = "42"
        Label265.Text = "31"
        Label265.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label266.BackColor = System.Drawing.Color.Orange
        Label266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label266.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label266.ForeColor = System.Drawing.Color.Black
        Label266.Location = New System.Drawing.Point(4, 102)
        Label266.Name = "Label266"
        Label266.Size = New System.Drawing.Size(27, 22)
        Label266.TabIndex = 21
        Label266.Tag = "41"
        Label266.Text = "31"
        Label266.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label267.BackColor = System.Drawing.Color.Orange
        Label267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label267.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label267.ForeColor = System.Drawing.Color.Black
        Label267.Location = New System.Drawing.Point(166, 80)
        Label267.Name = "Label267"
        Label267.Size = New System.Drawing.Size(27, 22)
        Label267.TabIndex = 20
        Label267.Tag = "37"
        Label267.Text = "31"
        Label267.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label268.BackColor = System.Drawing.Color.Orange
        Label268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label268.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label268.ForeColor = System.Drawing.Color.Black
        Label268.Location = New System.Drawing.Point(139, 80)
        Label268.Name = "Label268"
        Label268.Size = New System.Drawing.Size(27, 22)
        Label268.TabIndex = 19
        Label268.Tag = "36"
        Label268.Text = "31"
        Label268.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label269.BackColor = System.Drawing.Color.Orange
        Label269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label269.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label269.ForeColor = System.Drawing.Color.Black
        Label269.Location = New System.Drawing.Point(112, 80)
        Label269.Name = "Label269"
        Label269.Size = New System.Drawing.Size(27, 22)
        Label269.TabIndex = 18
        Label269.Tag = "35"
        Label269.Text = "31"
        Label269.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label270.BackColor = System.Drawing.Color.Orange
        Label270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label270.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label270.ForeColor = System.Drawing.Color.Black
        Label270.Location = New System.Drawing.Point(85, 80)
        Label270.Name = "Label270"
        Label270.Size = New System.Drawing.Size(27, 22)
        Label270.TabIndex = 17
        Label270.Tag = "34"
        Label270.Text = "31"
        Label270.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label271.BackColor = System.Drawing.Color.Orange
        Label271.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label271.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label271.ForeColor = System.Drawing.Color.Black
        Label271.Location = New System.Drawing.Point(58, 80)
        Label271.Name = "Label271"
        Label271.Size = New System.Drawing.Size(27, 22)
        Label271.TabIndex = 16
        Label271.Tag = "33"
        Label271.Text = "31"
        Label271.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label272.BackColor = System.Drawing.Color.Orange
        Label272.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label272.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label272.ForeColor = System.Drawing.Color.Black
        Label272.Location = New System.Drawing.Point(31, 80)
        Label272.Name = "Label272"
        Label272.Size = New System.Drawing.Size(27, 22)
        Label272.TabIndex = 15
        Label272.Tag = "32"
        Label272.Text = "31"
        Label272.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label273.BackColor = System.Drawing.Color.Orange
        Label273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label273.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label273.ForeColor = System.Drawing.Color.Black
        Label273.Location = New System.Drawing.Point(4, 80)
        Label273.Name = "Label273"
        Label273.Size = New System.Drawing.Size(27, 22)
        Label273.TabIndex = 14
        Label273.Tag = "31"
        Label273.Text = "31"
        Label273.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label274.BackColor = System.Drawing.Color.Orange
        Label274.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label274.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label274.ForeColor = System.Drawing.Color.Black
        Label274.Location = New System.Drawing.Point(166, 58)
        Label274.Name = "Label274"
        Label274.Size = New System.Drawing.Size(27, 22)
        Label274.TabIndex = 13
        Label274.Tag = "27"
        Label274.Text = "31"
        Label274.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label275.BackColor = System.Drawing.Color.Orange
        Label275.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label275.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label275.ForeColor = System.Drawing.Color.Black
        Label275.Location = New System.Drawing.Point(139, 58)
        Label275.Name = "Label275"
        Label275.Size = New System.Drawing.Size(27, 22)
        Label275.TabIndex = 12
        Label275.Tag = "26"
        Label275.Text = "31"
        Label275.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label276.BackColor = System.Drawing.Color.Orange
        Label276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label276.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label276.ForeColor = System.Drawing.Color.Black
        Label276.Location = New System.Drawing.Point(112, 58)
        Label276.Name = "Label276"
        Label276.Size = New System.Drawing.Size(27, 22)
        Label276.TabIndex = 11
        Label276.Tag = "25"
        Label276.Text = "31"
        Label276.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label277.BackColor = System.Drawing.Color.Orange
        Label277.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label277.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label277.ForeColor = System.Drawing.Color.Black
        Label277.Location = New System.Drawing.Point(85, 58)
        Label277.Name = "Label277"
        Label277.Size = New System.Drawing.Size(27, 22)
        Label277.TabIndex = 10
        Label277.Tag = "24"
        Label277.Text = "31"
        Label277.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label278.BackColor = System.Drawing.Color.Orange
        Label278.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label278.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label278.ForeColor = System.Drawing.Color.Black
        Label278.Location = New System.Drawing.Point(58, 58)
        Label278.Name = "Label278"
        Label278.Size = New System.Drawing.Size(27, 22)
        Label278.TabIndex = 9
        Label278.Tag = "23"
        Label278.Text = "31"
        Label278.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label279.BackColor = System.Drawing.Color.Orange
        Label279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label279.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label279.ForeColor = System.Drawing.Color.Black
        Label279.Location = New System.Drawing.Point(31, 58)
        Label279.Name = "Label279"
        Label279.Size = New System.Drawing.Size(27, 22)
        Label279.TabIndex = 8
        Label279.Tag = "22"
        Label279.Text = "31"
        Label279.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label280.BackColor = System.Drawing.Color.Orange
        Label280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label280.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label280.ForeColor = System.Drawing.Color.Black
        Label280.Location = New System.Drawing.Point(4, 58)
        Label280.Name = "Label280"
        Label280.Size = New System.Drawing.Size(27, 22)
        Label280.TabIndex = 7
        Label280.Tag = "21"
        Label280.Text = "31"
        Label280.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label281.BackColor = System.Drawing.Color.Orange
        Label281.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label281.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label281.ForeColor = System.Drawing.Color.Black
        Label281.Location = New System.Drawing.Point(166, 36)
        Label281.Name = "Label281"
        Label281.Size = New System.Drawing.Size(27, 22)
        Label281.TabIndex = 6
        Label281.Tag = "17"
        Label281.Text = "31"
        Label281.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label282.BackColor = System.Drawing.Color.Orange
        Label282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label282.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label282.ForeColor = System.Drawing.Color.Black
        Label282.Location = New System.Drawing.Point(139, 36)
        Label282.Name = "Label282"
        Label282.Size = New System.Drawing.Size(27, 22)
        Label282.TabIndex = 5
        Label282.Tag = "16"
        Label282.Text = "31"
        Label282.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label283.BackColor = System.Drawing.Color.Orange
        Label283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label283.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label283.ForeColor = System.Drawing.Color.Black
        Label283.Location = New System.Drawing.Point(112, 36)
        Label283.Name = "Label283"
        Label283.Size = New System.Drawing.Size(27, 22)
        Label283.TabIndex = 4
        Label283.Tag = "15"
        Label283.Text = "31"
        Label283.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label284.BackColor = System.Drawing.Color.Orange
        Label284.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label284.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label284.ForeColor = System.Drawing.Color.Black
        Label284.Location = New System.Drawing.Point(85, 36)
        Label284.Name = "Label284"
        Label284.Size = New System.Drawing.Size(27, 22)
        Label284.TabIndex = 3
        Label284.Tag = "14"
        Label284.Text = "31"
        Label284.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label285.BackColor = System.Drawing.Color.Orange
        Label285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label285.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label285.ForeColor = System.Drawing.Color.Black
        Label285.Location = New System.Drawing.Point(58, 36)
        Label285.Name = "Label285"
        Label285.Size = New System.Drawing.Size(27, 22)
        Label285.TabIndex = 2
        Label285.Tag = "13"
        Label285.Text = "31"
        Label285.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label286.BackColor = System.Drawing.Color.Orange
        Label286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label286.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label286.ForeColor = System.Drawing.Color.Black
        Label286.Location = New System.Drawing.Point(31, 36)
        Label286.Name = "Label286"
        Label286.Size = New System.Drawing.Size(27, 22)
        Label286.TabIndex = 1
        Label286.Tag = "12"
        Label286.Text = "31"
        Label286.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label287.BackColor = System.Drawing.Color.Orange
        Label287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label287.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label287.ForeColor = System.Drawing.Color.Black
        Label287.Location = New System.Drawing.Point(4, 36)
        Label287.Name = "Label287"
        Label287.Size = New System.Drawing.Size(27, 22)
        Label287.TabIndex = 0
        Label287.Tag = "11"
        Label287.Text = "31"
        Label287.TextAlign = System.Drawing.ContentAlignment.TopRight
        grpJune.BackColor = System.Drawing.SystemColors.Control
        grpJune.Controls.Add(Label288)
        grpJune.Controls.Add(Label289)
        grpJune.Controls.Add(Label290)
        grpJune.Controls.Add(Label291)
        grpJune.Controls.Add(Label292)
        grpJune.Controls.Add(Label293)
        grpJune.Controls.Add(Label294)
        grpJune.Controls.Add(Label295)
        grpJune.Controls.Add(Label296)
        grpJune.Controls.Add(Label297)
        grpJune.Controls.Add(Label298)
        grpJune.Controls.Add(Label299)
        grpJune.Controls.Add(Label300)
        grpJune.Controls.Add(Label301)
        grpJune.Controls.Add(Label302)
        grpJune.Controls.Add(Label303)
        grpJune.Controls.Add(Label304)
        grpJune.Controls.Add(Label305)
        grpJune.Controls.Add(Label306)
        grpJune.Controls.Add(Label307)
        grpJune.Controls.Add(Label308)
        grpJune.Controls.Add(Label309)
        grpJune.Controls.Add(Label310)
        grpJune.Controls.Add(Label311)
        grpJune.Controls.Add(Label312)
    End Sub
#End Region
End Class
