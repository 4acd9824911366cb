Partial Public Class frmCalanderView
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me.Label180.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.Black
        Me.Label180.Location = New System.Drawing.Point(58, 58)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(27, 22)
        Me.Label180.TabIndex = 9
        Me.Label180.Tag = "23"
        Me.Label180.Text = "31"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.Orange
        Me.Label181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label181.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.Black
        Me.Label181.Location = New System.Drawing.Point(31, 58)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(27, 22)
        Me.Label181.TabIndex = 8
        Me.Label181.Tag = "22"
        Me.Label181.Text = "31"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label182
        '
        Me.Label182.BackColor = System.Drawing.Color.Orange
        Me.Label182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label182.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.Black
        Me.Label182.Location = New System.Drawing.Point(4, 58)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(27, 22)
        Me.Label182.TabIndex = 7
        Me.Label182.Tag = "21"
        Me.Label182.Text = "31"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.Orange
        Me.Label183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label183.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.ForeColor = System.Drawing.Color.Black
        Me.Label183.Location = New System.Drawing.Point(166, 36)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(27, 22)
        Me.Label183.TabIndex = 6
        Me.Label183.Tag = "17"
        Me.Label183.Text = "31"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.Color.Orange
        Me.Label184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label184.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.ForeColor = System.Drawing.Color.Black
        Me.Label184.Location = New System.Drawing.Point(139, 36)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(27, 22)
        Me.Label184.TabIndex = 5
        Me.Label184.Tag = "16"
        Me.Label184.Text = "31"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label185
        '
        Me.Label185.BackColor = System.Drawing.Color.Orange
        Me.Label185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label185.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.ForeColor = System.Drawing.Color.Black
        Me.Label185.Location = New System.Drawing.Point(112, 36)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(27, 22)
        Me.Label185.TabIndex = 4
        Me.Label185.Tag = "15"
        Me.Label185.Text = "31"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.Color.Orange
        Me.Label186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label186.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.ForeColor = System.Drawing.Color.Black
        Me.Label186.Location = New System.Drawing.Point(85, 36)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(27, 22)
        Me.Label186.TabIndex = 3
        Me.Label186.Tag = "14"
        Me.Label186.Text = "31"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.Orange
        Me.Label187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label187.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.Black
        Me.Label187.Location = New System.Drawing.Point(58, 36)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(27, 22)
        Me.Label187.TabIndex = 2
        Me.Label187.Tag = "13"
        Me.Label187.Text = "31"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.Color.Orange
        Me.Label188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label188.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.Black
        Me.Label188.Location = New System.Drawing.Point(31, 36)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(27, 22)
        Me.Label188.TabIndex = 1
        Me.Label188.Tag = "12"
        Me.Label188.Text = "31"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.Orange
        Me.Label189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label189.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.Black
        Me.Label189.Location = New System.Drawing.Point(4, 36)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(27, 22)
        Me.Label189.TabIndex = 0
        Me.Label189.Tag = "11"
        Me.Label189.Text = "31"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grpAugust
        '
        Me.grpAugust.BackColor = System.Drawing.SystemColors.Control
        Me.grpAugust.Controls.Add(Me.Label190)
        Me.grpAugust.Controls.Add(Me.Label191)
        Me.grpAugust.Controls.Add(Me.Label192)
        Me.grpAugust.Controls.Add(Me.Label193)
        Me.grpAugust.Controls.Add(Me.Label194)
        Me.grpAugust.Controls.Add(Me.Label195)
        Me.grpAugust.Controls.Add(Me.Label196)
        Me.grpAugust.Controls.Add(Me.Label197)
        Me.grpAugust.Controls.Add(Me.Label198)
        Me.grpAugust.Controls.Add(Me.Label199)
        Me.grpAugust.Controls.Add(Me.Label200)
        Me.grpAugust.Controls.Add(Me.Label201)
        Me.grpAugust.Controls.Add(Me.Label202)
        Me.grpAugust.Controls.Add(Me.Label203)
        Me.grpAugust.Controls.Add(Me.Label204)
        Me.grpAugust.Controls.Add(Me.Label205)
        Me.grpAugust.Controls.Add(Me.Label206)
        Me.grpAugust.Controls.Add(Me.Label207)
        Me.grpAugust.Controls.Add(Me.Label208)
        Me.grpAugust.Controls.Add(Me.Label209)
        Me.grpAugust.Controls.Add(Me.Label210)
        Me.grpAugust.Controls.Add(Me.Label211)
        Me.grpAugust.Controls.Add(Me.Label212)
        Me.grpAugust.Controls.Add(Me.Label213)
        Me.grpAugust.Controls.Add(Me.Label214)
        Me.grpAugust.Controls.Add(Me.Label215)
        Me.grpAugust.Controls.Add(Me.Label216)
        Me.grpAugust.Controls.Add(Me.Label217)
        Me.grpAugust.Controls.Add(Me.Label218)
        Me.grpAugust.Controls.Add(Me.Label219)
        Me.grpAugust.Controls.Add(Me.Label220)
        Me.grpAugust.Controls.Add(Me.Label221)
        Me.grpAugust.Controls.Add(Me.Label222)
        Me.grpAugust.Controls.Add(Me.Label223)
        Me.grpAugust.Controls.Add(Me.Label224)
        Me.grpAugust.Controls.Add(Me.Label225)
        Me.grpAugust.Controls.Add(Me.Label226)
        Me.grpAugust.Controls.Add(Me.Label227)
        Me.grpAugust.Controls.Add(Me.Label228)
        Me.grpAugust.Controls.Add(Me.Label229)
        Me.grpAugust.Controls.Add(Me.Label230)
        Me.grpAugust.Controls.Add(Me.Label231)
        Me.grpAugust.Controls.Add(Me.Label232)
        Me.grpAugust.Controls.Add(Me.Label233)
        Me.grpAugust.Controls.Add(Me.Label234)
        Me.grpAugust.Controls.Add(Me.Label235)
        Me.grpAugust.Controls.Add(Me.Label236)
        Me.grpAugust.Controls.Add(Me.Label237)
        Me.grpAugust.Controls.Add(Me.Label238)
        Me.grpAugust.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.grpAugust.ForeColor = System.Drawing.Color.MidnightBlue
        Me.grpAugust.Location = New System.Drawing.Point(592, 220)
        Me.grpAugust.Name = "grpAugust"
        Me.grpAugust.Size = New System.Drawing.Size(198, 172)
        Me.grpAugust.TabIndex = 830
        Me.grpAugust.TabStop = False
        Me.grpAugust.Text = "August"
        '
        'Label190
        '
        Me.Label190.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label190.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label190.Location = New System.Drawing.Point(166, 24)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(27, 12)
        Me.Label190.TabIndex = 48
        Me.Label190.Tag = ""
        Me.Label190.Text = "S"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label191.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label191.Location = New System.Drawing.Point(139, 24)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(27, 12)
        Me.Label191.TabIndex = 47
        Me.Label191.Tag = ""
        Me.Label191.Text = "F"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label192.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label192.Location = New System.Drawing.Point(112, 24)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(27, 12)
        Me.Label192.TabIndex = 46
        Me.Label192.Tag = ""
        Me.Label192.Text = "T"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label193.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label193.Location = New System.Drawing.Point(85, 24)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(27, 12)
        Me.Label193.TabIndex = 45
        Me.Label193.Tag = ""
        Me.Label193.Text = "W"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label194.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label194.Location = New System.Drawing.Point(58, 24)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(27, 12)
        Me.Label194.TabIndex = 44
        Me.Label194.Tag = ""
        Me.Label194.Text = "T"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label195.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label195.Location = New System.Drawing.Point(31, 24)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(27, 12)
        Me.Label195.TabIndex = 43
        Me.Label195.Tag = ""
        Me.Label195.Text = "M"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label196.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label196.Location = New System.Drawing.Point(4, 24)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(27, 12)
        Me.Label196.TabIndex = 42
        Me.Label196.Tag = ""
        Me.Label196.Text = "S"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.Orange
        Me.Label197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label197.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.ForeColor = System.Drawing.Color.Black
        Me.Label197.Location = New System.Drawing.Point(166, 146)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(27, 22)
        Me.Label197.TabIndex = 41
        Me.Label197.Tag = "67"
        Me.Label197.Text = "31"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.Orange
        Me.Label198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label198.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.Black
        Me.Label198.Location = New System.Drawing.Point(139, 146)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(27, 22)
        Me.Label198.TabIndex = 40
        Me.Label198.Tag = "66"
        Me.Label198.Text = "31"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.Color.Orange
        Me.Label199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label199.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.Black
        Me.Label199.Location = New System.Drawing.Point(112, 146)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(27, 22)
        Me.Label199.TabIndex = 39
        Me.Label199.Tag = "65"
        Me.Label199.Text = "31"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.Color.Orange
        Me.Label200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label200.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.Black
        Me.Label200.Location = New System.Drawing.Point(85, 146)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(27, 22)
        Me.Label200.TabIndex = 38
        Me.Label200.Tag = "64"
        Me.Label200.Text = "31"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.Color.Orange
        Me.Label201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label201.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.Black
        Me.Label201.Location = New System.Drawing.Point(58, 146)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(27, 22)
        Me.Label201.TabIndex = 37
        Me.Label201.Tag = "63"
        Me.Label201.Text = "31"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.Color.Orange
        Me.Label202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label202.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.Black
        Me.Label202.Location = New System.Drawing.Point(31, 146)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(27, 22)
        Me.Label202.TabIndex = 36
        Me.Label202.Tag = "62"
        Me.Label202.Text = "31"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.Color.Orange
        Me.Label203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label203.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.ForeColor = System.Drawing.Color.Black
        Me.Label203.Location = New System.Drawing.Point(4, 146)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(27, 22)
        Me.Label203.TabIndex = 35
        Me.Label203.Tag = "61"
        Me.Label203.Text = "31"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.Color.Orange
        Me.Label204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label204.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.ForeColor = System.Drawing.Color.Black
        Me.Label204.Location = New System.Drawing.Point(166, 124)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(27, 22)
        Me.Label204.TabIndex = 34
        Me.Label204.Tag = "57"
        Me.Label204.Text = "31"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label205
        '
        Me.Label205.BackColor = System.Drawing.Color.Orange
        Me.Label205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label205.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.ForeColor = System.Drawing.Color.Black
        Me.Label205.Location = New System.Drawing.Point(139, 124)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(27, 22)
        Me.Label205.TabIndex = 33
        Me.Label205.Tag = "56"
        Me.Label205.Text = "31"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label206
        '
        Me.Label206.BackColor = System.Drawing.Color.Orange
        Me.Label206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label206.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.ForeColor = System.Drawing.Color.Black
        Me.Label206.Location = New System.Drawing.Point(112, 124)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(27, 22)
        Me.Label206.TabIndex = 32
        Me.Label206.Tag = "55"
        Me.Label206.Text = "31"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label207
        '
        Me.Label207.BackColor = System.Drawing.Color.Orange
        Me.Label207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label207.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.ForeColor = System.Drawing.Color.Black
        Me.Label207.Location = New System.Drawing.Point(85, 124)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(27, 22)
        Me.Label207.TabIndex = 31
        Me.Label207.Tag = "54"
        Me.Label207.Text = "31"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.Color.Orange
        Me.Label208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label208.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.Black
        Me.Label208.Location = New System.Drawing.Point(58, 124)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(27, 22)
        Me.Label208.TabIndex = 30
        Me.Label208.Tag = "53"
        Me.Label208.Text = "31"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label209
        '
        Me.Label209.BackColor = System.Drawing.Color.Orange
        Me.Label209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label209.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.ForeColor = System.Drawing.Color.Black
        Me.Label209.Location = New System.Drawing.Point(31, 124)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(27, 22)
        Me.Label209.TabIndex = 29
        Me.Label209.Tag = "52"
        Me.Label209.Text = "31"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.Color.Orange
        Me.Label210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label210.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.Black
        Me.Label210.Location = New System.Drawing.Point(4, 124)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(27, 22)
        Me.Label210.TabIndex = 28
        Me.Label210.Tag = "51"
        Me.Label210.Text = "31"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label211
        '
        Me.Label211.BackColor = System.Drawing.Color.Orange
        Me.Label211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label211.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.Black
        Me.Label211.Location = New System.Drawing.Point(166, 102)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(27, 22)
        Me.Label211.TabIndex = 27
        Me.Label211.Tag = "47"
        Me.Label211.Text = "31"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label212
        '
        Me.Label212.BackColor = System.Drawing.Color.Orange
        Me.Label212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label212.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.ForeColor = System.Drawing.Color.Black
        Me.Label212.Location = New System.Drawing.Point(139, 102)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(27, 22)
        Me.Label212.TabIndex = 26
        Me.Label212.Tag = "46"
        Me.Label212.Text = "31"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label213
        '
        Me.Label213.BackColor = System.Drawing.Color.Orange
        Me.Label213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label213.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.Black
        Me.Label213.Location = New System.Drawing.Point(112, 102)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(27, 22)
        Me.Label213.TabIndex = 25
        Me.Label213.Tag = "45"
        Me.Label213.Text = "31"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label214
        '
        Me.Label214.BackColor = System.Drawing.Color.Orange
        Me.Label214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label214.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.ForeColor = System.Drawing.Color.Black
        Me.Label214.Location = New System.Drawing.Point(85, 102)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(27, 22)
        Me.Label214.TabIndex = 24
        Me.Label214.Tag = "44"
        Me.Label214.Text = "31"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label215
        '
        Me.Label215.BackColor = System.Drawing.Color.Orange
        Me.Label215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label215.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.ForeColor = System.Drawing.Color.Black
        Me.Label215.Location = New System.Drawing.Point(58, 102)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(27, 22)
        Me.Label215.TabIndex = 23
        Me.Label215.Tag = "43"
        Me.Label215.Text = "31"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label216
        '
        Me.Label216.BackColor = System.Drawing.Color.Orange
        Me.Label216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label216.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.ForeColor = System.Drawing.Color.Black
        Me.Label216.Location = New System.Drawing.Point(31, 102)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(27, 22)
        Me.Label216.TabIndex = 22
        Me.Label216.Tag = "42"
        Me.Label216.Text = "31"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label217
        '
        Me.Label217.BackColor = System.Drawing.Color.Orange
        Me.Label217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label217.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.ForeColor = System.Drawing.Color.Black
        Me.Label217.Location = New System.Drawing.Point(4, 102)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(27, 22)
        Me.Label217.TabIndex = 21
        Me.Label217.Tag = "41"
        Me.Label217.Text = "31"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label218
        '
        Me.Label218.BackColor = System.Drawing.Color.Orange
        Me.Label218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label218.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.ForeColor = System.Drawing.Color.Black
        Me.Label218.Location = New System.Drawing.Point(166, 80)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(27, 22)
        Me.Label218.TabIndex = 20
        Me.Label218.Tag = "37"
        Me.Label218.Text = "31"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label219
        '
        Me.Label219.BackColor = System.Drawing.Color.Orange
        Me.Label219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label219.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.ForeColor = System.Drawing.Color.Black
        Me.Label219.Location = New System.Drawing.Point(139, 80)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(27, 22)
        Me.Label219.TabIndex = 19
        Me.Label219.Tag = "36"
        Me.Label219.Text = "31"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label220
        '
        Me.Label220.BackColor = System.Drawing.Color.Orange
        Me.Label220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label220.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.ForeColor = System.Drawing.Color.Black
        Me.Label220.Location = New System.Drawing.Point(112, 80)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(27, 22)
        Me.Label220.TabIndex = 18
        Me.Label220.Tag = "35"
        Me.Label220.Text = "31"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label221
        '
        Me.Label221.BackColor = System.Drawing.Color.Orange
        Me.Label221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label221.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.ForeColor = System.Drawing.Color.Black
        Me.Label221.Location = New System.Drawing.Point(85, 80)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(27, 22)
        Me.Label221.TabIndex = 17
        Me.Label221.Tag = "34"
        Me.Label221.Text = "31"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label222
        '
        Me.Label222.BackColor = System.Drawing.Color.Orange
        Me.Label222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label222.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.ForeColor = System.Drawing.Color.Black
        Me.Label222.Location = New System.Drawing.Point(58, 80)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(27, 22)
        Me.Label222.TabIndex = 16
        Me.Label222.Tag = "33"
        Me.Label222.Text = "31"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label223
        '
        Me.Label223.BackColor = System.Drawing.Color.Orange
        Me.Label223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label223.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.ForeColor = System.Drawing.Color.Black
        Me.Label223.Location = New System.Drawing.Point(31, 80)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(27, 22)
        Me.Label223.TabIndex = 15
        Me.Label223.Tag = "32"
        Me.Label223.Text = "31"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label224
        '
        Me.Label224.BackColor = System.Drawing.Color.Orange
        Me.Label224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label224.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.ForeColor = System.Drawing.Color.Black
        Me.Label224.Location = New System.Drawing.Point(4, 80)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(27, 22)
        Me.Label224.TabIndex = 14
        Me.Label224.Tag = "31"
        Me.Label224.Text = "31"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label225
        '
        Me.Label225.BackColor = System.Drawing.Color.Orange
        Me.Label225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label225.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.ForeColor = System.Drawing.Color.Black
        Me.Label225.Location = New System.Drawing.Point(166, 58)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(27, 22)
        Me.Label225.TabIndex = 13
        Me.Label225.Tag = "27"
        Me.Label225.Text = "31"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label226
        '
        Me.Label226.BackColor = System.Drawing.Color.Orange
        Me.Label226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label226.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.ForeColor = System.Drawing.Color.Black
        Me.Label226.Location = New System.Drawing.Point(139, 58)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(27, 22)
        Me.Label226.TabIndex = 12
        Me.Label226.Tag = "26"
        Me.Label226.Text = "31"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label227
        '
        Me.Label227.BackColor = System.Drawing.Color.Orange
        Me.Label227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label227.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.ForeColor = System.Drawing.Color.Black
        Me.Label227.Location = New System.Drawing.Point(112, 58)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(27, 22)
        Me.Label227.TabIndex = 11
        Me.Label227.Tag = "25"
        Me.Label227.Text = "31"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label228
        '
        Me.Label228.BackColor = System.Drawing.Color.Orange
        Me.Label228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label228.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.ForeColor = System.Drawing.Color.Black
        Me.Label228.Location = New System.Drawing.Point(85, 58)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(27, 22)
        Me.Label228.TabIndex = 10
        Me.Label228.Tag = "24"
        Me.Label228.Text = "31"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label229
        '
        Me.Label229.BackColor = System.Drawing.Color.Orange
        Me.Label229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label229.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.ForeColor = System.Drawing.Color.Black
        Me.Label229.Location = New System.Drawing.Point(58, 58)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(27, 22)
        Me.Label229.TabIndex = 9
        Me.Label229.Tag = "23"
        Me.Label229.Text = "31"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label230
        '
        Me.Label230.BackColor = System.Drawing.Color.Orange
        Me.Label230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label230.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.ForeColor = System.Drawing.Color.Black
        Me.Label230.Location = New System.Drawing.Point(31, 58)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(27, 22)
        Me.Label230.TabIndex = 8
        Me.Label230.Tag = "22"
        Me.Label230.Text = "31"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label231
        '
        Me.Label231.BackColor = System.Drawing.Color.Orange
        Me.Label231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label231.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.ForeColor = System.Drawing.Color.Black
        Me.Label231.Location = New System.Drawing.Point(4, 58)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(27, 22)
        Me.Label231.TabIndex = 7
        Me.Label231.Tag = "21"
        Me.Label231.Text = "31"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label232
        '
        Me.Label232.BackColor = System.Drawing.Color.Orange
        Me.Label232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label232.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.ForeColor = System.Drawing.Color.Black
        Me.Label232.Location = New System.Drawing.Point(166, 36)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(27, 22)
        Me.Label232.TabIndex = 6
        Me.Label232.Tag = "17"
        Me.Label232.Text = "31"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label233
        '
        Me.Label233.BackColor = System.Drawing.Color.Orange
        Me.Label233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label233.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.ForeColor = System.Drawing.Color.Black
        Me.Label233.Location = New System.Drawing.Point(139, 36)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(27, 22)
        Me.Label233.TabIndex = 5
        Me.Label233.Tag = "16"
        Me.Label233.Text = "31"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label234
        '
        Me.Label234.BackColor = System.Drawing.Color.Orange
        Me.Label234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label234.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.ForeColor = System.Drawing.Color.Black
        Me.Label234.Location = New System.Drawing.Point(112, 36)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(27, 22)
        Me.Label234.TabIndex = 4
        Me.Label234.Tag = "15"
        Me.Label234.Text = "31"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label235
        '
        Me.Label235.BackColor = System.Drawing.Color.Orange
        Me.Label235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label235.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
