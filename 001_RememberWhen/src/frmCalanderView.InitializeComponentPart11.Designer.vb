Partial Class frmCalanderView
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()

        Me.Label505.BackColor = System.Drawing.Color.Orange
        Me.Label505.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label505.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label505.ForeColor = System.Drawing.Color.Black
        Me.Label505.Location = New System.Drawing.Point(166, 102)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(27, 22)
        Me.Label505.TabIndex = 27
        Me.Label505.Tag = "47"
        Me.Label505.Text = "31"
        Me.Label505.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label506
        '
        Me.Label506.BackColor = System.Drawing.Color.Orange
        Me.Label506.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label506.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label506.ForeColor = System.Drawing.Color.Black
        Me.Label506.Location = New System.Drawing.Point(139, 102)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(27, 22)
        Me.Label506.TabIndex = 26
        Me.Label506.Tag = "46"
        Me.Label506.Text = "31"
        Me.Label506.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label507
        '
        Me.Label507.BackColor = System.Drawing.Color.Orange
        Me.Label507.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label507.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label507.ForeColor = System.Drawing.Color.Black
        Me.Label507.Location = New System.Drawing.Point(112, 102)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(27, 22)
        Me.Label507.TabIndex = 25
        Me.Label507.Tag = "45"
        Me.Label507.Text = "31"
        Me.Label507.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label508
        '
        Me.Label508.BackColor = System.Drawing.Color.Orange
        Me.Label508.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label508.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label508.ForeColor = System.Drawing.Color.Black
        Me.Label508.Location = New System.Drawing.Point(85, 102)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(27, 22)
        Me.Label508.TabIndex = 24
        Me.Label508.Tag = "44"
        Me.Label508.Text = "31"
        Me.Label508.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label509
        '
        Me.Label509.BackColor = System.Drawing.Color.Orange
        Me.Label509.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label509.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label509.ForeColor = System.Drawing.Color.Black
        Me.Label509.Location = New System.Drawing.Point(58, 102)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(27, 22)
        Me.Label509.TabIndex = 23
        Me.Label509.Tag = "43"
        Me.Label509.Text = "31"
        Me.Label509.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label510
        '
        Me.Label510.BackColor = System.Drawing.Color.Orange
        Me.Label510.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label510.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label510.ForeColor = System.Drawing.Color.Black
        Me.Label510.Location = New System.Drawing.Point(31, 102)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(27, 22)
        Me.Label510.TabIndex = 22
        Me.Label510.Tag = "42"
        Me.Label510.Text = "31"
        Me.Label510.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label511
        '
        Me.Label511.BackColor = System.Drawing.Color.Orange
        Me.Label511.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label511.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label511.ForeColor = System.Drawing.Color.Black
        Me.Label511.Location = New System.Drawing.Point(4, 102)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(27, 22)
        Me.Label511.TabIndex = 21
        Me.Label511.Tag = "41"
        Me.Label511.Text = "31"
        Me.Label511.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label512
        '
        Me.Label512.BackColor = System.Drawing.Color.Orange
        Me.Label512.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label512.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label512.ForeColor = System.Drawing.Color.Black
        Me.Label512.Location = New System.Drawing.Point(166, 80)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(27, 22)
        Me.Label512.TabIndex = 20
        Me.Label512.Tag = "37"
        Me.Label512.Text = "31"
        Me.Label512.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label513
        '
        Me.Label513.BackColor = System.Drawing.Color.Orange
        Me.Label513.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label513.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label513.ForeColor = System.Drawing.Color.Black
        Me.Label513.Location = New System.Drawing.Point(139, 80)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(27, 22)
        Me.Label513.TabIndex = 19
        Me.Label513.Tag = "36"
        Me.Label513.Text = "31"
        Me.Label513.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label514
        '
        Me.Label514.BackColor = System.Drawing.Color.Orange
        Me.Label514.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label514.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label514.ForeColor = System.Drawing.Color.Black
        Me.Label514.Location = New System.Drawing.Point(112, 80)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(27, 22)
        Me.Label514.TabIndex = 18
        Me.Label514.Tag = "35"
        Me.Label514.Text = "31"
        Me.Label514.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label515
        '
        Me.Label515.BackColor = System.Drawing.Color.Orange
        Me.Label515.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label515.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label515.ForeColor = System.Drawing.Color.Black
        Me.Label515.Location = New System.Drawing.Point(85, 80)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(27, 22)
        Me.Label515.TabIndex = 17
        Me.Label515.Tag = "34"
        Me.Label515.Text = "31"
        Me.Label515.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label516
        '
        Me.Label516.BackColor = System.Drawing.Color.Orange
        Me.Label516.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label516.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label516.ForeColor = System.Drawing.Color.Black
        Me.Label516.Location = New System.Drawing.Point(58, 80)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(27, 22)
        Me.Label516.TabIndex = 16
        Me.Label516.Tag = "33"
        Me.Label516.Text = "31"
        Me.Label516.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label517
        '
        Me.Label517.BackColor = System.Drawing.Color.Orange
        Me.Label517.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label517.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label517.ForeColor = System.Drawing.Color.Black
        Me.Label517.Location = New System.Drawing.Point(31, 80)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(27, 22)
        Me.Label517.TabIndex = 15
        Me.Label517.Tag = "32"
        Me.Label517.Text = "31"
        Me.Label517.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label518
        '
        Me.Label518.BackColor = System.Drawing.Color.Orange
        Me.Label518.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label518.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label518.ForeColor = System.Drawing.Color.Black
        Me.Label518.Location = New System.Drawing.Point(4, 80)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(27, 22)
        Me.Label518.TabIndex = 14
        Me.Label518.Tag = "31"
        Me.Label518.Text = "31"
        Me.Label518.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label519
        '
        Me.Label519.BackColor = System.Drawing.Color.Orange
        Me.Label519.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label519.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label519.ForeColor = System.Drawing.Color.Black
        Me.Label519.Location = New System.Drawing.Point(166, 58)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(27, 22)
        Me.Label519.TabIndex = 13
        Me.Label519.Tag = "27"
        Me.Label519.Text = "31"
        Me.Label519.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label520
        '
        Me.Label520.BackColor = System.Drawing.Color.Orange
        Me.Label520.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label520.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label520.ForeColor = System.Drawing.Color.Black
        Me.Label520.Location = New System.Drawing.Point(139, 58)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(27, 22)
        Me.Label520.TabIndex = 12
        Me.Label520.Tag = "26"
        Me.Label520.Text = "31"
        Me.Label520.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label521
        '
        Me.Label521.BackColor = System.Drawing.Color.Orange
        Me.Label521.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label521.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label521.ForeColor = System.Drawing.Color.Black
        Me.Label521.Location = New System.Drawing.Point(112, 58)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(27, 22)
        Me.Label521.TabIndex = 11
        Me.Label521.Tag = "25"
        Me.Label521.Text = "31"
        Me.Label521.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label522
        '
        Me.Label522.BackColor = System.Drawing.Color.Orange
        Me.Label522.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label522.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label522.ForeColor = System.Drawing.Color.Black
        Me.Label522.Location = New System.Drawing.Point(85, 58)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(27, 22)
        Me.Label522.TabIndex = 10
        Me.Label522.Tag = "24"
        Me.Label522.Text = "31"
        Me.Label522.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label523
        '
        Me.Label523.BackColor = System.Drawing.Color.Orange
        Me.Label523.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label523.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label523.ForeColor = System.Drawing.Color.Black
        Me.Label523.Location = New System.Drawing.Point(58, 58)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(27, 22)
        Me.Label523.TabIndex = 9
        Me.Label523.Tag = "23"
        Me.Label523.Text = "31"
        Me.Label523.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label524
        '
        Me.Label524.BackColor = System.Drawing.Color.Orange
        Me.Label524.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label524.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label524.ForeColor = System.Drawing.Color.Black
        Me.Label524.Location = New System.Drawing.Point(31, 58)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(27, 22)
        Me.Label524.TabIndex = 8
        Me.Label524.Tag = "22"
        Me.Label524.Text = "31"
        Me.Label524.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label525
        '
        Me.Label525.BackColor = System.Drawing.Color.Orange
        Me.Label525.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label525.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label525.ForeColor = System.Drawing.Color.Black
        Me.Label525.Location = New System.Drawing.Point(4, 58)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(27, 22)
        Me.Label525.TabIndex = 7
        Me.Label525.Tag = "21"
        Me.Label525.Text = "31"
        Me.Label525.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label526
        '
        Me.Label526.BackColor = System.Drawing.Color.Orange
        Me.Label526.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label526.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label526.ForeColor = System.Drawing.Color.Black
        Me.Label526.Location = New System.Drawing.Point(166, 36)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(27, 22)
        Me.Label526.TabIndex = 6
        Me.Label526.Tag = "17"
        Me.Label526.Text = "31"
        Me.Label526.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label527
        '
        Me.Label527.BackColor = System.Drawing.Color.Orange
        Me.Label527.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label527.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label527.ForeColor = System.Drawing.Color.Black
        Me.Label527.Location = New System.Drawing.Point(139, 36)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(27, 22)
        Me.Label527.TabIndex = 5
        Me.Label527.Tag = "16"
        Me.Label527.Text = "31"
        Me.Label527.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label528
        '
        Me.Label528.BackColor = System.Drawing.Color.Orange
        Me.Label528.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label528.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label528.ForeColor = System.Drawing.Color.Black
        Me.Label528.Location = New System.Drawing.Point(112, 36)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(27, 22)
        Me.Label528.TabIndex = 4
        Me.Label528.Tag = "15"
        Me.Label528.Text = "31"
        Me.Label528.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label529
        '
        Me.Label529.BackColor = System.Drawing.Color.Orange
        Me.Label529.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label529.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label529.ForeColor = System.Drawing.Color.Black
        Me.Label529.Location = New System.Drawing.Point(85, 36)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(27, 22)
        Me.Label529.TabIndex = 3
        Me.Label529.Tag = "14"
        Me.Label529.Text = "31"
        Me.Label529.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label530
        '
        Me.Label530.BackColor = System.Drawing.Color.Orange
        Me.Label530.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label530.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label530.ForeColor = System.Drawing.Color.Black
        Me.Label530.Location = New System.Drawing.Point(58, 36)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(27, 22)
        Me.Label530.TabIndex = 2
        Me.Label530.Tag = "13"
        Me.Label530.Text = "31"
        Me.Label530.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label531
        '
        Me.Label531.BackColor = System.Drawing.Color.Orange
        Me.Label531.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label531.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label531.ForeColor = System.Drawing.Color.Black
        Me.Label531.Location = New System.Drawing.Point(31, 36)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(27, 22)
        Me.Label531.TabIndex = 1
        Me.Label531.Tag = "12"
        Me.Label531.Text = "31"
        Me.Label531.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label532
        '
        Me.Label532.BackColor = System.Drawing.Color.Orange
        Me.Label532.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label532.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label532.ForeColor = System.Drawing.Color.Black
        Me.Label532.Location = New System.Drawing.Point(4, 36)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(27, 22)
        Me.Label532.TabIndex = 0
        Me.Label532.Tag = "11"
        Me.Label532.Text = "31"
        Me.Label532.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grpSeptember
        '
        Me.grpSeptember.BackColor = System.Drawing.SystemColors.Control
        Me.grpSeptember.Controls.Add(Me.Label533)
        Me.grpSeptember.Controls.Add(Me.Label534)
        Me.grpSeptember.Controls.Add(Me.Label535)
        Me.grpSeptember.Controls.Add(Me.Label536)
        Me.grpSeptember.Controls.Add(Me.Label537)
        Me.grpSeptember.Controls.Add(Me.Label538)
        Me.grpSeptember.Controls.Add(Me.Label539)
        Me.grpSeptember.Controls.Add(Me.Label540)
        Me.grpSeptember.Controls.Add(Me.Label541)
        Me.grpSeptember.Controls.Add(Me.Label542)
        Me.grpSeptember.Controls.Add(Me.Label543)
        Me.grpSeptember.Controls.Add(Me.Label544)
        Me.grpSeptember.Controls.Add(Me.Label545)
        Me.grpSeptember.Controls.Add(Me.Label546)
        Me.grpSeptember.Controls.Add(Me.Label547)
        Me.grpSeptember.Controls.Add(Me.Label548)
        Me.grpSeptember.Controls.Add(Me.Label549)
        Me.grpSeptember.Controls.Add(Me.Label550)
        Me.grpSeptember.Controls.Add(Me.Label551)
        Me.grpSeptember.Controls.Add(Me.Label552)
        Me.grpSeptember.Controls.Add(Me.Label553)
        Me.grpSeptember.Controls.Add(Me.Label554)
        Me.grpSeptember.Controls.Add(Me.Label555)
        Me.grpSeptember.Controls.Add(Me.Label556)
        Me.grpSeptember.Controls.Add(Me.Label557)
        Me.grpSeptember.Controls.Add(Me.Label558)
        Me.grpSeptember.Controls.Add(Me.Label559)
        Me.grpSeptember.Controls.Add(Me.Label560)
        Me.grpSeptember.Controls.Add(Me.Label561)
        Me.grpSeptember.Controls.Add(Me.Label562)
        Me.grpSeptember.Controls.Add(Me.Label563)
        Me.grpSeptember.Controls.Add(Me.Label564)
        Me.grpSeptember.Controls.Add(Me.Label565)
        Me.grpSeptember.Controls.Add(Me.Label566)
        Me.grpSeptember.Controls.Add(Me.Label567)
        Me.grpSeptember.Controls.Add(Me.Label568)
        Me.grpSeptember.Controls.Add(Me.Label569)
        Me.grpSeptember.Controls.Add(Me.Label570)
        Me.grpSeptember.Controls.Add(Me.Label571)
        Me.grpSeptember.Controls.Add(Me.Label572)
        Me.grpSeptember.Controls.Add(Me.Label573)
        Me.grpSeptember.Controls.Add(Me.Label574)
        Me.grpSeptember.Controls.Add(Me.Label575)
        Me.grpSeptember.Controls.Add(Me.Label576)
        Me.grpSeptember.Controls.Add(Me.Label577)
        Me.grpSeptember.Controls.Add(Me.Label578)
        Me.grpSeptember.Controls.Add(Me.Label579)
        Me.grpSeptember.Controls.Add(Me.Label580)
        Me.grpSeptember.Controls.Add(Me.Label581)
        Me.grpSeptember.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.grpSeptember.ForeColor = System.Drawing.Color.MidnightBlue
        Me.grpSeptember.Location = New System.Drawing.Point(4, 392)
        Me.grpSeptember.Name = "grpSeptember"
        Me.grpSeptember.Size = New System.Drawing.Size(198, 172)
        Me.grpSeptember.TabIndex = 831
        Me.grpSeptember.TabStop = False
        Me.grpSeptember.Text = "September"
        '
        'Label533
        '
        Me.Label533.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label533.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label533.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label533.Location = New System.Drawing.Point(166, 24)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(27, 12)
        Me.Label533.TabIndex = 48
        Me.Label533.Tag = ""
        Me.Label533.Text = "S"
        Me.Label533.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label534
        '
        Me.Label534.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label534.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label534.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label534.Location = New System.Drawing.Point(139, 24)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(27, 12)
        Me.Label534.TabIndex = 47
        Me.Label534.Tag = ""
        Me.Label534.Text = "F"
        Me.Label534.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label535
        '
        Me.Label535.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label535.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label535.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label535.Location = New System.Drawing.Point(112, 24)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(27, 12)
        Me.Label535.TabIndex = 46
        Me.Label535.Tag = ""
        Me.Label535.Text = "T"
        Me.Label535.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label536
        '
        Me.Label536.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label536.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label536.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label536.Location = New System.Drawing.Point(85, 24)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(27, 12)
        Me.Label536.TabIndex = 45
        Me.Label536.Tag = ""
        Me.Label536.Text = "W"
        Me.Label536.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label537
        '
        Me.Label537.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label537.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label537.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label537.Location = New System.Drawing.Point(58, 24)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(27, 12)
        Me.Label537.TabIndex = 44
        Me.Label537.Tag = ""
        Me.Label537.Text = "T"
        Me.Label537.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label538
        '
        Me.Label538.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label538.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label538.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label538.Location = New System.Drawing.Point(31, 24)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(27, 12)
        Me.Label538.TabIndex = 43
        Me.Label538.Tag = ""
        Me.Label538.Text = "M"
        Me.Label538.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label539
        '
        Me.Label539.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label539.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label539.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label539.Location = New System.Drawing.Point(4, 24)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(27, 12)
        Me.Label539.TabIndex = 42
        Me.Label539.Tag = ""
        Me.Label539.Text = "S"
        Me.Label539.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label540
        '
        Me.Label540.BackColor = System.Drawing.Color.Orange
        Me.Label540.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label540.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label540.ForeColor = System.Drawing.Color.Black
        Me.Label540.Location = New System.Drawing.Point(166, 146)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(27, 22)
        Me.Label540.TabIndex = 41
        Me.Label540.Tag = "67"
        Me.Label540.Text = "31"
        Me.Label540.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label541
        '
        Me.Label541.BackColor = System.Drawing.Color.Orange
        Me.Label541.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label541.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label541.ForeColor = System.Drawing.Color.Black
        Me.Label541.Location = New System.Drawing.Point(139, 146)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(27, 22)
        Me.Label541.TabIndex = 40
        Me.Label541.Tag = "66"
        Me.Label541.Text = "31"
        Me.Label541.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label542
        '
        Me.Label542.BackColor = System.Drawing.Color.Orange
        Me.Label542.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label542.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label542.ForeColor = System.Drawing.Color.Black
        Me.Label542.Location = New System.Drawing.Point(112, 146)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(27, 22)
        Me.Label542.TabIndex = 39
        Me.Label542.Tag = "65"
        Me.Label542.Text = "31"
        Me.Label542.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label543
        '
        Me.Label543.BackColor = System.Drawing.Color.Orange
        Me.Label543.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label543.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label543.ForeColor = System.Drawing.Color.Black
        Me.Label543.Location = New System.Drawing.Point(85, 146)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(27, 22)
        Me.Label543.TabIndex = 38
        Me.Label543.Tag = "64"
        Me.Label543.Text = "31"
        Me.Label543.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label544
        '
        Me.Label544.BackColor = System.Drawing.Color.Orange
        Me.Label544.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label544.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label544.ForeColor = System.Drawing.Color.Black
        Me.Label544.Location = New System.Drawing.Point(58, 146)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(27, 22)
        Me.Label544.TabIndex = 37
        Me.Label544.Tag = "63"
        Me.Label544.Text = "31"
        Me.Label544.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label545
        '
        Me.Label545.BackColor = System.Drawing.Color.Orange
        Me.Label545.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label545.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label545.ForeColor = System.Drawing.Color.Black
        Me.Label545.Location = New System.Drawing.Point(31, 146)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(27, 22)
        Me.Label545.TabIndex = 36
        Me.Label545.Tag = "62"
        Me.Label545.Text = "31"
        Me.Label545.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label546
        '
        Me.Label546.BackColor = System.Drawing.Color.Orange
        Me.Label546.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label546.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label546.ForeColor = System.Drawing.Color.Black
        Me.Label546.Location = New System.Drawing.Point(4, 146)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(27, 22)
        Me.Label546.TabIndex = 35
        Me.Label546.Tag = "61"
        Me.Label546.Text = "31"
        Me.Label546.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label547
        '
        Me.Label547.BackColor = System.Drawing.Color.Orange
        Me.Label547.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label547.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label547.ForeColor = System.Drawing.Color.Black
        Me.Label547.Location = New System.Drawing.Point(166, 124)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(27, 22)
        Me.Label547.TabIndex = 34
        Me.Label547.Tag = "57"
        Me.Label547.Text = "31"
        Me.Label547.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label548
        '
        Me.Label548.BackColor = System.Drawing.Color.Orange
        Me.Label548.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label548.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label548.ForeColor = System.Drawing.Color.Black
        Me.Label548.Location = New System.Drawing.Point(139, 124)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(27, 22)
        Me.Label548.TabIndex = 33
        Me.Label548.Tag = "56"
        Me.Label548.Text = "31"
        Me.Label548.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label549
        '
        Me.Label549.BackColor = System.Drawing.Color.Orange
        Me.Label549.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label549.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label549.ForeColor = System.Drawing.Color.Black
        Me.Label549.Location = New System.Drawing.Point(112, 124)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(27, 22)
        Me.Label549.TabIndex = 32
        Me.Label549.Tag = "55"
        Me.Label549.Text = "31"
        Me.Label549.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label550
        '
        Me.Label550.BackColor = System.Drawing.Color.Orange
        Me.Label550.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label550.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label550.ForeColor = System.Drawing.Color.Black
        Me.Label550.Location = New System.Drawing.Point(85, 124)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(27, 22)
        Me.Label550.TabIndex = 31
        Me.Label550.Tag = "54"
        Me.Label550.Text = "31"
        Me.Label550.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label551
        '
        Me.Label551.BackColor = System.Drawing.Color.Orange
        Me.Label551.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label551.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label551.ForeColor = System.Drawing.Color.Black
        Me.Label551.Location = New System.Drawing.Point(58, 124)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(27, 22)
        Me.Label551.TabIndex = 30
        Me.Label551.Tag = "53"
        Me.Label551.Text = "31"
        Me.Label551.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label552
        '
        Me.Label552.BackColor = System.Drawing.Color.Orange
        Me.Label552.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label552.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label552.ForeColor = System.Drawing.Color.Black
        Me.Label552.Location = New System.Drawing.Point(31, 124)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(27, 22)
        Me.Label552.TabIndex = 29
        Me.Label552.Tag = "52"
        Me.Label552.Text = "31"
        Me.Label552.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label553
        '
        Me.Label553.BackColor = System.Drawing.Color.Orange
        Me.Label553.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label553.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label553.ForeColor = System.Drawing.Color.Black
        Me.Label553.Location = New System.Drawing.Point(4, 124)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(27, 22)
        Me.Label553.TabIndex = 28
        Me.Label553.Tag = "51"
        Me.Label553.Text = "31"
        Me.Label553.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label554
        '
        Me.Label554.BackColor = System.Drawing.Color.Orange
        Me.Label554.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label554.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label554.ForeColor = System.Drawing.Color.Black
        Me.Label554.Location = New System.Drawing.Point(166, 102)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(27, 22)
        Me.Label554.TabIndex = 27
        Me.Label554.Tag = "47"
        Me.Label554.Text = "31"
        Me.Label554.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label555
        '
        Me.Label555.BackColor = System.Drawing.Color.Orange
        Me.Label555.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label555.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label555.ForeColor = System.Drawing.Color.Black
        Me.Label555.Location = New System.Drawing.Point(139, 102)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(27, 22)
        Me.Label555.TabIndex = 26
        Me.Label555.Tag = "46"
        Me.Label555.Text = "31"
        Me.Label555.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label556
        '
        Me.Label556.BackColor = System.Drawing.Color.Orange
        Me.Label556.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label556.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label556.ForeColor = System.Drawing.Color.Black
        Me.Label556.Location = New System.Drawing.Point(112, 102)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(27, 22)
        Me.Label556.TabIndex = 25
        Me.Label556.Tag = "45"
        Me.Label556.Text = "31"
        Me.Label556.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label557
        '
        Me.Label557.BackColor = System.Drawing.Color.Orange
        Me.Label557.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label557.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label557.ForeColor = System.Drawing.Color.Black
        Me.Label557.Location = New System.Drawing.Point(85, 102)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(27, 22)
        Me.Label557.TabIndex = 24
        Me.Label557.Tag = "44"
        Me.Label557.Text = "31"
        Me.Label557.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label558
        '
        Me.Label558.BackColor = System.Drawing.Color.Orange
        Me.Label558.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label558.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label558.ForeColor = System.Drawing.Color.Black
        Me.Label558.Location = New System.Drawing.Point(58, 102)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(27, 22)
        Me.Label558.TabIndex = 23
        Me.Label558.Tag = "43"
        Me.Label558.Text = "31"
        Me.Label558.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label559
        '
        Me.Label559.BackColor = System.Drawing.Color.Orange
        Me.Label559.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label559.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label559.ForeColor = System.Drawing.Color.Black
        Me.Label559.Location = New System.Drawing.Point(31, 102)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(27, 22)
    End Sub

#End Region

End Class 'frmCalanderView
