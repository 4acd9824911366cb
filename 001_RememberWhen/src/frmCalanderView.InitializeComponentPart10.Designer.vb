Imports System.Data.SqlClient
Imports KMMenuComponent
Imports System.Drawing.Printing
Imports RTBExVB

Partial Public Class frmCalanderView
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        Label450.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label450.ForeColor = Color.Black
        Label450.Location = New Point(139, 124)
        Label450.Name = "Label450"
        Label450.Size = New Size(27, 22)
        Label450.TabIndex = 33
        Label450.Tag = "56"
        Label450.Text = "31"
        Label450.TextAlign = ContentAlignment.TopRight
        '
        'Label451
        '
        Label451.BackColor = Color.Orange
        Label451.BorderStyle = BorderStyle.FixedSingle
        Label451.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label451.ForeColor = Color.Black
        Label451.Location = New Point(112, 124)
        Label451.Name = "Label451"
        Label451.Size = New Size(27, 22)
        Label451.TabIndex = 32
        Label451.Tag = "55"
        Label451.Text = "31"
        Label451.TextAlign = ContentAlignment.TopRight
        '
        'Label452
        '
        Label452.BackColor = Color.Orange
        Label452.BorderStyle = BorderStyle.FixedSingle
        Label452.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label452.ForeColor = Color.Black
        Label452.Location = New Point(85, 124)
        Label452.Name = "Label452"
        Label452.Size = New Size(27, 22)
        Label452.TabIndex = 31
        Label452.Tag = "54"
        Label452.Text = "31"
        Label452.TextAlign = ContentAlignment.TopRight
        '
        'Label453
        '
        Label453.BackColor = Color.Orange
        Label453.BorderStyle = BorderStyle.FixedSingle
        Label453.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label453.ForeColor = Color.Black
        Label453.Location = New Point(58, 124)
        Label453.Name = "Label453"
        Label453.Size = New Size(27, 22)
        Label453.TabIndex = 30
        Label453.Tag = "53"
        Label453.Text = "31"
        Label453.TextAlign = ContentAlignment.TopRight
        '
        'Label454
        '
        Label454.BackColor = Color.Orange
        Label454.BorderStyle = BorderStyle.FixedSingle
        Label454.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label454.ForeColor = Color.Black
        Label454.Location = New Point(31, 124)
        Label454.Name = "Label454"
        Label454.Size = New Size(27, 22)
        Label454.TabIndex = 29
        Label454.Tag = "52"
        Label454.Text = "31"
        Label454.TextAlign = ContentAlignment.TopRight
        '
        'Label455
        '
        Label455.BackColor = Color.Orange
        Label455.BorderStyle = BorderStyle.FixedSingle
        Label455.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label455.ForeColor = Color.Black
        Label455.Location = New Point(4, 124)
        Label455.Name = "Label455"
        Label455.Size = New Size(27, 22)
        Label455.TabIndex = 28
        Label455.Tag = "51"
        Label455.Text = "31"
        Label455.TextAlign = ContentAlignment.TopRight
        '
        'Label456
        '
        Label456.BackColor = Color.Orange
        Label456.BorderStyle = BorderStyle.FixedSingle
        Label456.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label456.ForeColor = Color.Black
        Label456.Location = New Point(166, 102)
        Label456.Name = "Label456"
        Label456.Size = New Size(27, 22)
        Label456.TabIndex = 27
        Label456.Tag = "47"
        Label456.Text = "31"
        Label456.TextAlign = ContentAlignment.TopRight
        '
        'Label457
        '
        Label457.BackColor = Color.Orange
        Label457.BorderStyle = BorderStyle.FixedSingle
        Label457.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label457.ForeColor = Color.Black
        Label457.Location = New Point(139, 102)
        Label457.Name = "Label457"
        Label457.Size = New Size(27, 22)
        Label457.TabIndex = 26
        Label457.Tag = "46"
        Label457.Text = "31"
        Label457.TextAlign = ContentAlignment.TopRight
        '
        'Label458
        '
        Label458.BackColor = Color.Orange
        Label458.BorderStyle = BorderStyle.FixedSingle
        Label458.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label458.ForeColor = Color.Black
        Label458.Location = New Point(112, 102)
        Label458.Name = "Label458"
        Label458.Size = New Size(27, 22)
        Label458.TabIndex = 25
        Label458.Tag = "45"
        Label458.Text = "31"
        Label458.TextAlign = ContentAlignment.TopRight
        '
        'Label459
        '
        Label459.BackColor = Color.Orange
        Label459.BorderStyle = BorderStyle.FixedSingle
        Label459.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label459.ForeColor = Color.Black
        Label459.Location = New Point(85, 102)
        Label459.Name = "Label459"
        Label459.Size = New Size(27, 22)
        Label459.TabIndex = 24
        Label459.Tag = "44"
        Label459.Text = "31"
        Label459.TextAlign = ContentAlignment.TopRight
        '
        'Label460
        '
        Label460.BackColor = Color.Orange
        Label460.BorderStyle = BorderStyle.FixedSingle
        Label460.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label460.ForeColor = Color.Black
        Label460.Location = New Point(58, 102)
        Label460.Name = "Label460"
        Label460.Size = New Size(27, 22)
        Label460.TabIndex = 23
        Label460.Tag = "43"
        Label460.Text = "31"
        Label460.TextAlign = ContentAlignment.TopRight
        '
        'Label461
        '
        Label461.BackColor = Color.Orange
        Label461.BorderStyle = BorderStyle.FixedSingle
        Label461.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label461.ForeColor = Color.Black
        Label461.Location = New Point(31, 102)
        Label461.Name = "Label461"
        Label461.Size = New Size(27, 22)
        Label461.TabIndex = 22
        Label461.Tag = "42"
        Label461.Text = "31"
        Label461.TextAlign = ContentAlignment.TopRight
        '
        'Label462
        '
        Label462.BackColor = Color.Orange
        Label462.BorderStyle = BorderStyle.FixedSingle
        Label462.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label462.ForeColor = Color.Black
        Label462.Location = New Point(4, 102)
        Label462.Name = "Label462"
        Label462.Size = New Size(27, 22)
        Label462.TabIndex = 21
        Label462.Tag = "41"
        Label462.Text = "31"
        Label462.TextAlign = ContentAlignment.TopRight
        '
        'Label463
        '
        Label463.BackColor = Color.Orange
        Label463.BorderStyle = BorderStyle.FixedSingle
        Label463.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label463.ForeColor = Color.Black
        Label463.Location = New Point(166, 80)
        Label463.Name = "Label463"
        Label463.Size = New Size(27, 22)
        Label463.TabIndex = 20
        Label463.Tag = "37"
        Label463.Text = "31"
        Label463.TextAlign = ContentAlignment.TopRight
        '
        'Label464
        '
        Label464.BackColor = Color.Orange
        Label464.BorderStyle = BorderStyle.FixedSingle
        Label464.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label464.ForeColor = Color.Black
        Label464.Location = New Point(139, 80)
        Label464.Name = "Label464"
        Label464.Size = New Size(27, 22)
        Label464.TabIndex = 19
        Label464.Tag = "36"
        Label464.Text = "31"
        Label464.TextAlign = ContentAlignment.TopRight
        '
        'Label465
        '
        Label465.BackColor = Color.Orange
        Label465.BorderStyle = BorderStyle.FixedSingle
        Label465.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label465.ForeColor = Color.Black
        Label465.Location = New Point(112, 80)
        Label465.Name = "Label465"
        Label465.Size = New Size(27, 22)
        Label465.TabIndex = 18
        Label465.Tag = "35"
        Label465.Text = "31"
        Label465.TextAlign = ContentAlignment.TopRight
        '
        'Label466
        '
        Label466.BackColor = Color.Orange
        Label466.BorderStyle = BorderStyle.FixedSingle
        Label466.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label466.ForeColor = Color.Black
        Label466.Location = New Point(85, 80)
        Label466.Name = "Label466"
        Label466.Size = New Size(27, 22)
        Label466.TabIndex = 17
        Label466.Tag = "34"
        Label466.Text = "31"
        Label466.TextAlign = ContentAlignment.TopRight
        '
        'Label467
        '
        Label467.BackColor = Color.Orange
        Label467.BorderStyle = BorderStyle.FixedSingle
        Label467.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label467.ForeColor = Color.Black
        Label467.Location = New Point(58, 80)
        Label467.Name = "Label467"
        Label467.Size = New Size(27, 22)
        Label467.TabIndex = 16
        Label467.Tag = "33"
        Label467.Text = "31"
        Label467.TextAlign = ContentAlignment.TopRight
        '
        'Label468
        '
        Label468.BackColor = Color.Orange
        Label468.BorderStyle = BorderStyle.FixedSingle
        Label468.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label468.ForeColor = Color.Black
        Label468.Location = New Point(31, 80)
        Label468.Name = "Label468"
        Label468.Size = New Size(27, 22)
        Label468.TabIndex = 15
        Label468.Tag = "32"
        Label468.Text = "31"
        Label468.TextAlign = ContentAlignment.TopRight
        '
        'Label469
        '
        Label469.BackColor = Color.Orange
        Label469.BorderStyle = BorderStyle.FixedSingle
        Label469.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label469.ForeColor = Color.Black
        Label469.Location = New Point(4, 80)
        Label469.Name = "Label469"
        Label469.Size = New Size(27, 22)
        Label469.TabIndex = 14
        Label469.Tag = "31"
        Label469.Text = "31"
        Label469.TextAlign = ContentAlignment.TopRight
        '
        'Label470
        '
        Label470.BackColor = Color.Orange
        Label470.BorderStyle = BorderStyle.FixedSingle
        Label470.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label470.ForeColor = Color.Black
        Label470.Location = New Point(166, 58)
        Label470.Name = "Label470"
        Label470.Size = New Size(27, 22)
        Label470.TabIndex = 13
        Label470.Tag = "27"
        Label470.Text = "31"
        Label470.TextAlign = ContentAlignment.TopRight
        '
        'Label471
        '
        Label471.BackColor = Color.Orange
        Label471.BorderStyle = BorderStyle.FixedSingle
        Label471.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label471.ForeColor = Color.Black
        Label471.Location = New Point(139, 58)
        Label471.Name = "Label471"
        Label471.Size = New Size(27, 22)
        Label471.TabIndex = 12
        Label471.Tag = "26"
        Label471.Text = "31"
        Label471.TextAlign = ContentAlignment.TopRight
        '
        'Label472
        '
        Label472.BackColor = Color.Orange
        Label472.BorderStyle = BorderStyle.FixedSingle
        Label472.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label472.ForeColor = Color.Black
        Label472.Location = New Point(112, 58)
        Label472.Name = "Label472"
        Label472.Size = New Size(27, 22)
        Label472.TabIndex = 11
        Label472.Tag = "25"
        Label472.Text = "31"
        Label472.TextAlign = ContentAlignment.TopRight
        '
        'Label473
        '
        Label473.BackColor = Color.Orange
        Label473.BorderStyle = BorderStyle.FixedSingle
        Label473.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label473.ForeColor = Color.Black
        Label473.Location = New Point(85, 58)
        Label473.Name = "Label473"
        Label473.Size = New Size(27, 22)
        Label473.TabIndex = 10
        Label473.Tag = "24"
        Label473.Text = "31"
        Label473.TextAlign = ContentAlignment.TopRight
        '
        'Label474
        '
        Label474.BackColor = Color.Orange
        Label474.BorderStyle = BorderStyle.FixedSingle
        Label474.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label474.ForeColor = Color.Black
        Label474.Location = New Point(58, 58)
        Label474.Name = "Label474"
        Label474.Size = New Size(27, 22)
        Label474.TabIndex = 9
        Label474.Tag = "23"
        Label474.Text = "31"
        Label474.TextAlign = ContentAlignment.TopRight
        '
        'Label475
        '
        Label475.BackColor = Color.Orange
        Label475.BorderStyle = BorderStyle.FixedSingle
        Label475.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label475.ForeColor = Color.Black
        Label475.Location = New Point(31, 58)
        Label475.Name = "Label475"
        Label475.Size = New Size(27, 22)
        Label475.TabIndex = 8
        Label475.Tag = "22"
        Label475.Text = "31"
        Label475.TextAlign = ContentAlignment.TopRight
        '
        'Label476
        '
        Label476.BackColor = Color.Orange
        Label476.BorderStyle = BorderStyle.FixedSingle
        Label476.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label476.ForeColor = Color.Black
        Label476.Location = New Point(4, 58)
        Label476.Name = "Label476"
        Label476.Size = New Size(27, 22)
        Label476.TabIndex = 7
        Label476.Tag = "21"
        Label476.Text = "31"
        Label476.TextAlign = ContentAlignment.TopRight
        '
        'Label477
        '
        Label477.BackColor = Color.Orange
        Label477.BorderStyle = BorderStyle.FixedSingle
        Label477.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label477.ForeColor = Color.Black
        Label477.Location = New Point(166, 36)
        Label477.Name = "Label477"
        Label477.Size = New Size(27, 22)
        Label477.TabIndex = 6
        Label477.Tag = "17"
        Label477.Text = "31"
        Label477.TextAlign = ContentAlignment.TopRight
        '
        'Label478
        '
        Label478.BackColor = Color.Orange
        Label478.BorderStyle = BorderStyle.FixedSingle
        Label478.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label478.ForeColor = Color.Black
        Label478.Location = New Point(139, 36)
        Label478.Name = "Label478"
        Label478.Size = New Size(27, 22)
        Label478.TabIndex = 5
        Label478.Tag = "16"
        Label478.Text = "31"
        Label478.TextAlign = ContentAlignment.TopRight
        '
        'Label479
        '
        Label479.BackColor = Color.Orange
        Label479.BorderStyle = BorderStyle.FixedSingle
        Label479.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label479.ForeColor = Color.Black
        Label479.Location = New Point(112, 36)
        Label479.Name = "Label479"
        Label479.Size = New Size(27, 22)
        Label479.TabIndex = 4
        Label479.Tag = "15"
        Label479.Text = "31"
        Label479.TextAlign = ContentAlignment.TopRight
        '
        'Label480
        '
        Label480.BackColor = Color.Orange
        Label480.BorderStyle = BorderStyle.FixedSingle
        Label480.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label480.ForeColor = Color.Black
        Label480.Location = New Point(85, 36)
        Label480.Name = "Label480"
        Label480.Size = New Size(27, 22)
        Label480.TabIndex = 3
        Label480.Tag = "14"
        Label480.Text = "31"
        Label480.TextAlign = ContentAlignment.TopRight
        '
        'Label481
        '
        Label481.BackColor = Color.Orange
        Label481.BorderStyle = BorderStyle.FixedSingle
        Label481.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label481.ForeColor = Color.Black
        Label481.Location = New Point(58, 36)
        Label481.Name = "Label481"
        Label481.Size = New Size(27, 22)
        Label481.TabIndex = 2
        Label481.Tag = "13"
        Label481.Text = "31"
        Label481.TextAlign = ContentAlignment.TopRight
        '
        'Label482
        '
        Label482.BackColor = Color.Orange
        Label482.BorderStyle = BorderStyle.FixedSingle
        Label482.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label482.ForeColor = Color.Black
        Label482.Location = New Point(31, 36)
        Label482.Name = "Label482"
        Label482.Size = New Size(27, 22)
        Label482.TabIndex = 1
        Label482.Tag = "12"
        Label482.Text = "31"
        Label482.TextAlign = ContentAlignment.TopRight
        '
        'Label483
        '
        Label483.BackColor = Color.Orange
        Label483.BorderStyle = BorderStyle.FixedSingle
        Label483.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label483.ForeColor = Color.Black
        Label483.Location = New Point(4, 36)
        Label483.Name = "Label483"
        Label483.Size = New Size(27, 22)
        Label483.TabIndex = 0
        Label483.Tag = "11"
        Label483.Text = "31"
        Label483.TextAlign = ContentAlignment.TopRight
        '
        'grpOctober
        '
        grpOctober.BackColor = SystemColors.Control
        grpOctober.Controls.Add(Label484)
        grpOctober.Controls.Add(Label485)
        grpOctober.Controls.Add(Label486)
        grpOctober.Controls.Add(Label487)
        grpOctober.Controls.Add(Label488)
        grpOctober.Controls.Add(Label489)
        grpOctober.Controls.Add(Label490)
        grpOctober.Controls.Add(Label491)
        grpOctober.Controls.Add(Label492)
        grpOctober.Controls.Add(Label493)
        grpOctober.Controls.Add(Label494)
        grpOctober.Controls.Add(Label495)
        grpOctober.Controls.Add(Label496)
        grpOctober.Controls.Add(Label497)
        grpOctober.Controls.Add(Label498)
        grpOctober.Controls.Add(Label499)
        grpOctober.Controls.Add(Label500)
        grpOctober.Controls.Add(Label501)
        grpOctober.Controls.Add(Label502)
        grpOctober.Controls.Add(Label503)
        grpOctober.Controls.Add(Label504)
        grpOctober.Controls.Add(Label505)
        grpOctober.Controls.Add(Label506)
        grpOctober.Controls.Add(Label507)
        grpOctober.Controls.Add(Label508)
        grpOctober.Controls.Add(Label509)
        grpOctober.Controls.Add(Label510)
        grpOctober.Controls.Add(Label511)
        grpOctober.Controls.Add(Label512)
        grpOctober.Controls.Add(Label513)
        grpOctober.Controls.Add(Label514)
        grpOctober.Controls.Add(Label515)
        grpOctober.Controls.Add(Label516)
        grpOctober.Controls.Add(Label517)
        grpOctober.Controls.Add(Label518)
        grpOctober.Controls.Add(Label519)
        grpOctober.Controls.Add(Label520)
        grpOctober.Controls.Add(Label521)
        grpOctober.Controls.Add(Label522)
        grpOctober.Controls.Add(Label523)
        grpOctober.Controls.Add(Label524)
        grpOctober.Controls.Add(Label525)
        grpOctober.Controls.Add(Label526)
        grpOctober.Controls.Add(Label527)
        grpOctober.Controls.Add(Label528)
        grpOctober.Controls.Add(Label529)
        grpOctober.Controls.Add(Label530)
        grpOctober.Controls.Add(Label531)
        grpOctober.Controls.Add(Label532)
        grpOctober.Font = New Font("Verdana", 11.25!, FontStyle.Bold)
        grpOctober.ForeColor = Color.MidnightBlue
        grpOctober.Location = New Point(200, 392)
        grpOctober.Name = "grpOctober"
        grpOctober.Size = New Size(198, 172)
        grpOctober.TabIndex = 832
        grpOctober.TabStop = False
        grpOctober.Text = "October"
        '
        'Label484
        '
        Label484.BackColor = Color.LightSteelBlue
        Label484.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label484.ForeColor = Color.MidnightBlue
        Label484.Location = New Point(166, 24)
        Label484.Name = "Label484"
        Label484.Size = New Size(27, 12)
        Label484.TabIndex = 48
        Label484.Tag = ""
        Label484.Text = "S"
        Label484.TextAlign = ContentAlignment.BottomCenter
        '
        'Label485
        '
        Label485.BackColor = Color.LightSteelBlue
        Label485.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label485.ForeColor = Color.MidnightBlue
        Label485.Location = New Point(139, 24)
        Label485.Name = "Label485"
        Label485.Size = New Size(27, 12)
        Label485.TabIndex = 47
        Label485.Tag = ""
        Label485.Text = "F"
        Label485.TextAlign = ContentAlignment.BottomCenter
        '
        'Label486
        '
        Label486.BackColor = Color.LightSteelBlue
        Label486.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label486.ForeColor = Color.MidnightBlue
        Label486.Location = New Point(112, 24)
        Label486.Name = "Label486"
        Label486.Size = New Size(27, 12)
        Label486.TabIndex = 46
        Label486.Tag = ""
        Label486.Text = "T"
        Label486.TextAlign = ContentAlignment.BottomCenter
        '
        'Label487
        '
        Label487.BackColor = Color.LightSteelBlue
        Label487.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label487.ForeColor = Color.MidnightBlue
        Label487.Location = New Point(85, 24)
        Label487.Name = "Label487"
        Label487.Size = New Size(27, 12)
        Label487.TabIndex = 45
        Label487.Tag = ""
        Label487.Text = "W"
        Label487.TextAlign = ContentAlignment.BottomCenter
        '
        'Label488
        '
        Label488.BackColor = Color.LightSteelBlue
        Label488.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label488.ForeColor = Color.MidnightBlue
        Label488.Location = New Point(58, 24)
        Label488.Name = "Label488"
        Label488.Size = New Size(27, 12)
        Label488.TabIndex = 44
        Label488.Tag = ""
        Label488.Text = "T"
        Label488.TextAlign = ContentAlignment.BottomCenter
        '
        'Label489
        '
        Label489.BackColor = Color.LightSteelBlue
        Label489.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label489.ForeColor = Color.MidnightBlue
        Label489.Location = New Point(31, 24)
        Label489.Name = "Label489"
        Label489.Size = New Size(27, 12)
        Label489.TabIndex = 43
        Label489.Tag = ""
        Label489.Text = "M"
        Label489.TextAlign = ContentAlignment.BottomCenter
        '
        'Label490
        '
        Label490.BackColor = Color.LightSteelBlue
        Label490.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label490.ForeColor = Color.MidnightBlue
        Label490.Location = New Point(4, 24)
        Label490.Name = "Label490"
        Label490.Size = New Size(27, 12)
        Label490.TabIndex = 42
        Label490.Tag = ""
        Label490.Text = "S"
        Label490.TextAlign = ContentAlignment.BottomCenter
        '
        'Label491
        '
        Label491.BackColor = Color.Orange
        Label491.BorderStyle = BorderStyle.FixedSingle
        Label491.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label491.ForeColor = Color.Black
        Label491.Location = New Point(166, 146)
        Label491.Name = "Label491"
        Label491.Size = New Size(27, 22)
        Label491.TabIndex = 41
        Label491.Tag = "67"
        Label491.Text = "31"
        Label491.TextAlign = ContentAlignment.TopRight
        '
        'Label492
        '
        Label492.BackColor = Color.Orange
        Label492.BorderStyle = BorderStyle.FixedSingle
        Label492.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label492.ForeColor = Color.Black
        Label492.Location = New Point(139, 146)
        Label492.Name = "Label492"
        Label492.Size = New Size(27, 22)
        Label492.TabIndex = 40
        Label492.Tag = "66"
        Label492.Text = "31"
        Label492.TextAlign = ContentAlignment.TopRight
        '
        'Label493
        '
        Label493.BackColor = Color.Orange
        Label493.BorderStyle = BorderStyle.FixedSingle
        Label493.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label493.ForeColor = Color.Black
        Label493.Location = New Point(112, 146)
        Label493.Name = "Label493"
        Label493.Size = New Size(27, 22)
        Label493.TabIndex = 39
        Label493.Tag = "65"
        Label493.Text = "31"
        Label493.TextAlign = ContentAlignment.TopRight
        '
        'Label494
        '
        Label494.BackColor = Color.Orange
        Label494.BorderStyle = BorderStyle.FixedSingle
        Label494.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label494.ForeColor = Color.Black
        Label494.Location = New Point(85, 146)
        Label494.Name = "Label494"
        Label494.Size = New Size(27, 22)
        Label494.TabIndex = 38
        Label494.Tag = "64"
        Label494.Text = "31"
        Label494.TextAlign = ContentAlignment.TopRight
        '
        'Label495
        '
        Label495.BackColor = Color.Orange
        Label495.BorderStyle = BorderStyle.FixedSingle
        Label495.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label495.ForeColor = Color.Black
        Label495.Location = New Point(58, 146)
        Label495.Name = "Label495"
        Label495.Size = New Size(27, 22)
        Label495.TabIndex = 37
        Label495.Tag = "63"
        Label495.Text = "31"
        Label495.TextAlign = ContentAlignment.TopRight
        '
        'Label496
        '
        Label496.BackColor = Color.Orange
        Label496.BorderStyle = BorderStyle.FixedSingle
        Label496.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label496.ForeColor = Color.Black
        Label496.Location = New Point(31, 146)
        Label496.Name = "Label496"
        Label496.Size = New Size(27, 22)
        Label496.TabIndex = 36
        Label496.Tag = "62"
        Label496.Text = "31"
        Label496.TextAlign = ContentAlignment.TopRight
        '
        'Label497
        '
        Label497.BackColor = Color.Orange
        Label497.BorderStyle = BorderStyle.FixedSingle
        Label497.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label497.ForeColor = Color.Black
        Label497.Location = New Point(4, 146)
        Label497.Name = "Label497"
        Label497.Size = New Size(27, 22)
        Label497.TabIndex = 35
        Label497.Tag = "61"
        Label497.Text = "31"
        Label497.TextAlign = ContentAlignment.TopRight
        '
        'Label498
        '
        Label498.BackColor = Color.Orange
        Label498.BorderStyle = BorderStyle.FixedSingle
        Label498.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label498.ForeColor = Color.Black
        Label498.Location = New Point(166, 124)
        Label498.Name = "Label498"
        Label498.Size = New Size(27, 22)
        Label498.TabIndex = 34
        Label498.Tag = "57"
        Label498.Text = "31"
        Label498.TextAlign = ContentAlignment.TopRight
        '
        'Label499
        '
        Label499.BackColor = Color.Orange
        Label499.BorderStyle = BorderStyle.FixedSingle
        Label499.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label499.ForeColor = Color.Black
        Label499.Location = New Point(139, 124)
        Label499.Name = "Label499"
        Label499.Size = New Size(27, 22)
        Label499.TabIndex = 33
        Label499.Tag = "56"
        Label499.Text = "31"
        Label499.TextAlign = ContentAlignment.TopRight
        '
        'Label500
        '
        Label500.BackColor = Color.Orange
        Label500.BorderStyle = BorderStyle.FixedSingle
        Label500.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label500.ForeColor = Color.Black
        Label500.Location = New Point(112, 124)
        Label500.Name = "Label500"
        Label500.Size = New Size(27, 22)
        Label500.TabIndex = 32
        Label500.Tag = "55"
        Label500.Text = "31"
        Label500.TextAlign = ContentAlignment.TopRight
        '
        'Label501
        '
        Label501.BackColor = Color.Orange
        Label501.BorderStyle = BorderStyle.FixedSingle
        Label501.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label501.ForeColor = Color.Black
        Label501.Location = New Point(85, 124)
        Label501.Name = "Label501"
        Label501.Size = New Size(27, 22)
        Label501.TabIndex = 31
        Label501.Tag = "54"
        Label501.Text = "31"
        Label501.TextAlign = ContentAlignment.TopRight
        '
        'Label502
        '
        Label502.BackColor = Color.Orange
        Label502.BorderStyle = BorderStyle.FixedSingle
        Label502.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label502.ForeColor = Color.Black
        Label502.Location = New Point(58, 124)
        Label502.Name = "Label502"
        Label502.Size = New Size(27, 22)
        Label502.TabIndex = 30
        Label502.Tag = "53"
        Label502.Text = "31"
        Label502.TextAlign = ContentAlignment.TopRight
        '
        'Label503
        '
        Label503.BackColor = Color.Orange
        Label503.BorderStyle = BorderStyle.FixedSingle
        Label503.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label503.ForeColor = Color.Black
        Label503.Location = New Point(31, 124)
        Label503.Name = "Label503"
        Label503.Size = New Size(27, 22)
        Label503.TabIndex = 29
        Label503.Tag = "52"
        Label503.Text = "31"
        Label503.TextAlign = ContentAlignment.TopRight
        '
        'Label504
        '
        Label504.BackColor = Color.Orange
        Label504.BorderStyle = BorderStyle.FixedSingle
        Label504.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label504.ForeColor = Color.Black
        Label504.Location = New Point(4, 124)
        Label504.Name = "Label504"
        Label504.Size = New Size(27, 22)
        Label504.TabIndex = 28
        Label504.Tag = "51"
        Label504.Text = "31"
        Label504.TextAlign = ContentAlignment.TopRight
    End Sub
#End Region

End Class
