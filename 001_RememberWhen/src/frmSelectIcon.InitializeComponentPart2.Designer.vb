Partial Public Class frmSelectIcon
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'PictureBox17
        '
        Me.PictureBox17.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox17.TabIndex = 182
        Me.PictureBox17.TabStop = False
        Me.PictureBox17.Tag = "000"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Transparent
        Me.Panel18.Controls.Add(Me.PictureBox18)
        Me.Panel18.Location = New System.Drawing.Point(488, 40)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(20, 20)
        Me.Panel18.TabIndex = 639
        '
        'PictureBox18
        '
        Me.PictureBox18.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox18.TabIndex = 182
        Me.PictureBox18.TabStop = False
        Me.PictureBox18.Tag = "000"
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Transparent
        Me.Panel19.Controls.Add(Me.PictureBox19)
        Me.Panel19.Location = New System.Drawing.Point(12, 68)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(20, 20)
        Me.Panel19.TabIndex = 640
        '
        'PictureBox19
        '
        Me.PictureBox19.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox19.TabIndex = 182
        Me.PictureBox19.TabStop = False
        Me.PictureBox19.Tag = "000"
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Transparent
        Me.Panel20.Controls.Add(Me.PictureBox20)
        Me.Panel20.Location = New System.Drawing.Point(40, 68)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(20, 20)
        Me.Panel20.TabIndex = 641
        '
        'PictureBox20
        '
        Me.PictureBox20.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox20.TabIndex = 182
        Me.PictureBox20.TabStop = False
        Me.PictureBox20.Tag = "000"
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Panel21.Controls.Add(Me.PictureBox21)
        Me.Panel21.Location = New System.Drawing.Point(68, 68)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(20, 20)
        Me.Panel21.TabIndex = 642
        '
        'PictureBox21
        '
        Me.PictureBox21.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox21.TabIndex = 182
        Me.PictureBox21.TabStop = False
        Me.PictureBox21.Tag = "000"
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Panel22.Controls.Add(Me.PictureBox22)
        Me.Panel22.Location = New System.Drawing.Point(96, 68)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(20, 20)
        Me.Panel22.TabIndex = 643
        '
        'PictureBox22
        '
        Me.PictureBox22.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox22.TabIndex = 182
        Me.PictureBox22.TabStop = False
        Me.PictureBox22.Tag = "000"
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Transparent
        Me.Panel23.Controls.Add(Me.PictureBox23)
        Me.Panel23.Location = New System.Drawing.Point(124, 68)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(20, 20)
        Me.Panel23.TabIndex = 644
        '
        'PictureBox23
        '
        Me.PictureBox23.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox23.TabIndex = 182
        Me.PictureBox23.TabStop = False
        Me.PictureBox23.Tag = "000"
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Transparent
        Me.Panel24.Controls.Add(Me.PictureBox24)
        Me.Panel24.Location = New System.Drawing.Point(152, 68)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(20, 20)
        Me.Panel24.TabIndex = 645
        '
        'PictureBox24
        '
        Me.PictureBox24.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox24.TabIndex = 182
        Me.PictureBox24.TabStop = False
        Me.PictureBox24.Tag = "000"
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Transparent
        Me.Panel25.Controls.Add(Me.PictureBox25)
        Me.Panel25.Location = New System.Drawing.Point(180, 68)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(20, 20)
        Me.Panel25.TabIndex = 646
        '
        'PictureBox25
        '
        Me.PictureBox25.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox25.TabIndex = 182
        Me.PictureBox25.TabStop = False
        Me.PictureBox25.Tag = "000"
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Transparent
        Me.Panel26.Controls.Add(Me.PictureBox26)
        Me.Panel26.Location = New System.Drawing.Point(208, 68)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(20, 20)
        Me.Panel26.TabIndex = 647
        '
        'PictureBox26
        '
        Me.PictureBox26.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox26.TabIndex = 182
        Me.PictureBox26.TabStop = False
        Me.PictureBox26.Tag = "000"
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Transparent
        Me.Panel27.Controls.Add(Me.PictureBox27)
        Me.Panel27.Location = New System.Drawing.Point(236, 68)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(20, 20)
        Me.Panel27.TabIndex = 648
        '
        'PictureBox27
        '
        Me.PictureBox27.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox27.TabIndex = 182
        Me.PictureBox27.TabStop = False
        Me.PictureBox27.Tag = "000"
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Transparent
        Me.Panel28.Controls.Add(Me.PictureBox28)
        Me.Panel28.Location = New System.Drawing.Point(264, 68)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(20, 20)
        Me.Panel28.TabIndex = 649
        '
        'PictureBox28
        '
        Me.PictureBox28.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox28.TabIndex = 182
        Me.PictureBox28.TabStop = False
        Me.PictureBox28.Tag = "000"
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Transparent
        Me.Panel29.Controls.Add(Me.PictureBox29)
        Me.Panel29.Location = New System.Drawing.Point(292, 68)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(20, 20)
        Me.Panel29.TabIndex = 650
        '
        'PictureBox29
        '
        Me.PictureBox29.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox29.TabIndex = 182
        Me.PictureBox29.TabStop = False
        Me.PictureBox29.Tag = "000"
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Transparent
        Me.Panel30.Controls.Add(Me.PictureBox30)
        Me.Panel30.Location = New System.Drawing.Point(320, 68)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(20, 20)
        Me.Panel30.TabIndex = 651
        '
        'PictureBox30
        '
        Me.PictureBox30.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox30.TabIndex = 182
        Me.PictureBox30.TabStop = False
        Me.PictureBox30.Tag = "000"
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Transparent
        Me.Panel31.Controls.Add(Me.PictureBox31)
        Me.Panel31.Location = New System.Drawing.Point(348, 68)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(20, 20)
        Me.Panel31.TabIndex = 652
        '
        'PictureBox31
        '
        Me.PictureBox31.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox31.TabIndex = 182
        Me.PictureBox31.TabStop = False
        Me.PictureBox31.Tag = "000"
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Transparent
        Me.Panel32.Controls.Add(Me.PictureBox32)
        Me.Panel32.Location = New System.Drawing.Point(376, 68)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(20, 20)
        Me.Panel32.TabIndex = 653
        '
        'PictureBox32
        '
        Me.PictureBox32.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox32.TabIndex = 182
        Me.PictureBox32.TabStop = False
        Me.PictureBox32.Tag = "000"
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.Transparent
        Me.Panel33.Controls.Add(Me.PictureBox33)
        Me.Panel33.Location = New System.Drawing.Point(404, 68)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(20, 20)
        Me.Panel33.TabIndex = 654
        '
        'PictureBox33
        '
        Me.PictureBox33.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox33.TabIndex = 182
        Me.PictureBox33.TabStop = False
        Me.PictureBox33.Tag = "000"
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Transparent
        Me.Panel34.Controls.Add(Me.PictureBox34)
        Me.Panel34.Location = New System.Drawing.Point(432, 68)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(20, 20)
        Me.Panel34.TabIndex = 655
        '
        'PictureBox34
        '
        Me.PictureBox34.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox34.TabIndex = 182
        Me.PictureBox34.TabStop = False
        Me.PictureBox34.Tag = "000"
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Transparent
        Me.Panel35.Controls.Add(Me.PictureBox35)
        Me.Panel35.Location = New System.Drawing.Point(460, 68)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(20, 20)
        Me.Panel35.TabIndex = 656
        '
        'PictureBox35
        '
        Me.PictureBox35.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox35.TabIndex = 182
        Me.PictureBox35.TabStop = False
        Me.PictureBox35.Tag = "000"
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.Transparent
        Me.Panel36.Controls.Add(Me.PictureBox36)
        Me.Panel36.Location = New System.Drawing.Point(488, 68)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(20, 20)
        Me.Panel36.TabIndex = 657
        '
        'PictureBox36
        '
        Me.PictureBox36.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox36.TabIndex = 182
        Me.PictureBox36.TabStop = False
        Me.PictureBox36.Tag = "000"
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.Transparent
        Me.Panel37.Controls.Add(Me.PictureBox37)
        Me.Panel37.Location = New System.Drawing.Point(12, 96)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(20, 20)
        Me.Panel37.TabIndex = 658
        '
        'PictureBox37
        '
        Me.PictureBox37.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox37.TabIndex = 182
        Me.PictureBox37.TabStop = False
        Me.PictureBox37.Tag = "000"
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.Transparent
        Me.Panel38.Controls.Add(Me.PictureBox38)
        Me.Panel38.Location = New System.Drawing.Point(40, 96)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(20, 20)
        Me.Panel38.TabIndex = 659
        '
        'PictureBox38
        '
        Me.PictureBox38.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox38.TabIndex = 182
        Me.PictureBox38.TabStop = False
        Me.PictureBox38.Tag = "000"
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.Transparent
        Me.Panel39.Controls.Add(Me.PictureBox39)
        Me.Panel39.Location = New System.Drawing.Point(68, 96)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(20, 20)
        Me.Panel39.TabIndex = 660
        '
        'PictureBox39
        '
        Me.PictureBox39.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox39.TabIndex = 182
        Me.PictureBox39.TabStop = False
        Me.PictureBox39.Tag = "000"
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.Transparent
        Me.Panel40.Controls.Add(Me.PictureBox40)
        Me.Panel40.Location = New System.Drawing.Point(96, 96)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(20, 20)
        Me.Panel40.TabIndex = 661
        '
        'PictureBox40
        '
        Me.PictureBox40.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox40.TabIndex = 182
        Me.PictureBox40.TabStop = False
        Me.PictureBox40.Tag = "000"
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.Transparent
        Me.Panel41.Controls.Add(Me.PictureBox41)
        Me.Panel41.Location = New System.Drawing.Point(124, 96)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(20, 20)
        Me.Panel41.TabIndex = 662
        '
        'PictureBox41
        '
        Me.PictureBox41.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox41.TabIndex = 182
        Me.PictureBox41.TabStop = False
        Me.PictureBox41.Tag = "000"
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.Transparent
        Me.Panel42.Controls.Add(Me.PictureBox42)
        Me.Panel42.Location = New System.Drawing.Point(152, 96)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(20, 20)
        Me.Panel42.TabIndex = 663
        '
        'PictureBox42
        '
        Me.PictureBox42.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox42.TabIndex = 182
        Me.PictureBox42.TabStop = False
        Me.PictureBox42.Tag = "000"
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.Transparent
        Me.Panel43.Controls.Add(Me.PictureBox43)
        Me.Panel43.Location = New System.Drawing.Point(180, 96)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(20, 20)
        Me.Panel43.TabIndex = 664
        '
        'PictureBox43
        '
        Me.PictureBox43.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox43.TabIndex = 182
        Me.PictureBox43.TabStop = False
        Me.PictureBox43.Tag = "000"
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.Transparent
        Me.Panel44.Controls.Add(Me.PictureBox44)
        Me.Panel44.Location = New System.Drawing.Point(208, 96)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(20, 20)
        Me.Panel44.TabIndex = 665
        '
        'PictureBox44
        '
        Me.PictureBox44.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox44.TabIndex = 182
        Me.PictureBox44.TabStop = False
        Me.PictureBox44.Tag = "000"
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.Transparent
        Me.Panel45.Controls.Add(Me.PictureBox45)
        Me.Panel45.Location = New System.Drawing.Point(236, 96)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(20, 20)
        Me.Panel45.TabIndex = 666
        '
        'PictureBox45
        '
        Me.PictureBox45.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox45.TabIndex = 182
        Me.PictureBox45.TabStop = False
        Me.PictureBox45.Tag = "000"
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.Transparent
        Me.Panel46.Controls.Add(Me.PictureBox46)
        Me.Panel46.Location = New System.Drawing.Point(264, 96)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(20, 20)
        Me.Panel46.TabIndex = 667
        '
        'PictureBox46
        '
        Me.PictureBox46.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox46.TabIndex = 182
        Me.PictureBox46.TabStop = False
        Me.PictureBox46.Tag = "000"
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.Transparent
        Me.Panel47.Controls.Add(Me.PictureBox47)
        Me.Panel47.Location = New System.Drawing.Point(292, 96)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(20, 20)
        Me.Panel47.TabIndex = 668
        '
        'PictureBox47
        '
        Me.PictureBox47.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox47.TabIndex = 182
        Me.PictureBox47.TabStop = False
        Me.PictureBox47.Tag = "000"
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.Transparent
        Me.Panel48.Controls.Add(Me.PictureBox48)
        Me.Panel48.Location = New System.Drawing.Point(320, 96)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(20, 20)
        Me.Panel48.TabIndex = 669
        '
        'PictureBox48
        '
        Me.PictureBox48.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox48.TabIndex = 182
        Me.PictureBox48.TabStop = False
        Me.PictureBox48.Tag = "000"
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.Color.Transparent
        Me.Panel49.Controls.Add(Me.PictureBox49)
        Me.Panel49.Location = New System.Drawing.Point(348, 96)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(20, 20)
        Me.Panel49.TabIndex = 670
        '
        'PictureBox49
        '
        Me.PictureBox49.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox49.TabIndex = 182
        Me.PictureBox49.TabStop = False
        Me.PictureBox49.Tag = "000"
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.Color.Transparent
        Me.Panel50.Controls.Add(Me.PictureBox50)
        Me.Panel50.Location = New System.Drawing.Point(376, 96)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(20, 20)
        Me.Panel50.TabIndex = 671
        '
        'PictureBox50
        '
        Me.PictureBox50.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox50.TabIndex = 182
        Me.PictureBox50.TabStop = False
        Me.PictureBox50.Tag = "000"
        '
        'Panel51
        '
        Me.Panel51.BackColor = System.Drawing.Color.Transparent
        Me.Panel51.Controls.Add(Me.PictureBox51)
        Me.Panel51.Location = New System.Drawing.Point(404, 96)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(20, 20)
        Me.Panel51.TabIndex = 672
        '
        'PictureBox51
        '
        Me.PictureBox51.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox51.TabIndex = 182
        Me.PictureBox51.TabStop = False
        Me.PictureBox51.Tag = "000"
        '
        'Panel52
        '
        Me.Panel52.BackColor = System.Drawing.Color.Transparent
        Me.Panel52.Controls.Add(Me.PictureBox52)
        Me.Panel52.Location = New System.Drawing.Point(432, 96)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(20, 20)
        Me.Panel52.TabIndex = 673
        '
        'PictureBox52
        '
        Me.PictureBox52.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox52.TabIndex = 182
        Me.PictureBox52.TabStop = False
        Me.PictureBox52.Tag = "000"
        '
        'Panel53
        '
        Me.Panel53.BackColor = System.Drawing.Color.Transparent
        Me.Panel53.Controls.Add(Me.PictureBox53)
        Me.Panel53.Location = New System.Drawing.Point(460, 96)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(20, 20)
        Me.Panel53.TabIndex = 674
        '
        'PictureBox53
        '
        Me.PictureBox53.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox53.TabIndex = 182
        Me.PictureBox53.TabStop = False
        Me.PictureBox53.Tag = "000"
        '
        'Panel54
        '
        Me.Panel54.BackColor = System.Drawing.Color.Transparent
        Me.Panel54.Controls.Add(Me.PictureBox54)
        Me.Panel54.Location = New System.Drawing.Point(488, 96)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(20, 20)
        Me.Panel54.TabIndex = 675
        '
        'PictureBox54
        '
        Me.PictureBox54.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox54.TabIndex = 182
        Me.PictureBox54.TabStop = False
        Me.PictureBox54.Tag = "000"
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.Transparent
        Me.Panel55.Controls.Add(Me.PictureBox55)
        Me.Panel55.Location = New System.Drawing.Point(12, 124)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(20, 20)
        Me.Panel55.TabIndex = 729
        '
        'PictureBox55
        '
        Me.PictureBox55.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox55.TabIndex = 182
        Me.PictureBox55.TabStop = False
        Me.PictureBox55.Tag = "000"
        '
        'Panel56
        '
        Me.Panel56.BackColor = System.Drawing.Color.Transparent
        Me.Panel56.Controls.Add(Me.PictureBox56)
        Me.Panel56.Location = New System.Drawing.Point(40, 124)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(20, 20)
        Me.Panel56.TabIndex = 728
        '
        'PictureBox56
        '
        Me.PictureBox56.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox56.TabIndex = 182
        Me.PictureBox56.TabStop = False
        Me.PictureBox56.Tag = "000"
        '
        'Panel57
        '
        Me.Panel57.BackColor = System.Drawing.Color.Transparent
        Me.Panel57.Controls.Add(Me.PictureBox57)
        Me.Panel57.Location = New System.Drawing.Point(68, 124)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(20, 20)
        Me.Panel57.TabIndex = 727
        '
        'PictureBox57
        '
        Me.PictureBox57.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox57.TabIndex = 182
        Me.PictureBox57.TabStop = False
        Me.PictureBox57.Tag = "000"
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.Transparent
        Me.Panel58.Controls.Add(Me.PictureBox58)
        Me.Panel58.Location = New System.Drawing.Point(96, 124)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(20, 20)
        Me.Panel58.TabIndex = 726
        '
        'PictureBox58
        '
        Me.PictureBox58.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox58.TabIndex = 182
        Me.PictureBox58.TabStop = False
        Me.PictureBox58.Tag = "000"
        '
        'Panel59
        '
        Me.Panel59.BackColor = System.Drawing.Color.Transparent
        Me.Panel59.Controls.Add(Me.PictureBox59)
        Me.Panel59.Location = New System.Drawing.Point(124, 124)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(20, 20)
        Me.Panel59.TabIndex = 725
        '
        'PictureBox59
        '
        Me.PictureBox59.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox59.TabIndex = 182
        Me.PictureBox59.TabStop = False
        Me.PictureBox59.Tag = "000"
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.Transparent
        Me.Panel60.Controls.Add(Me.PictureBox60)
        Me.Panel60.Location = New System.Drawing.Point(152, 124)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(20, 20)
        Me.Panel60.TabIndex = 724
        '
        'PictureBox60
        '
        Me.PictureBox60.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox60.TabIndex = 182
        Me.PictureBox60.TabStop = False
        Me.PictureBox60.Tag = "000"
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.Transparent
        Me.Panel61.Controls.Add(Me.PictureBox61)
        Me.Panel61.Location = New System.Drawing.Point(180, 124)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(20, 20)
        Me.Panel61.TabIndex = 723
        '
        'PictureBox61
        '
        Me.PictureBox61.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox61.TabIndex = 182
        Me.PictureBox61.TabStop = False
        Me.PictureBox61.Tag = "000"
        '
        'Panel62
        '
        Me.Panel62.BackColor = System.Drawing.Color.Transparent
        Me.Panel62.Controls.Add(Me.PictureBox62)
        Me.Panel62.Location = New System.Drawing.Point(208, 124)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(20, 20)
        Me.Panel62.TabIndex = 722
        '
        'PictureBox62
        '
        Me.PictureBox62.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox62.Name = "PictureBox62"
        Me.PictureBox62.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox62.TabIndex = 182
        Me.PictureBox62.TabStop = False
        Me.PictureBox62.Tag = "000"
        '
        'Panel63
        '
        Me.Panel63.BackColor = System.Drawing.Color.Transparent
        Me.Panel63.Controls.Add(Me.PictureBox63)
        Me.Panel63.Location = New System.Drawing.Point(236, 124)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(20, 20)
        Me.Panel63.TabIndex = 721
        '
        'PictureBox63
        '
        Me.PictureBox63.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox63.Name = "PictureBox63"
        Me.PictureBox63.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox63.TabIndex = 182
        Me.PictureBox63.TabStop = False
        Me.PictureBox63.Tag = "000"
        '
        'Panel64
        '
        Me.Panel64.BackColor = System.Drawing.Color.Transparent
        Me.Panel64.Controls.Add(Me.PictureBox64)
        Me.Panel64.Location = New System.Drawing.Point(264, 124)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(20, 20)
        Me.Panel64.TabIndex = 720
        '
        'PictureBox64
        '
        Me.PictureBox64.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox64.Name = "PictureBox64"
        Me.PictureBox64.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox64.TabIndex = 182
        Me.PictureBox64.TabStop = False
        Me.PictureBox64.Tag = "000"
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.Color.Transparent
        Me.Panel65.Controls.Add(Me.PictureBox65)
        Me.Panel65.Location = New System.Drawing.Point(292, 124)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(20, 20)
        Me.Panel65.TabIndex = 719
        '
        'PictureBox65
        '
        Me.PictureBox65.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox65.Name = "PictureBox65"
        Me.PictureBox65.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox65.TabIndex = 182
        Me.PictureBox65.TabStop = False
        Me.PictureBox65.Tag = "000"
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.Color.Transparent
        Me.Panel66.Controls.Add(Me.PictureBox66)
        Me.Panel66.Location = New System.Drawing.Point(320, 124)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(20, 20)
        Me.Panel66.TabIndex = 718
        '
        'PictureBox66
        '
        Me.PictureBox66.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox66.Name = "PictureBox66"
        Me.PictureBox66.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox66.TabIndex = 182
        Me.PictureBox66.TabStop = False
        Me.PictureBox66.Tag = "000"
        '
        'Panel67
        '
        Me.Panel67.BackColor = System.Drawing.Color.Transparent
        Me.Panel67.Controls.Add(Me.PictureBox67)
        Me.Panel67.Location = New System.Drawing.Point(348, 124)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(20, 20)
        Me.Panel67.TabIndex = 717
        '
        'PictureBox67
        '
        Me.PictureBox67.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox67.Name = "PictureBox67"
        Me.PictureBox67.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox67.TabIndex = 182
        Me.PictureBox67.TabStop = False
        Me.PictureBox67.Tag = "000"
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.Color.Transparent
        Me.Panel68.Controls.Add(Me.PictureBox68)
        Me.Panel68.Location = New System.Drawing.Point(376, 124)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(20, 20)
        Me.Panel68.TabIndex = 716
        '
        'PictureBox68
        '
        Me.PictureBox68.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox68.Name = "PictureBox68"
        Me.PictureBox68.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox68.TabIndex = 182
        Me.PictureBox68.TabStop = False
        Me.PictureBox68.Tag = "000"
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.Transparent
        Me.Panel69.Controls.Add(Me.PictureBox69)
        Me.Panel69.Location = New System.Drawing.Point(404, 124)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(20, 20)
        Me.Panel69.TabIndex = 715
        '
        'PictureBox69
        '
        Me.PictureBox69.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox69.Name = "PictureBox69"
        Me.PictureBox69.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox69.TabIndex = 182
        Me.PictureBox69.TabStop = False
        Me.PictureBox69.Tag = "000"
        '
        'Panel70
        '
        Me.Panel70.BackColor = System.Drawing.Color.Transparent
        Me.Panel70.Controls.Add(Me.PictureBox70)
        Me.Panel70.Location = New System.Drawing.Point(432, 124)
        Me.Panel70.Name = "Panel70"

    End Sub

End Class
