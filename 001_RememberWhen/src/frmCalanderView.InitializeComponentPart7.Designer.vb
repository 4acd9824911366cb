Partial Public Class frmCalanderView
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()

        grpJune.Controls.Add(Label313) : grpJune.Controls.Add(Label314)
        grpJune.Controls.Add(Label315) : grpJune.Controls.Add(Label316)
        grpJune.Controls.Add(Label317) : grpJune.Controls.Add(Label318)
        grpJune.Controls.Add(Label319) : grpJune.Controls.Add(Label320)
        grpJune.Controls.Add(Label321) : grpJune.Controls.Add(Label322)
        grpJune.Controls.Add(Label323) : grpJune.Controls.Add(Label324)
        grpJune.Controls.Add(Label325) : grpJune.Controls.Add(Label326)
        grpJune.Controls.Add(Label327) : grpJune.Controls.Add(Label328)
        grpJune.Controls.Add(Label329) : grpJune.Controls.Add(Label330)
        grpJune.Controls.Add(Label331) : grpJune.Controls.Add(Label332)
        grpJune.Controls.Add(Label333) : grpJune.Controls.Add(Label334)
        grpJune.Controls.Add(Label335) : grpJune.Controls.Add(Label336)
        grpJune.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        grpJune.ForeColor = System.Drawing.Color.MidnightBlue
        grpJune.Location = New System.Drawing.Point(200, 220)
        grpJune.Name = "grpJune"
        grpJune.Size = New System.Drawing.Size(198, 172)
        grpJune.TabIndex = 828
        grpJune.TabStop = False
        grpJune.Text = "June"
        '
        'Label288
        '
        Label288.BackColor = System.Drawing.Color.LightSteelBlue
        Label288.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label288.ForeColor = System.Drawing.Color.MidnightBlue
        Label288.Location = New System.Drawing.Point(166, 24)
        Label288.Name = "Label288"
        Label288.Size = New System.Drawing.Size(27, 12)
        Label288.TabIndex = 48
        Label288.Tag = ""
        Label288.Text = "S"
        Label288.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label289
        '
        Label289.BackColor = System.Drawing.Color.LightSteelBlue
        Label289.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label289.ForeColor = System.Drawing.Color.MidnightBlue
        Label289.Location = New System.Drawing.Point(139, 24)
        Label289.Name = "Label289"
        Label289.Size = New System.Drawing.Size(27, 12)
        Label289.TabIndex = 47
        Label289.Tag = ""
        Label289.Text = "F"
        Label289.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label290
        '
        Label290.BackColor = System.Drawing.Color.LightSteelBlue
        Label290.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label290.ForeColor = System.Drawing.Color.MidnightBlue
        Label290.Location = New System.Drawing.Point(112, 24)
        Label290.Name = "Label290"
        Label290.Size = New System.Drawing.Size(27, 12)
        Label290.TabIndex = 46
        Label290.Tag = ""
        Label290.Text = "T"
        Label290.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label291
        '
        Label291.BackColor = System.Drawing.Color.LightSteelBlue
        Label291.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label291.ForeColor = System.Drawing.Color.MidnightBlue
        Label291.Location = New System.Drawing.Point(85, 24)
        Label291.Name = "Label291"
        Label291.Size = New System.Drawing.Size(27, 12)
        Label291.TabIndex = 45
        Label291.Tag = ""
        Label291.Text = "W"
        Label291.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label292
        '
        Label292.BackColor = System.Drawing.Color.LightSteelBlue
        Label292.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label292.ForeColor = System.Drawing.Color.MidnightBlue
        Label292.Location = New System.Drawing.Point(58, 24)
        Label292.Name = "Label292"
        Label292.Size = New System.Drawing.Size(27, 12)
        Label292.TabIndex = 44
        Label292.Tag = ""
        Label292.Text = "T"
        Label292.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label293
        '
        Label293.BackColor = System.Drawing.Color.LightSteelBlue
        Label293.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label293.ForeColor = System.Drawing.Color.MidnightBlue
        Label293.Location = New System.Drawing.Point(31, 24)
        Label293.Name = "Label293"
        Label293.Size = New System.Drawing.Size(27, 12)
        Label293.TabIndex = 43
        Label293.Tag = ""
        Label293.Text = "M"
        Label293.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label294
        '
        Label294.BackColor = System.Drawing.Color.LightSteelBlue
        Label294.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label294.ForeColor = System.Drawing.Color.MidnightBlue
        Label294.Location = New System.Drawing.Point(4, 24)
        Label294.Name = "Label294"
        Label294.Size = New System.Drawing.Size(27, 12)
        Label294.TabIndex = 42
        Label294.Tag = ""
        Label294.Text = "S"
        Label294.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label295
        '
        Label295.BackColor = System.Drawing.Color.Orange
        Label295.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label295.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label295.ForeColor = System.Drawing.Color.Black
        Label295.Location = New System.Drawing.Point(166, 146)
        Label295.Name = "Label295"
        Label295.Size = New System.Drawing.Size(27, 22)
        Label295.TabIndex = 41
        Label295.Tag = "67"
        Label295.Text = "31"
        Label295.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label296
        '
        Label296.BackColor = System.Drawing.Color.Orange
        Label296.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label296.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label296.ForeColor = System.Drawing.Color.Black
        Label296.Location = New System.Drawing.Point(139, 146)
        Label296.Name = "Label296"
        Label296.Size = New System.Drawing.Size(27, 22)
        Label296.TabIndex = 40
        Label296.Tag = "66"
        Label296.Text = "31"
        Label296.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label297
        '
        Label297.BackColor = System.Drawing.Color.Orange
        Label297.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label297.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label297.ForeColor = System.Drawing.Color.Black
        Label297.Location = New System.Drawing.Point(112, 146)
        Label297.Name = "Label297"
        Label297.Size = New System.Drawing.Size(27, 22)
        Label297.TabIndex = 39
        Label297.Tag = "65"
        Label297.Text = "31"
        Label297.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label298
        '
        Label298.BackColor = System.Drawing.Color.Orange
        Label298.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label298.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label298.ForeColor = System.Drawing.Color.Black
        Label298.Location = New System.Drawing.Point(85, 146)
        Label298.Name = "Label298"
        Label298.Size = New System.Drawing.Size(27, 22)
        Label298.TabIndex = 38
        Label298.Tag = "64"
        Label298.Text = "31"
        Label298.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label299
        '
        Label299.BackColor = System.Drawing.Color.Orange
        Label299.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label299.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label299.ForeColor = System.Drawing.Color.Black
        Label299.Location = New System.Drawing.Point(58, 146)
        Label299.Name = "Label299"
        Label299.Size = New System.Drawing.Size(27, 22)
        Label299.TabIndex = 37
        Label299.Tag = "63"
        Label299.Text = "31"
        Label299.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label300
        '
        Label300.BackColor = System.Drawing.Color.Orange
        Label300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label300.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label300.ForeColor = System.Drawing.Color.Black
        Label300.Location = New System.Drawing.Point(31, 146)
        Label300.Name = "Label300"
        Label300.Size = New System.Drawing.Size(27, 22)
        Label300.TabIndex = 36
        Label300.Tag = "62"
        Label300.Text = "31"
        Label300.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label301
        '
        Label301.BackColor = System.Drawing.Color.Orange
        Label301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label301.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label301.ForeColor = System.Drawing.Color.Black
        Label301.Location = New System.Drawing.Point(4, 146)
        Label301.Name = "Label301"
        Label301.Size = New System.Drawing.Size(27, 22)
        Label301.TabIndex = 35
        Label301.Tag = "61"
        Label301.Text = "31"
        Label301.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label302
        '
        Label302.BackColor = System.Drawing.Color.Orange
        Label302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label302.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label302.ForeColor = System.Drawing.Color.Black
        Label302.Location = New System.Drawing.Point(166, 124)
        Label302.Name = "Label302"
        Label302.Size = New System.Drawing.Size(27, 22)
        Label302.TabIndex = 34
        Label302.Tag = "57"
        Label302.Text = "31"
        Label302.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label303
        '
        Label303.BackColor = System.Drawing.Color.Orange
        Label303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label303.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label303.ForeColor = System.Drawing.Color.Black
        Label303.Location = New System.Drawing.Point(139, 124)
        Label303.Name = "Label303"
        Label303.Size = New System.Drawing.Size(27, 22)
        Label303.TabIndex = 33
        Label303.Tag = "56"
        Label303.Text = "31"
        Label303.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label304
        '
        Label304.BackColor = System.Drawing.Color.Orange
        Label304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label304.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label304.ForeColor = System.Drawing.Color.Black
        Label304.Location = New System.Drawing.Point(112, 124)
        Label304.Name = "Label304"
        Label304.Size = New System.Drawing.Size(27, 22)
        Label304.TabIndex = 32
        Label304.Tag = "55"
        Label304.Text = "31"
        Label304.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label305
        '
        Label305.BackColor = System.Drawing.Color.Orange
        Label305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label305.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label305.ForeColor = System.Drawing.Color.Black
        Label305.Location = New System.Drawing.Point(85, 124)
        Label305.Name = "Label305"
        Label305.Size = New System.Drawing.Size(27, 22)
        Label305.TabIndex = 31
        Label305.Tag = "54"
        Label305.Text = "31"
        Label305.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label306
        '
        Label306.BackColor = System.Drawing.Color.Orange
        Label306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label306.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label306.ForeColor = System.Drawing.Color.Black
        Label306.Location = New System.Drawing.Point(58, 124)
        Label306.Name = "Label306"
        Label306.Size = New System.Drawing.Size(27, 22)
        Label306.TabIndex = 30
        Label306.Tag = "53"
        Label306.Text = "31"
        Label306.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label307
        '
        Label307.BackColor = System.Drawing.Color.Orange
        Label307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label307.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label307.ForeColor = System.Drawing.Color.Black
        Label307.Location = New System.Drawing.Point(31, 124)
        Label307.Name = "Label307"
        Label307.Size = New System.Drawing.Size(27, 22)
        Label307.TabIndex = 29
        Label307.Tag = "52"
        Label307.Text = "31"
        Label307.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label308
        '
        Label308.BackColor = System.Drawing.Color.Orange
        Label308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label308.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label308.ForeColor = System.Drawing.Color.Black
        Label308.Location = New System.Drawing.Point(4, 124)
        Label308.Name = "Label308"
        Label308.Size = New System.Drawing.Size(27, 22)
        Label308.TabIndex = 28
        Label308.Tag = "51"
        Label308.Text = "31"
        Label308.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label309
        '
        Label309.BackColor = System.Drawing.Color.Orange
        Label309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label309.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label309.ForeColor = System.Drawing.Color.Black
        Label309.Location = New System.Drawing.Point(166, 102)
        Label309.Name = "Label309"
        Label309.Size = New System.Drawing.Size(27, 22)
        Label309.TabIndex = 27
        Label309.Tag = "47"
        Label309.Text = "31"
        Label309.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label310
        '
        Label310.BackColor = System.Drawing.Color.Orange
        Label310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label310.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label310.ForeColor = System.Drawing.Color.Black
        Label310.Location = New System.Drawing.Point(139, 102)
        Label310.Name = "Label310"
        Label310.Size = New System.Drawing.Size(27, 22)
        Label310.TabIndex = 26
        Label310.Tag = "46"
        Label310.Text = "31"
        Label310.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label311
        '
        Label311.BackColor = System.Drawing.Color.Orange
        Label311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label311.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label311.ForeColor = System.Drawing.Color.Black
        Label311.Location = New System.Drawing.Point(112, 102)
        Label311.Name = "Label311"
        Label311.Size = New System.Drawing.Size(27, 22)
        Label311.TabIndex = 25
        Label311.Tag = "45"
        Label311.Text = "31"
        Label311.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label312
        '
        Label312.BackColor = System.Drawing.Color.Orange
        Label312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label312.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label312.ForeColor = System.Drawing.Color.Black
        Label312.Location = New System.Drawing.Point(85, 102)
        Label312.Name = "Label312"
        Label312.Size = New System.Drawing.Size(27, 22)
        Label312.TabIndex = 24
        Label312.Tag = "44"
        Label312.Text = "31"
        Label312.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label313
        '
        Label313.BackColor = System.Drawing.Color.Orange
        Label313.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label313.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label313.ForeColor = System.Drawing.Color.Black
        Label313.Location = New System.Drawing.Point(58, 102)
        Label313.Name = "Label313"
        Label313.Size = New System.Drawing.Size(27, 22)
        Label313.TabIndex = 23
        Label313.Tag = "43"
        Label313.Text = "31"
        Label313.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label314
        '
        Label314.BackColor = System.Drawing.Color.Orange
        Label314.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label314.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label314.ForeColor = System.Drawing.Color.Black
        Label314.Location = New System.Drawing.Point(31, 102)
        Label314.Name = "Label314"
        Label314.Size = New System.Drawing.Size(27, 22)
        Label314.TabIndex = 22
        Label314.Tag = "42"
        Label314.Text = "31"
        Label314.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label315
        '
        Label315.BackColor = System.Drawing.Color.Orange
        Label315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label315.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label315.ForeColor = System.Drawing.Color.Black
        Label315.Location = New System.Drawing.Point(4, 102)
        Label315.Name = "Label315"
        Label315.Size = New System.Drawing.Size(27, 22)
        Label315.TabIndex = 21
        Label315.Tag = "41"
        Label315.Text = "31"
        Label315.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label316
        '
        Label316.BackColor = System.Drawing.Color.Orange
        Label316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label316.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label316.ForeColor = System.Drawing.Color.Black
        Label316.Location = New System.Drawing.Point(166, 80)
        Label316.Name = "Label316"
        Label316.Size = New System.Drawing.Size(27, 22)
        Label316.TabIndex = 20
        Label316.Tag = "37"
        Label316.Text = "31"
        Label316.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label317
        '
        Label317.BackColor = System.Drawing.Color.Orange
        Label317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label317.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label317.ForeColor = System.Drawing.Color.Black
        Label317.Location = New System.Drawing.Point(139, 80)
        Label317.Name = "Label317"
        Label317.Size = New System.Drawing.Size(27, 22)
        Label317.TabIndex = 19
        Label317.Tag = "36"
        Label317.Text = "31"
        Label317.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label318
        '
        Label318.BackColor = System.Drawing.Color.Orange
        Label318.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label318.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label318.ForeColor = System.Drawing.Color.Black
        Label318.Location = New System.Drawing.Point(112, 80)
        Label318.Name = "Label318"
        Label318.Size = New System.Drawing.Size(27, 22)
        Label318.TabIndex = 18
        Label318.Tag = "35"
        Label318.Text = "31"
        Label318.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label319
        '
        Label319.BackColor = System.Drawing.Color.Orange
        Label319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label319.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label319.ForeColor = System.Drawing.Color.Black
        Label319.Location = New System.Drawing.Point(85, 80)
        Label319.Name = "Label319"
        Label319.Size = New System.Drawing.Size(27, 22)
        Label319.TabIndex = 17
        Label319.Tag = "34"
        Label319.Text = "31"
        Label319.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label320
        '
        Label320.BackColor = System.Drawing.Color.Orange
        Label320.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label320.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label320.ForeColor = System.Drawing.Color.Black
        Label320.Location = New System.Drawing.Point(58, 80)
        Label320.Name = "Label320"
        Label320.Size = New System.Drawing.Size(27, 22)
        Label320.TabIndex = 16
        Label320.Tag = "33"
        Label320.Text = "31"
        Label320.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label321
        '
        Label321.BackColor = System.Drawing.Color.Orange
        Label321.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label321.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label321.ForeColor = System.Drawing.Color.Black
        Label321.Location = New System.Drawing.Point(31, 80)
        Label321.Name = "Label321"
        Label321.Size = New System.Drawing.Size(27, 22)
        Label321.TabIndex = 15
        Label321.Tag = "32"
        Label321.Text = "31"
        Label321.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label322
        '
        Label322.BackColor = System.Drawing.Color.Orange
        Label322.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label322.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label322.ForeColor = System.Drawing.Color.Black
        Label322.Location = New System.Drawing.Point(4, 80)
        Label322.Name = "Label322"
        Label322.Size = New System.Drawing.Size(27, 22)
        Label322.TabIndex = 14
        Label322.Tag = "31"
        Label322.Text = "31"
        Label322.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label323
        '
        Label323.BackColor = System.Drawing.Color.Orange
        Label323.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label323.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label323.ForeColor = System.Drawing.Color.Black
        Label323.Location = New System.Drawing.Point(166, 58)
        Label323.Name = "Label323"
        Label323.Size = New System.Drawing.Size(27, 22)
        Label323.TabIndex = 13
        Label323.Tag = "27"
        Label323.Text = "31"
        Label323.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label324
        '
        Label324.BackColor = System.Drawing.Color.Orange
        Label324.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label324.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label324.ForeColor = System.Drawing.Color.Black
        Label324.Location = New System.Drawing.Point(139, 58)
        Label324.Name = "Label324"
        Label324.Size = New System.Drawing.Size(27, 22)
        Label324.TabIndex = 12
        Label324.Tag = "26"
        Label324.Text = "31"
        Label324.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label325
        '
        Label325.BackColor = System.Drawing.Color.Orange
        Label325.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label325.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label325.ForeColor = System.Drawing.Color.Black
        Label325.Location = New System.Drawing.Point(112, 58)
        Label325.Name = "Label325"
        Label325.Size = New System.Drawing.Size(27, 22)
        Label325.TabIndex = 11
        Label325.Tag = "25"
        Label325.Text = "31"
        Label325.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label326
        '
        Label326.BackColor = System.Drawing.Color.Orange
        Label326.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label326.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label326.ForeColor = System.Drawing.Color.Black
        Label326.Location = New System.Drawing.Point(85, 58)
        Label326.Name = "Label326"
        Label326.Size = New System.Drawing.Size(27, 22)
        Label326.TabIndex = 10
        Label326.Tag = "24"
        Label326.Text = "31"
        Label326.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label327
        '
        Label327.BackColor = System.Drawing.Color.Orange
        Label327.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label327.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label327.ForeColor = System.Drawing.Color.Black
        Label327.Location = New System.Drawing.Point(58, 58)
        Label327.Name = "Label327"
        Label327.Size = New System.Drawing.Size(27, 22)
        Label327.TabIndex = 9
        Label327.Tag = "23"
        Label327.Text = "31"
        Label327.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label328
        '
        Label328.BackColor = System.Drawing.Color.Orange
        Label328.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label328.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label328.ForeColor = System.Drawing.Color.Black
        Label328.Location = New System.Drawing.Point(31, 58)
        Label328.Name = "Label328"
        Label328.Size = New System.Drawing.Size(27, 22)
        Label328.TabIndex = 8
        Label328.Tag = "22"
        Label328.Text = "31"
        Label328.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label329
        '
        Label329.BackColor = System.Drawing.Color.Orange
        Label329.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label329.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label329.ForeColor = System.Drawing.Color.Black
        Label329.Location = New System.Drawing.Point(4, 58)
        Label329.Name = "Label329"
        Label329.Size = New System.Drawing.Size(27, 22)
        Label329.TabIndex = 7
        Label329.Tag = "21"
        Label329.Text = "31"
        Label329.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label330
        '
        Label330.BackColor = System.Drawing.Color.Orange
        Label330.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label330.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label330.ForeColor = System.Drawing.Color.Black
        Label330.Location = New System.Drawing.Point(166, 36)
        Label330.Name = "Label330"
        Label330.Size = New System.Drawing.Size(27, 22)
        Label330.TabIndex = 6
        Label330.Tag = "17"
        Label330.Text = "31"
        Label330.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label331
        '
        Label331.BackColor = System.Drawing.Color.Orange
        Label331.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label331.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label331.ForeColor = System.Drawing.Color.Black
        Label331.Location = New System.Drawing.Point(139, 36)
        Label331.Name = "Label331"
        Label331.Size = New System.Drawing.Size(27, 22)
        Label331.TabIndex = 5
        Label331.Tag = "16"
        Label331.Text = "31"
        Label331.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label332
        '
        Label332.BackColor = System.Drawing.Color.Orange
        Label332.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label332.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label332.ForeColor = System.Drawing.Color.Black
        Label332.Location = New System.Drawing.Point(112, 36)
        Label332.Name = "Label332"
        Label332.Size = New System.Drawing.Size(27, 22)
        Label332.TabIndex = 4
        Label332.Tag = "15"
        Label332.Text = "31"
        Label332.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label333
        '
        Label333.BackColor = System.Drawing.Color.Orange
        Label333.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label333.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label333.ForeColor = System.Drawing.Color.Black
        Label333.Location = New System.Drawing.Point(85, 36)
        Label333.Name = "Label333"
        Label333.Size = New System.Drawing.Size(27, 22)
        Label333.TabIndex = 3
        Label333.Tag = "14"
        Label333.Text = "31"
        Label333.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label334
        '
        Label334.BackColor = System.Drawing.Color.Orange
        Label334.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label334.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label334.ForeColor = System.Drawing.Color.Black
        Label334.Location = New System.Drawing.Point(58, 36)
        Label334.Name = "Label334"
        Label334.Size = New System.Drawing.Size(27, 22)
        Label334.TabIndex = 2
        Label334.Tag = "13"
        Label334.Text = "31"
        Label334.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label335
        '
        Label335.BackColor = System.Drawing.Color.Orange
        Label335.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label335.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label335.ForeColor = System.Drawing.Color.Black
        Label335.Location = New System.Drawing.Point(31, 36)
        Label335.Name = "Label335"
        Label335.Size = New System.Drawing.Size(27, 22)
        Label335.TabIndex = 1
        Label335.Tag = "12"
        Label335.Text = "31"
        Label335.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label336
        '
        Label336.BackColor = System.Drawing.Color.Orange
        Label336.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label336.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label336.ForeColor = System.Drawing.Color.Black
        Label336.Location = New System.Drawing.Point(4, 36)
        Label336.Name = "Label336"
        Label336.Size = New System.Drawing.Size(27, 22)
        Label336.TabIndex = 0
        Label336.Tag = "11"
        Label336.Text = "31"
        Label336.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grpMay
        '
        grpMay.BackColor = System.Drawing.SystemColors.Control
        grpMay.Controls.Add(Label337) : grpMay.Controls.Add(Label338)
        grpMay.Controls.Add(Label339) : grpMay.Controls.Add(Label340)
        grpMay.Controls.Add(Label341) : grpMay.Controls.Add(Label342)
        grpMay.Controls.Add(Label343) : grpMay.Controls.Add(Label344)
        grpMay.Controls.Add(Label345) : grpMay.Controls.Add(Label346)
        grpMay.Controls.Add(Label347) : grpMay.Controls.Add(Label348)
        grpMay.Controls.Add(Label349) : grpMay.Controls.Add(Label350)
        grpMay.Controls.Add(Label351) : grpMay.Controls.Add(Label352)
        grpMay.Controls.Add(Label353) : grpMay.Controls.Add(Label354)
        grpMay.Controls.Add(Label355) : grpMay.Controls.Add(Label356)
        grpMay.Controls.Add(Label357) : grpMay.Controls.Add(Label358)
        grpMay.Controls.Add(Label359) : grpMay.Controls.Add(Label360)
        grpMay.Controls.Add(Label361) : grpMay.Controls.Add(Label362)
        grpMay.Controls.Add(Label363) : grpMay.Controls.Add(Label364)
        grpMay.Controls.Add(Label365) : grpMay.Controls.Add(Label366)
        grpMay.Controls.Add(Label367) : grpMay.Controls.Add(Label368)
        grpMay.Controls.Add(Label369) : grpMay.Controls.Add(Label370)
        grpMay.Controls.Add(Label371) : grpMay.Controls.Add(Label372)
        grpMay.Controls.Add(Label373) : grpMay.Controls.Add(Label374)
        grpMay.Controls.Add(Label375) : grpMay.Controls.Add(Label376)
        grpMay.Controls.Add(Label377) : grpMay.Controls.Add(Label378)
        grpMay.Controls.Add(Label379) : grpMay.Controls.Add(Label380)
        grpMay.Controls.Add(Label381) : grpMay.Controls.Add(Label382)
        grpMay.Controls.Add(Label383) : grpMay.Controls.Add(Label384)
        grpMay.Controls.Add(Label385)
        grpMay.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        grpMay.ForeColor = System.Drawing.Color.MidnightBlue
        grpMay.Location = New System.Drawing.Point(4, 220)
        grpMay.Name = "grpMay"
        grpMay.Size = New System.Drawing.Size(198, 172)
        grpMay.TabIndex = 827
        grpMay.TabStop = False
        grpMay.Text = "May"
        '
        'Label337
        '
        Label337.BackColor = System.Drawing.Color.LightSteelBlue
        Label337.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label337.ForeColor = System.Drawing.Color.MidnightBlue
        Label337.Location = New System.Drawing.Point(166, 24)
        Label337.Name = "Label337"
        Label337.Size = New System.Drawing.Size(27, 12)
        Label337.TabIndex = 48
        Label337.Tag = ""
        Label337.Text = "S"
        Label337.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label338
        '
        Label338.BackColor = System.Drawing.Color.LightSteelBlue
        Label338.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label338.ForeColor = System.Drawing.Color.MidnightBlue
        Label338.Location = New System.Drawing.Point(139, 24)
        Label338.Name = "Label338"
        Label338.Size = New System.Drawing.Size(27, 12)
        Label338.TabIndex = 47
        Label338.Tag = ""
        Label338.Text = "F"
        Label338.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label339
        '
        Label339.BackColor = System.Drawing.Color.LightSteelBlue
        Label339.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label339.ForeColor = System.Drawing.Color.MidnightBlue
        Label339.Location = New System.Drawing.Point(112, 24)
        Label339.Name = "Label339"
        Label339.Size = New System.Drawing.Size(27, 12)
        Label339.TabIndex = 46
        Label339.Tag = ""
        Label339.Text = "T"
        Label339.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label340
        '
        Label340.BackColor = System.Drawing.Color.LightSteelBlue
        Label340.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

#End Region

End Class
