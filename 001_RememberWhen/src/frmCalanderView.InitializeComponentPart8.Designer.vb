Partial Public Class frmCalanderView
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Me.Label340.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label340.Location = New System.Drawing.Point(85, 24)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(27, 12)
        Me.Label340.TabIndex = 45
        Me.Label340.Tag = ""
        Me.Label340.Text = "W"
        Me.Label340.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label341
        '
        Me.Label341.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label341.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label341.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label341.Location = New System.Drawing.Point(58, 24)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(27, 12)
        Me.Label341.TabIndex = 44
        Me.Label341.Tag = ""
        Me.Label341.Text = "T"
        Me.Label341.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label342
        '
        Me.Label342.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label342.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label342.Location = New System.Drawing.Point(31, 24)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(27, 12)
        Me.Label342.TabIndex = 43
        Me.Label342.Tag = ""
        Me.Label342.Text = "M"
        Me.Label342.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label343
        '
        Me.Label343.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label343.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label343.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label343.Location = New System.Drawing.Point(4, 24)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(27, 12)
        Me.Label343.TabIndex = 42
        Me.Label343.Tag = ""
        Me.Label343.Text = "S"
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label344
        '
        Me.Label344.BackColor = System.Drawing.Color.Orange
        Me.Label344.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label344.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.ForeColor = System.Drawing.Color.Black
        Me.Label344.Location = New System.Drawing.Point(166, 146)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(27, 22)
        Me.Label344.TabIndex = 41
        Me.Label344.Tag = "67"
        Me.Label344.Text = "31"
        Me.Label344.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label345
        '
        Me.Label345.BackColor = System.Drawing.Color.Orange
        Me.Label345.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label345.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label345.ForeColor = System.Drawing.Color.Black
        Me.Label345.Location = New System.Drawing.Point(139, 146)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(27, 22)
        Me.Label345.TabIndex = 40
        Me.Label345.Tag = "66"
        Me.Label345.Text = "31"
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label346
        '
        Me.Label346.BackColor = System.Drawing.Color.Orange
        Me.Label346.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label346.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.ForeColor = System.Drawing.Color.Black
        Me.Label346.Location = New System.Drawing.Point(112, 146)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(27, 22)
        Me.Label346.TabIndex = 39
        Me.Label346.Tag = "65"
        Me.Label346.Text = "31"
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label347
        '
        Me.Label347.BackColor = System.Drawing.Color.Orange
        Me.Label347.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label347.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.ForeColor = System.Drawing.Color.Black
        Me.Label347.Location = New System.Drawing.Point(85, 146)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(27, 22)
        Me.Label347.TabIndex = 38
        Me.Label347.Tag = "64"
        Me.Label347.Text = "31"
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label348
        '
        Me.Label348.BackColor = System.Drawing.Color.Orange
        Me.Label348.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label348.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.ForeColor = System.Drawing.Color.Black
        Me.Label348.Location = New System.Drawing.Point(58, 146)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(27, 22)
        Me.Label348.TabIndex = 37
        Me.Label348.Tag = "63"
        Me.Label348.Text = "31"
        Me.Label348.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label349
        '
        Me.Label349.BackColor = System.Drawing.Color.Orange
        Me.Label349.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label349.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label349.ForeColor = System.Drawing.Color.Black
        Me.Label349.Location = New System.Drawing.Point(31, 146)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(27, 22)
        Me.Label349.TabIndex = 36
        Me.Label349.Tag = "62"
        Me.Label349.Text = "31"
        Me.Label349.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label350
        '
        Me.Label350.BackColor = System.Drawing.Color.Orange
        Me.Label350.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label350.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.ForeColor = System.Drawing.Color.Black
        Me.Label350.Location = New System.Drawing.Point(4, 146)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(27, 22)
        Me.Label350.TabIndex = 35
        Me.Label350.Tag = "61"
        Me.Label350.Text = "31"
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label351
        '
        Me.Label351.BackColor = System.Drawing.Color.Orange
        Me.Label351.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label351.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.ForeColor = System.Drawing.Color.Black
        Me.Label351.Location = New System.Drawing.Point(166, 124)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(27, 22)
        Me.Label351.TabIndex = 34
        Me.Label351.Tag = "57"
        Me.Label351.Text = "31"
        Me.Label351.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label352
        '
        Me.Label352.BackColor = System.Drawing.Color.Orange
        Me.Label352.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label352.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.ForeColor = System.Drawing.Color.Black
        Me.Label352.Location = New System.Drawing.Point(139, 124)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(27, 22)
        Me.Label352.TabIndex = 33
        Me.Label352.Tag = "56"
        Me.Label352.Text = "31"
        Me.Label352.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label353
        '
        Me.Label353.BackColor = System.Drawing.Color.Orange
        Me.Label353.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label353.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label353.ForeColor = System.Drawing.Color.Black
        Me.Label353.Location = New System.Drawing.Point(112, 124)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(27, 22)
        Me.Label353.TabIndex = 32
        Me.Label353.Tag = "55"
        Me.Label353.Text = "31"
        Me.Label353.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label354
        '
        Me.Label354.BackColor = System.Drawing.Color.Orange
        Me.Label354.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label354.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.ForeColor = System.Drawing.Color.Black
        Me.Label354.Location = New System.Drawing.Point(85, 124)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(27, 22)
        Me.Label354.TabIndex = 31
        Me.Label354.Tag = "54"
        Me.Label354.Text = "31"
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label355
        '
        Me.Label355.BackColor = System.Drawing.Color.Orange
        Me.Label355.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label355.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label355.ForeColor = System.Drawing.Color.Black
        Me.Label355.Location = New System.Drawing.Point(58, 124)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(27, 22)
        Me.Label355.TabIndex = 30
        Me.Label355.Tag = "53"
        Me.Label355.Text = "31"
        Me.Label355.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label356
        '
        Me.Label356.BackColor = System.Drawing.Color.Orange
        Me.Label356.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label356.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label356.ForeColor = System.Drawing.Color.Black
        Me.Label356.Location = New System.Drawing.Point(31, 124)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(27, 22)
        Me.Label356.TabIndex = 29
        Me.Label356.Tag = "52"
        Me.Label356.Text = "31"
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label357
        '
        Me.Label357.BackColor = System.Drawing.Color.Orange
        Me.Label357.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label357.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.ForeColor = System.Drawing.Color.Black
        Me.Label357.Location = New System.Drawing.Point(4, 124)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(27, 22)
        Me.Label357.TabIndex = 28
        Me.Label357.Tag = "51"
        Me.Label357.Text = "31"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label358
        '
        Me.Label358.BackColor = System.Drawing.Color.Orange
        Me.Label358.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label358.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.ForeColor = System.Drawing.Color.Black
        Me.Label358.Location = New System.Drawing.Point(166, 102)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(27, 22)
        Me.Label358.TabIndex = 27
        Me.Label358.Tag = "47"
        Me.Label358.Text = "31"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label359
        '
        Me.Label359.BackColor = System.Drawing.Color.Orange
        Me.Label359.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label359.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.ForeColor = System.Drawing.Color.Black
        Me.Label359.Location = New System.Drawing.Point(139, 102)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(27, 22)
        Me.Label359.TabIndex = 26
        Me.Label359.Tag = "46"
        Me.Label359.Text = "31"
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label360
        '
        Me.Label360.BackColor = System.Drawing.Color.Orange
        Me.Label360.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label360.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label360.ForeColor = System.Drawing.Color.Black
        Me.Label360.Location = New System.Drawing.Point(112, 102)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(27, 22)
        Me.Label360.TabIndex = 25
        Me.Label360.Tag = "45"
        Me.Label360.Text = "31"
        Me.Label360.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label361
        '
        Me.Label361.BackColor = System.Drawing.Color.Orange
        Me.Label361.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label361.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label361.ForeColor = System.Drawing.Color.Black
        Me.Label361.Location = New System.Drawing.Point(85, 102)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(27, 22)
        Me.Label361.TabIndex = 24
        Me.Label361.Tag = "44"
        Me.Label361.Text = "31"
        Me.Label361.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label362
        '
        Me.Label362.BackColor = System.Drawing.Color.Orange
        Me.Label362.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label362.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label362.ForeColor = System.Drawing.Color.Black
        Me.Label362.Location = New System.Drawing.Point(58, 102)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(27, 22)
        Me.Label362.TabIndex = 23
        Me.Label362.Tag = "43"
        Me.Label362.Text = "31"
        Me.Label362.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label363
        '
        Me.Label363.BackColor = System.Drawing.Color.Orange
        Me.Label363.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label363.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label363.ForeColor = System.Drawing.Color.Black
        Me.Label363.Location = New System.Drawing.Point(31, 102)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(27, 22)
        Me.Label363.TabIndex = 22
        Me.Label363.Tag = "42"
        Me.Label363.Text = "31"
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label364
        '
        Me.Label364.BackColor = System.Drawing.Color.Orange
        Me.Label364.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label364.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label364.ForeColor = System.Drawing.Color.Black
        Me.Label364.Location = New System.Drawing.Point(4, 102)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(27, 22)
        Me.Label364.TabIndex = 21
        Me.Label364.Tag = "41"
        Me.Label364.Text = "31"
        Me.Label364.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label365
        '
        Me.Label365.BackColor = System.Drawing.Color.Orange
        Me.Label365.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label365.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.ForeColor = System.Drawing.Color.Black
        Me.Label365.Location = New System.Drawing.Point(166, 80)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(27, 22)
        Me.Label365.TabIndex = 20
        Me.Label365.Tag = "37"
        Me.Label365.Text = "31"
        Me.Label365.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label366
        '
        Me.Label366.BackColor = System.Drawing.Color.Orange
        Me.Label366.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label366.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.ForeColor = System.Drawing.Color.Black
        Me.Label366.Location = New System.Drawing.Point(139, 80)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(27, 22)
        Me.Label366.TabIndex = 19
        Me.Label366.Tag = "36"
        Me.Label366.Text = "31"
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label367
        '
        Me.Label367.BackColor = System.Drawing.Color.Orange
        Me.Label367.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label367.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label367.ForeColor = System.Drawing.Color.Black
        Me.Label367.Location = New System.Drawing.Point(112, 80)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(27, 22)
        Me.Label367.TabIndex = 18
        Me.Label367.Tag = "35"
        Me.Label367.Text = "31"
        Me.Label367.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label368
        '
        Me.Label368.BackColor = System.Drawing.Color.Orange
        Me.Label368.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label368.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label368.ForeColor = System.Drawing.Color.Black
        Me.Label368.Location = New System.Drawing.Point(85, 80)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(27, 22)
        Me.Label368.TabIndex = 17
        Me.Label368.Tag = "34"
        Me.Label368.Text = "31"
        Me.Label368.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label369
        '
        Me.Label369.BackColor = System.Drawing.Color.Orange
        Me.Label369.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label369.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label369.ForeColor = System.Drawing.Color.Black
        Me.Label369.Location = New System.Drawing.Point(58, 80)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(27, 22)
        Me.Label369.TabIndex = 16
        Me.Label369.Tag = "33"
        Me.Label369.Text = "31"
        Me.Label369.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label370
        '
        Me.Label370.BackColor = System.Drawing.Color.Orange
        Me.Label370.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label370.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label370.ForeColor = System.Drawing.Color.Black
        Me.Label370.Location = New System.Drawing.Point(31, 80)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(27, 22)
        Me.Label370.TabIndex = 15
        Me.Label370.Tag = "32"
        Me.Label370.Text = "31"
        Me.Label370.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label371
        '
        Me.Label371.BackColor = System.Drawing.Color.Orange
        Me.Label371.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label371.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label371.ForeColor = System.Drawing.Color.Black
        Me.Label371.Location = New System.Drawing.Point(4, 80)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(27, 22)
        Me.Label371.TabIndex = 14
        Me.Label371.Tag = "31"
        Me.Label371.Text = "31"
        Me.Label371.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label372
        '
        Me.Label372.BackColor = System.Drawing.Color.Orange
        Me.Label372.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label372.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label372.ForeColor = System.Drawing.Color.Black
        Me.Label372.Location = New System.Drawing.Point(166, 58)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(27, 22)
        Me.Label372.TabIndex = 13
        Me.Label372.Tag = "27"
        Me.Label372.Text = "31"
        Me.Label372.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label373
        '
        Me.Label373.BackColor = System.Drawing.Color.Orange
        Me.Label373.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label373.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label373.ForeColor = System.Drawing.Color.Black
        Me.Label373.Location = New System.Drawing.Point(139, 58)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(27, 22)
        Me.Label373.TabIndex = 12
        Me.Label373.Tag = "26"
        Me.Label373.Text = "31"
        Me.Label373.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label374
        '
        Me.Label374.BackColor = System.Drawing.Color.Orange
        Me.Label374.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label374.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label374.ForeColor = System.Drawing.Color.Black
        Me.Label374.Location = New System.Drawing.Point(112, 58)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(27, 22)
        Me.Label374.TabIndex = 11
        Me.Label374.Tag = "25"
        Me.Label374.Text = "31"
        Me.Label374.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label375
        '
        Me.Label375.BackColor = System.Drawing.Color.Orange
        Me.Label375.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label375.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label375.ForeColor = System.Drawing.Color.Black
        Me.Label375.Location = New System.Drawing.Point(85, 58)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(27, 22)
        Me.Label375.TabIndex = 10
        Me.Label375.Tag = "24"
        Me.Label375.Text = "31"
        Me.Label375.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label376
        '
        Me.Label376.BackColor = System.Drawing.Color.Orange
        Me.Label376.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label376.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label376.ForeColor = System.Drawing.Color.Black
        Me.Label376.Location = New System.Drawing.Point(58, 58)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(27, 22)
        Me.Label376.TabIndex = 9
        Me.Label376.Tag = "23"
        Me.Label376.Text = "31"
        Me.Label376.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label377
        '
        Me.Label377.BackColor = System.Drawing.Color.Orange
        Me.Label377.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label377.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label377.ForeColor = System.Drawing.Color.Black
        Me.Label377.Location = New System.Drawing.Point(31, 58)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(27, 22)
        Me.Label377.TabIndex = 8
        Me.Label377.Tag = "22"
        Me.Label377.Text = "31"
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label378
        '
        Me.Label378.BackColor = System.Drawing.Color.Orange
        Me.Label378.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label378.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label378.ForeColor = System.Drawing.Color.Black
        Me.Label378.Location = New System.Drawing.Point(4, 58)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(27, 22)
        Me.Label378.TabIndex = 7
        Me.Label378.Tag = "21"
        Me.Label378.Text = "31"
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label379
        '
        Me.Label379.BackColor = System.Drawing.Color.Orange
        Me.Label379.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label379.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label379.ForeColor = System.Drawing.Color.Black
        Me.Label379.Location = New System.Drawing.Point(166, 36)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(27, 22)
        Me.Label379.TabIndex = 6
        Me.Label379.Tag = "17"
        Me.Label379.Text = "31"
        Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label380
        '
        Me.Label380.BackColor = System.Drawing.Color.Orange
        Me.Label380.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label380.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label380.ForeColor = System.Drawing.Color.Black
        Me.Label380.Location = New System.Drawing.Point(139, 36)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(27, 22)
        Me.Label380.TabIndex = 5
        Me.Label380.Tag = "16"
        Me.Label380.Text = "31"
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label381
        '
        Me.Label381.BackColor = System.Drawing.Color.Orange
        Me.Label381.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label381.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label381.ForeColor = System.Drawing.Color.Black
        Me.Label381.Location = New System.Drawing.Point(112, 36)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(27, 22)
        Me.Label381.TabIndex = 4
        Me.Label381.Tag = "15"
        Me.Label381.Text = "31"
        Me.Label381.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label382
        '
        Me.Label382.BackColor = System.Drawing.Color.Orange
        Me.Label382.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label382.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label382.ForeColor = System.Drawing.Color.Black
        Me.Label382.Location = New System.Drawing.Point(85, 36)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(27, 22)
        Me.Label382.TabIndex = 3
        Me.Label382.Tag = "14"
        Me.Label382.Text = "31"
        Me.Label382.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label383
        '
        Me.Label383.BackColor = System.Drawing.Color.Orange
        Me.Label383.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label383.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label383.ForeColor = System.Drawing.Color.Black
        Me.Label383.Location = New System.Drawing.Point(58, 36)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(27, 22)
        Me.Label383.TabIndex = 2
        Me.Label383.Tag = "13"
        Me.Label383.Text = "31"
        Me.Label383.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label384
        '
        Me.Label384.BackColor = System.Drawing.Color.Orange
        Me.Label384.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label384.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label384.ForeColor = System.Drawing.Color.Black
        Me.Label384.Location = New System.Drawing.Point(31, 36)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(27, 22)
        Me.Label384.TabIndex = 1
        Me.Label384.Tag = "12"
        Me.Label384.Text = "31"
        Me.Label384.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label385
        '
        Me.Label385.BackColor = System.Drawing.Color.Orange
        Me.Label385.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label385.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label385.ForeColor = System.Drawing.Color.Black
        Me.Label385.Location = New System.Drawing.Point(4, 36)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(27, 22)
        Me.Label385.TabIndex = 0
        Me.Label385.Tag = "11"
        Me.Label385.Text = "31"
        Me.Label385.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpDecember
        '
        Me.grpDecember.BackColor = System.Drawing.SystemColors.Control
        Me.grpDecember.Controls.Add(Me.Label386)
        Me.grpDecember.Controls.Add(Me.Label387)
        Me.grpDecember.Controls.Add(Me.Label388)
        Me.grpDecember.Controls.Add(Me.Label389)
        Me.grpDecember.Controls.Add(Me.Label390)
        Me.grpDecember.Controls.Add(Me.Label391)
        Me.grpDecember.Controls.Add(Me.Label392)
        Me.grpDecember.Controls.Add(Me.Label393)
        Me.grpDecember.Controls.Add(Me.Label394)
        Me.grpDecember.Controls.Add(Me.Label395)
        Me.grpDecember.Controls.Add(Me.Label396)
        Me.grpDecember.Controls.Add(Me.Label397)
        Me.grpDecember.Controls.Add(Me.Label398)
        Me.grpDecember.Controls.Add(Me.Label399)
        Me.grpDecember.Controls.Add(Me.Label400)
        Me.grpDecember.Controls.Add(Me.Label401)
        Me.grpDecember.Controls.Add(Me.Label402)
        Me.grpDecember.Controls.Add(Me.Label403)
        Me.grpDecember.Controls.Add(Me.Label404)
        Me.grpDecember.Controls.Add(Me.Label405)
        Me.grpDecember.Controls.Add(Me.Label406)
        Me.grpDecember.Controls.Add(Me.Label407)
        Me.grpDecember.Controls.Add(Me.Label408)
        Me.grpDecember.Controls.Add(Me.Label409)
        Me.grpDecember.Controls.Add(Me.Label410)
        Me.grpDecember.Controls.Add(Me.Label411)
        Me.grpDecember.Controls.Add(Me.Label412)
        Me.grpDecember.Controls.Add(Me.Label413)
        Me.grpDecember.Controls.Add(Me.Label414)
        Me.grpDecember.Controls.Add(Me.Label415)
        Me.grpDecember.Controls.Add(Me.Label416)
        Me.grpDecember.Controls.Add(Me.Label417)
        Me.grpDecember.Controls.Add(Me.Label418)
        Me.grpDecember.Controls.Add(Me.Label419)
        Me.grpDecember.Controls.Add(Me.Label420)
        Me.grpDecember.Controls.Add(Me.Label421)
        Me.grpDecember.Controls.Add(Me.Label422)
        Me.grpDecember.Controls.Add(Me.Label423)
        Me.grpDecember.Controls.Add(Me.Label424)
        Me.grpDecember.Controls.Add(Me.Label425)
        Me.grpDecember.Controls.Add(Me.Label426)
        Me.grpDecember.Controls.Add(Me.Label427)
        Me.grpDecember.Controls.Add(Me.Label428)
        Me.grpDecember.Controls.Add(Me.Label429)
        Me.grpDecember.Controls.Add(Me.Label430)
        Me.grpDecember.Controls.Add(Me.Label431)
        Me.grpDecember.Controls.Add(Me.Label432)
        Me.grpDecember.Controls.Add(Me.Label433)
        Me.grpDecember.Controls.Add(Me.Label434)
        Me.grpDecember.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.grpDecember.ForeColor = System.Drawing.Color.MidnightBlue
        Me.grpDecember.Location = New System.Drawing.Point(592, 392)
        Me.grpDecember.Name = "grpDecember"
        Me.grpDecember.Size = New System.Drawing.Size(198, 172)
        Me.grpDecember.TabIndex = 834
        Me.grpDecember.TabStop = False
        Me.grpDecember.Text = "December"
        '
        'Label386
        '
        Me.Label386.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label386.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label386.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label386.Location = New System.Drawing.Point(166, 24)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(27, 12)
        Me.Label386.TabIndex = 48
        Me.Label386.Tag = ""
        Me.Label386.Text = "S"
        Me.Label386.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label387
        '
        Me.Label387.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label387.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label387.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label387.Location = New System.Drawing.Point(139, 24)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(27, 12)
        Me.Label387.TabIndex = 47
        Me.Label387.Tag = ""
        Me.Label387.Text = "F"
        Me.Label387.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label388
        '
        Me.Label388.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label388.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label388.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label388.Location = New System.Drawing.Point(112, 24)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(27, 12)
        Me.Label388.TabIndex = 46
        Me.Label388.Tag = ""
        Me.Label388.Text = "T"
        Me.Label388.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label389
        '
        Me.Label389.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label389.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label389.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label389.Location = New System.Drawing.Point(85, 24)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(27, 12)
        Me.Label389.TabIndex = 45
        Me.Label389.Tag = ""
        Me.Label389.Text = "W"
        Me.Label389.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label390
        '
        Me.Label390.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label390.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label390.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label390.Location = New System.Drawing.Point(58, 24)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(27, 12)
        Me.Label390.TabIndex = 44
        Me.Label390.Tag = ""
        Me.Label390.Text = "T"
        Me.Label390.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label391
        '
        Me.Label391.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label391.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label391.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label391.Location = New System.Drawing.Point(31, 24)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(27, 12)
        Me.Label391.TabIndex = 43
        Me.Label391.Tag = ""
        Me.Label391.Text = "M"
        Me.Label391.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label392
        '
        Me.Label392.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label392.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label392.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label392.Location = New System.Drawing.Point(4, 24)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(27, 12)
        Me.Label392.TabIndex = 42
        Me.Label392.Tag = ""
        Me.Label392.Text = "S"
        Me.Label392.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label393
        '
        Me.Label393.BackColor = System.Drawing.Color.Orange
        Me.Label393.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label393.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label393.ForeColor = System.Drawing.Color.Black
        Me.Label393.Location = New System.Drawing.Point(166, 146)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(27, 22)
        Me.Label393.TabIndex = 41
        Me.Label393.Tag = "67"
        Me.Label393.Text = "31"
        Me.Label393.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label394
        '
        Me.Label394.BackColor = System.Drawing.Color.Orange
        Me.Label394.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label394.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label394.ForeColor = System.Drawing.Color.Black
        Me.Label394.Location = New System.Drawing.Point(139, 146)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(27, 22)
        Me.Label394.TabIndex = 40
        Me.Label394.Tag = "66"
        Me.Label394.Text = "31"
        Me.Label394.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label395
        '
        Me.Label395.BackColor = System.Drawing.Color.Orange
        Me.Label395.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label395.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
