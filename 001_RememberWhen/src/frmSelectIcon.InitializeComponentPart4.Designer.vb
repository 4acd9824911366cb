Partial Public Class frmSelectIcon
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        '
        'PictureBox122
        '
        Me.PictureBox122.TabIndex = 182
        Me.PictureBox122.TabStop = False
        Me.PictureBox122.Tag = "000"
        '
        'Panel123
        '
        Me.Panel123.BackColor = System.Drawing.Color.Transparent
        Me.Panel123.Controls.Add(Me.PictureBox123)
        Me.Panel123.Location = New System.Drawing.Point(404, 208)
        Me.Panel123.Name = "Panel123"
        Me.Panel123.Size = New System.Drawing.Size(20, 20)
        Me.Panel123.TabIndex = 805
        '
        'PictureBox123
        '
        Me.PictureBox123.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox123.Name = "PictureBox123"
        Me.PictureBox123.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox123.TabIndex = 182
        Me.PictureBox123.TabStop = False
        Me.PictureBox123.Tag = "000"
        '
        'Panel124
        '
        Me.Panel124.BackColor = System.Drawing.Color.Transparent
        Me.Panel124.Controls.Add(Me.PictureBox124)
        Me.Panel124.Location = New System.Drawing.Point(432, 208)
        Me.Panel124.Name = "Panel124"
        Me.Panel124.Size = New System.Drawing.Size(20, 20)
        Me.Panel124.TabIndex = 804
        '
        'PictureBox124
        '
        Me.PictureBox124.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox124.Name = "PictureBox124"
        Me.PictureBox124.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox124.TabIndex = 182
        Me.PictureBox124.TabStop = False
        Me.PictureBox124.Tag = "000"
        '
        'Panel125
        '
        Me.Panel125.BackColor = System.Drawing.Color.Transparent
        Me.Panel125.Controls.Add(Me.PictureBox125)
        Me.Panel125.Location = New System.Drawing.Point(460, 208)
        Me.Panel125.Name = "Panel125"
        Me.Panel125.Size = New System.Drawing.Size(20, 20)
        Me.Panel125.TabIndex = 803
        '
        'PictureBox125
        '
        Me.PictureBox125.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox125.Name = "PictureBox125"
        Me.PictureBox125.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox125.TabIndex = 182
        Me.PictureBox125.TabStop = False
        Me.PictureBox125.Tag = "000"
        '
        'Panel126
        '
        Me.Panel126.BackColor = System.Drawing.Color.Transparent
        Me.Panel126.Controls.Add(Me.PictureBox126)
        Me.Panel126.Location = New System.Drawing.Point(488, 208)
        Me.Panel126.Name = "Panel126"
        Me.Panel126.Size = New System.Drawing.Size(20, 20)
        Me.Panel126.TabIndex = 802
        '
        'PictureBox126
        '
        Me.PictureBox126.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox126.Name = "PictureBox126"
        Me.PictureBox126.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox126.TabIndex = 182
        Me.PictureBox126.TabStop = False
        Me.PictureBox126.Tag = "000"
        '
        'Panel127
        '
        Me.Panel127.BackColor = System.Drawing.Color.Transparent
        Me.Panel127.Controls.Add(Me.PictureBox127)
        Me.Panel127.Location = New System.Drawing.Point(12, 236)
        Me.Panel127.Name = "Panel127"
        Me.Panel127.Size = New System.Drawing.Size(20, 20)
        Me.Panel127.TabIndex = 801
        '
        'PictureBox127
        '
        Me.PictureBox127.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox127.Name = "PictureBox127"
        Me.PictureBox127.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox127.TabIndex = 182
        Me.PictureBox127.TabStop = False
        Me.PictureBox127.Tag = "000"
        '
        'Panel128
        '
        Me.Panel128.BackColor = System.Drawing.Color.Transparent
        Me.Panel128.Controls.Add(Me.PictureBox128)
        Me.Panel128.Location = New System.Drawing.Point(40, 236)
        Me.Panel128.Name = "Panel128"
        Me.Panel128.Size = New System.Drawing.Size(20, 20)
        Me.Panel128.TabIndex = 800
        '
        'PictureBox128
        '
        Me.PictureBox128.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox128.Name = "PictureBox128"
        Me.PictureBox128.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox128.TabIndex = 182
        Me.PictureBox128.TabStop = False
        Me.PictureBox128.Tag = "000"
        '
        'Panel129
        '
        Me.Panel129.BackColor = System.Drawing.Color.Transparent
        Me.Panel129.Controls.Add(Me.PictureBox129)
        Me.Panel129.Location = New System.Drawing.Point(68, 236)
        Me.Panel129.Name = "Panel129"
        Me.Panel129.Size = New System.Drawing.Size(20, 20)
        Me.Panel129.TabIndex = 799
        '
        'PictureBox129
        '
        Me.PictureBox129.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox129.Name = "PictureBox129"
        Me.PictureBox129.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox129.TabIndex = 182
        Me.PictureBox129.TabStop = False
        Me.PictureBox129.Tag = "000"
        '
        'Panel130
        '
        Me.Panel130.BackColor = System.Drawing.Color.Transparent
        Me.Panel130.Controls.Add(Me.PictureBox130)
        Me.Panel130.Location = New System.Drawing.Point(96, 236)
        Me.Panel130.Name = "Panel130"
        Me.Panel130.Size = New System.Drawing.Size(20, 20)
        Me.Panel130.TabIndex = 798
        '
        'PictureBox130
        '
        Me.PictureBox130.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox130.Name = "PictureBox130"
        Me.PictureBox130.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox130.TabIndex = 182
        Me.PictureBox130.TabStop = False
        Me.PictureBox130.Tag = "000"
        '
        'Panel131
        '
        Me.Panel131.BackColor = System.Drawing.Color.Transparent
        Me.Panel131.Controls.Add(Me.PictureBox131)
        Me.Panel131.Location = New System.Drawing.Point(124, 236)
        Me.Panel131.Name = "Panel131"
        Me.Panel131.Size = New System.Drawing.Size(20, 20)
        Me.Panel131.TabIndex = 797
        '
        'PictureBox131
        '
        Me.PictureBox131.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox131.Name = "PictureBox131"
        Me.PictureBox131.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox131.TabIndex = 182
        Me.PictureBox131.TabStop = False
        Me.PictureBox131.Tag = "000"
        '
        'Panel132
        '
        Me.Panel132.BackColor = System.Drawing.Color.Transparent
        Me.Panel132.Controls.Add(Me.PictureBox132)
        Me.Panel132.Location = New System.Drawing.Point(152, 236)
        Me.Panel132.Name = "Panel132"
        Me.Panel132.Size = New System.Drawing.Size(20, 20)
        Me.Panel132.TabIndex = 796
        '
        'PictureBox132
        '
        Me.PictureBox132.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox132.Name = "PictureBox132"
        Me.PictureBox132.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox132.TabIndex = 182
        Me.PictureBox132.TabStop = False
        Me.PictureBox132.Tag = "000"
        '
        'Panel133
        '
        Me.Panel133.BackColor = System.Drawing.Color.Transparent
        Me.Panel133.Controls.Add(Me.PictureBox133)
        Me.Panel133.Location = New System.Drawing.Point(180, 236)
        Me.Panel133.Name = "Panel133"
        Me.Panel133.Size = New System.Drawing.Size(20, 20)
        Me.Panel133.TabIndex = 795
        '
        'PictureBox133
        '
        Me.PictureBox133.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox133.Name = "PictureBox133"
        Me.PictureBox133.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox133.TabIndex = 182
        Me.PictureBox133.TabStop = False
        Me.PictureBox133.Tag = "000"
        '
        'Panel134
        '
        Me.Panel134.BackColor = System.Drawing.Color.Transparent
        Me.Panel134.Controls.Add(Me.PictureBox134)
        Me.Panel134.Location = New System.Drawing.Point(208, 236)
        Me.Panel134.Name = "Panel134"
        Me.Panel134.Size = New System.Drawing.Size(20, 20)
        Me.Panel134.TabIndex = 794
        '
        'PictureBox134
        '
        Me.PictureBox134.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox134.Name = "PictureBox134"
        Me.PictureBox134.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox134.TabIndex = 182
        Me.PictureBox134.TabStop = False
        Me.PictureBox134.Tag = "000"
        '
        'Panel135
        '
        Me.Panel135.BackColor = System.Drawing.Color.Transparent
        Me.Panel135.Controls.Add(Me.PictureBox135)
        Me.Panel135.Location = New System.Drawing.Point(236, 236)
        Me.Panel135.Name = "Panel135"
        Me.Panel135.Size = New System.Drawing.Size(20, 20)
        Me.Panel135.TabIndex = 793
        '
        'PictureBox135
        '
        Me.PictureBox135.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox135.Name = "PictureBox135"
        Me.PictureBox135.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox135.TabIndex = 182
        Me.PictureBox135.TabStop = False
        Me.PictureBox135.Tag = "000"
        '
        'Panel136
        '
        Me.Panel136.BackColor = System.Drawing.Color.Transparent
        Me.Panel136.Controls.Add(Me.PictureBox136)
        Me.Panel136.Location = New System.Drawing.Point(264, 236)
        Me.Panel136.Name = "Panel136"
        Me.Panel136.Size = New System.Drawing.Size(20, 20)
        Me.Panel136.TabIndex = 792
        '
        'PictureBox136
        '
        Me.PictureBox136.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox136.Name = "PictureBox136"
        Me.PictureBox136.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox136.TabIndex = 182
        Me.PictureBox136.TabStop = False
        Me.PictureBox136.Tag = "000"
        '
        'Panel137
        '
        Me.Panel137.BackColor = System.Drawing.Color.Transparent
        Me.Panel137.Controls.Add(Me.PictureBox137)
        Me.Panel137.Location = New System.Drawing.Point(292, 236)
        Me.Panel137.Name = "Panel137"
        Me.Panel137.Size = New System.Drawing.Size(20, 20)
        Me.Panel137.TabIndex = 791
        '
        'PictureBox137
        '
        Me.PictureBox137.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox137.Name = "PictureBox137"
        Me.PictureBox137.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox137.TabIndex = 182
        Me.PictureBox137.TabStop = False
        Me.PictureBox137.Tag = "000"
        '
        'Panel138
        '
        Me.Panel138.BackColor = System.Drawing.Color.Transparent
        Me.Panel138.Controls.Add(Me.PictureBox138)
        Me.Panel138.Location = New System.Drawing.Point(320, 236)
        Me.Panel138.Name = "Panel138"
        Me.Panel138.Size = New System.Drawing.Size(20, 20)
        Me.Panel138.TabIndex = 790
        '
        'PictureBox138
        '
        Me.PictureBox138.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox138.Name = "PictureBox138"
        Me.PictureBox138.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox138.TabIndex = 182
        Me.PictureBox138.TabStop = False
        Me.PictureBox138.Tag = "000"
        '
        'Panel139
        '
        Me.Panel139.BackColor = System.Drawing.Color.Transparent
        Me.Panel139.Controls.Add(Me.PictureBox139)
        Me.Panel139.Location = New System.Drawing.Point(348, 236)
        Me.Panel139.Name = "Panel139"
        Me.Panel139.Size = New System.Drawing.Size(20, 20)
        Me.Panel139.TabIndex = 789
        '
        'PictureBox139
        '
        Me.PictureBox139.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox139.Name = "PictureBox139"
        Me.PictureBox139.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox139.TabIndex = 182
        Me.PictureBox139.TabStop = False
        Me.PictureBox139.Tag = "000"
        '
        'Panel140
        '
        Me.Panel140.BackColor = System.Drawing.Color.Transparent
        Me.Panel140.Controls.Add(Me.PictureBox140)
        Me.Panel140.Location = New System.Drawing.Point(376, 236)
        Me.Panel140.Name = "Panel140"
        Me.Panel140.Size = New System.Drawing.Size(20, 20)
        Me.Panel140.TabIndex = 788
        '
        'PictureBox140
        '
        Me.PictureBox140.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox140.Name = "PictureBox140"
        Me.PictureBox140.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox140.TabIndex = 182
        Me.PictureBox140.TabStop = False
        Me.PictureBox140.Tag = "000"
        '
        'Panel141
        '
        Me.Panel141.BackColor = System.Drawing.Color.Transparent
        Me.Panel141.Controls.Add(Me.PictureBox141)
        Me.Panel141.Location = New System.Drawing.Point(404, 236)
        Me.Panel141.Name = "Panel141"
        Me.Panel141.Size = New System.Drawing.Size(20, 20)
        Me.Panel141.TabIndex = 787
        '
        'PictureBox141
        '
        Me.PictureBox141.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox141.Name = "PictureBox141"
        Me.PictureBox141.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox141.TabIndex = 182
        Me.PictureBox141.TabStop = False
        Me.PictureBox141.Tag = "000"
        '
        'Panel142
        '
        Me.Panel142.BackColor = System.Drawing.Color.Transparent
        Me.Panel142.Controls.Add(Me.PictureBox142)
        Me.Panel142.Location = New System.Drawing.Point(432, 236)
        Me.Panel142.Name = "Panel142"
        Me.Panel142.Size = New System.Drawing.Size(20, 20)
        Me.Panel142.TabIndex = 786
        '
        'PictureBox142
        '
        Me.PictureBox142.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox142.Name = "PictureBox142"
        Me.PictureBox142.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox142.TabIndex = 182
        Me.PictureBox142.TabStop = False
        Me.PictureBox142.Tag = "000"
        '
        'Panel143
        '
        Me.Panel143.BackColor = System.Drawing.Color.Transparent
        Me.Panel143.Controls.Add(Me.PictureBox143)
        Me.Panel143.Location = New System.Drawing.Point(460, 236)
        Me.Panel143.Name = "Panel143"
        Me.Panel143.Size = New System.Drawing.Size(20, 20)
        Me.Panel143.TabIndex = 785
        '
        'PictureBox143
        '
        Me.PictureBox143.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox143.Name = "PictureBox143"
        Me.PictureBox143.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox143.TabIndex = 182
        Me.PictureBox143.TabStop = False
        Me.PictureBox143.Tag = "000"
        '
        'Panel144
        '
        Me.Panel144.BackColor = System.Drawing.Color.Transparent
        Me.Panel144.Controls.Add(Me.PictureBox144)
        Me.Panel144.Location = New System.Drawing.Point(488, 236)
        Me.Panel144.Name = "Panel144"
        Me.Panel144.Size = New System.Drawing.Size(20, 20)
        Me.Panel144.TabIndex = 784
        '
        'PictureBox144
        '
        Me.PictureBox144.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox144.Name = "PictureBox144"
        Me.PictureBox144.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox144.TabIndex = 182
        Me.PictureBox144.TabStop = False
        Me.PictureBox144.Tag = "000"
        '
        'Panel145
        '
        Me.Panel145.BackColor = System.Drawing.Color.Transparent
        Me.Panel145.Controls.Add(Me.PictureBox145)
        Me.Panel145.Location = New System.Drawing.Point(12, 264)
        Me.Panel145.Name = "Panel145"
        Me.Panel145.Size = New System.Drawing.Size(20, 20)
        Me.Panel145.TabIndex = 783
        '
        'PictureBox145
        '
        Me.PictureBox145.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox145.Name = "PictureBox145"
        Me.PictureBox145.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox145.TabIndex = 182
        Me.PictureBox145.TabStop = False
        Me.PictureBox145.Tag = "000"
        '
        'Panel146
        '
        Me.Panel146.BackColor = System.Drawing.Color.Transparent
        Me.Panel146.Controls.Add(Me.PictureBox146)
        Me.Panel146.Location = New System.Drawing.Point(40, 264)
        Me.Panel146.Name = "Panel146"
        Me.Panel146.Size = New System.Drawing.Size(20, 20)
        Me.Panel146.TabIndex = 782
        '
        'PictureBox146
        '
        Me.PictureBox146.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox146.Name = "PictureBox146"
        Me.PictureBox146.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox146.TabIndex = 182
        Me.PictureBox146.TabStop = False
        Me.PictureBox146.Tag = "000"
        '
        'Panel147
        '
        Me.Panel147.BackColor = System.Drawing.Color.Transparent
        Me.Panel147.Controls.Add(Me.PictureBox147)
        Me.Panel147.Location = New System.Drawing.Point(68, 264)
        Me.Panel147.Name = "Panel147"
        Me.Panel147.Size = New System.Drawing.Size(20, 20)
        Me.Panel147.TabIndex = 781
        '
        'PictureBox147
        '
        Me.PictureBox147.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox147.Name = "PictureBox147"
        Me.PictureBox147.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox147.TabIndex = 182
        Me.PictureBox147.TabStop = False
        Me.PictureBox147.Tag = "000"
        '
        'Panel148
        '
        Me.Panel148.BackColor = System.Drawing.Color.Transparent
        Me.Panel148.Controls.Add(Me.PictureBox148)
        Me.Panel148.Location = New System.Drawing.Point(96, 264)
        Me.Panel148.Name = "Panel148"
        Me.Panel148.Size = New System.Drawing.Size(20, 20)
        Me.Panel148.TabIndex = 780
        '
        'PictureBox148
        '
        Me.PictureBox148.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox148.Name = "PictureBox148"
        Me.PictureBox148.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox148.TabIndex = 182
        Me.PictureBox148.TabStop = False
        Me.PictureBox148.Tag = "000"
        '
        'Panel149
        '
        Me.Panel149.BackColor = System.Drawing.Color.Transparent
        Me.Panel149.Controls.Add(Me.PictureBox149)
        Me.Panel149.Location = New System.Drawing.Point(124, 264)
        Me.Panel149.Name = "Panel149"
        Me.Panel149.Size = New System.Drawing.Size(20, 20)
        Me.Panel149.TabIndex = 779
        '
        'PictureBox149
        '
        Me.PictureBox149.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox149.Name = "PictureBox149"
        Me.PictureBox149.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox149.TabIndex = 182
        Me.PictureBox149.TabStop = False
        Me.PictureBox149.Tag = "000"
        '
        'Panel150
        '
        Me.Panel150.BackColor = System.Drawing.Color.Transparent
        Me.Panel150.Controls.Add(Me.PictureBox150)
        Me.Panel150.Location = New System.Drawing.Point(152, 264)
        Me.Panel150.Name = "Panel150"
        Me.Panel150.Size = New System.Drawing.Size(20, 20)
        Me.Panel150.TabIndex = 778
        '
        'PictureBox150
        '
        Me.PictureBox150.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox150.Name = "PictureBox150"
        Me.PictureBox150.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox150.TabIndex = 182
        Me.PictureBox150.TabStop = False
        Me.PictureBox150.Tag = "000"
        '
        'Panel151
        '
        Me.Panel151.BackColor = System.Drawing.Color.Transparent
        Me.Panel151.Controls.Add(Me.PictureBox151)
        Me.Panel151.Location = New System.Drawing.Point(180, 264)
        Me.Panel151.Name = "Panel151"
        Me.Panel151.Size = New System.Drawing.Size(20, 20)
        Me.Panel151.TabIndex = 777
        '
        'PictureBox151
        '
        Me.PictureBox151.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox151.Name = "PictureBox151"
        Me.PictureBox151.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox151.TabIndex = 182
        Me.PictureBox151.TabStop = False
        Me.PictureBox151.Tag = "000"
        '
        'Panel152
        '
        Me.Panel152.BackColor = System.Drawing.Color.Transparent
        Me.Panel152.Controls.Add(Me.PictureBox152)
        Me.Panel152.Location = New System.Drawing.Point(208, 264)
        Me.Panel152.Name = "Panel152"
        Me.Panel152.Size = New System.Drawing.Size(20, 20)
        Me.Panel152.TabIndex = 776
        '
        'PictureBox152
        '
        Me.PictureBox152.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox152.Name = "PictureBox152"
        Me.PictureBox152.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox152.TabIndex = 182
        Me.PictureBox152.TabStop = False
        Me.PictureBox152.Tag = "000"
        '
        'Panel153
        '
        Me.Panel153.BackColor = System.Drawing.Color.Transparent
        Me.Panel153.Controls.Add(Me.PictureBox153)
        Me.Panel153.Location = New System.Drawing.Point(236, 264)
        Me.Panel153.Name = "Panel153"
        Me.Panel153.Size = New System.Drawing.Size(20, 20)
        Me.Panel153.TabIndex = 775
        '
        'PictureBox153
        '
        Me.PictureBox153.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox153.Name = "PictureBox153"
        Me.PictureBox153.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox153.TabIndex = 182
        Me.PictureBox153.TabStop = False
        Me.PictureBox153.Tag = "000"
        '
        'Panel154
        '
        Me.Panel154.BackColor = System.Drawing.Color.Transparent
        Me.Panel154.Controls.Add(Me.PictureBox154)
        Me.Panel154.Location = New System.Drawing.Point(264, 264)
        Me.Panel154.Name = "Panel154"
        Me.Panel154.Size = New System.Drawing.Size(20, 20)
        Me.Panel154.TabIndex = 774
        '
        'PictureBox154
        '
        Me.PictureBox154.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox154.Name = "PictureBox154"
        Me.PictureBox154.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox154.TabIndex = 182
        Me.PictureBox154.TabStop = False
        Me.PictureBox154.Tag = "000"
        '
        'Panel155
        '
        Me.Panel155.BackColor = System.Drawing.Color.Transparent
        Me.Panel155.Controls.Add(Me.PictureBox155)
        Me.Panel155.Location = New System.Drawing.Point(292, 264)
        Me.Panel155.Name = "Panel155"
        Me.Panel155.Size = New System.Drawing.Size(20, 20)
        Me.Panel155.TabIndex = 773
        '
        'PictureBox155
        '
        Me.PictureBox155.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox155.Name = "PictureBox155"
        Me.PictureBox155.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox155.TabIndex = 182
        Me.PictureBox155.TabStop = False
        Me.PictureBox155.Tag = "000"
        '
        'Panel156
        '
        Me.Panel156.BackColor = System.Drawing.Color.Transparent
        Me.Panel156.Controls.Add(Me.PictureBox156)
        Me.Panel156.Location = New System.Drawing.Point(320, 264)
        Me.Panel156.Name = "Panel156"
        Me.Panel156.Size = New System.Drawing.Size(20, 20)
        Me.Panel156.TabIndex = 772
        '
        'PictureBox156
        '
        Me.PictureBox156.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox156.Name = "PictureBox156"
        Me.PictureBox156.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox156.TabIndex = 182
        Me.PictureBox156.TabStop = False
        Me.PictureBox156.Tag = "000"
        '
        'Panel157
        '
        Me.Panel157.BackColor = System.Drawing.Color.Transparent
        Me.Panel157.Controls.Add(Me.PictureBox157)
        Me.Panel157.Location = New System.Drawing.Point(348, 264)
        Me.Panel157.Name = "Panel157"
        Me.Panel157.Size = New System.Drawing.Size(20, 20)
        Me.Panel157.TabIndex = 771
        '
        'PictureBox157
        '
        Me.PictureBox157.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox157.Name = "PictureBox157"
        Me.PictureBox157.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox157.TabIndex = 182
        Me.PictureBox157.TabStop = False
        Me.PictureBox157.Tag = "000"
        '
        'Panel158
        '
        Me.Panel158.BackColor = System.Drawing.Color.Transparent
        Me.Panel158.Controls.Add(Me.PictureBox158)
        Me.Panel158.Location = New System.Drawing.Point(376, 264)
        Me.Panel158.Name = "Panel158"
        Me.Panel158.Size = New System.Drawing.Size(20, 20)
        Me.Panel158.TabIndex = 770
        '
        'PictureBox158
        '
        Me.PictureBox158.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox158.Name = "PictureBox158"
        Me.PictureBox158.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox158.TabIndex = 182
        Me.PictureBox158.TabStop = False
        Me.PictureBox158.Tag = "000"
        '
        'Panel159
        '
        Me.Panel159.BackColor = System.Drawing.Color.Transparent
        Me.Panel159.Controls.Add(Me.PictureBox159)
        Me.Panel159.Location = New System.Drawing.Point(404, 264)
        Me.Panel159.Name = "Panel159"
        Me.Panel159.Size = New System.Drawing.Size(20, 20)
        Me.Panel159.TabIndex = 769
        '
        'PictureBox159
        '
        Me.PictureBox159.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox159.Name = "PictureBox159"
        Me.PictureBox159.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox159.TabIndex = 182
        Me.PictureBox159.TabStop = False
        Me.PictureBox159.Tag = "000"
        '
        'Panel160
        '
        Me.Panel160.BackColor = System.Drawing.Color.Transparent
        Me.Panel160.Controls.Add(Me.PictureBox160)
        Me.Panel160.Location = New System.Drawing.Point(432, 264)
        Me.Panel160.Name = "Panel160"
        Me.Panel160.Size = New System.Drawing.Size(20, 20)
        Me.Panel160.TabIndex = 768
        '
        'PictureBox160
        '
        Me.PictureBox160.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox160.Name = "PictureBox160"
        Me.PictureBox160.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox160.TabIndex = 182
        Me.PictureBox160.TabStop = False
        Me.PictureBox160.Tag = "000"
        '
        'Panel161
        '
        Me.Panel161.BackColor = System.Drawing.Color.Transparent
        Me.Panel161.Controls.Add(Me.PictureBox161)
        Me.Panel161.Location = New System.Drawing.Point(460, 264)
        Me.Panel161.Name = "Panel161"
        Me.Panel161.Size = New System.Drawing.Size(20, 20)
        Me.Panel161.TabIndex = 767
        '
        'PictureBox161
        '
        Me.PictureBox161.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox161.Name = "PictureBox161"
        Me.PictureBox161.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox161.TabIndex = 182
        Me.PictureBox161.TabStop = False
        Me.PictureBox161.Tag = "000"
        '
        'Panel162
        '
        Me.Panel162.BackColor = System.Drawing.Color.Transparent
        Me.Panel162.Controls.Add(Me.PictureBox162)
        Me.Panel162.Location = New System.Drawing.Point(488, 264)
        Me.Panel162.Name = "Panel162"
        Me.Panel162.Size = New System.Drawing.Size(20, 20)
        Me.Panel162.TabIndex = 766
        '
        'PictureBox162
        '
        Me.PictureBox162.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox162.Name = "PictureBox162"
        Me.PictureBox162.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox162.TabIndex = 182
        Me.PictureBox162.TabStop = False
        Me.PictureBox162.Tag = "000"
        '
        'Panel163
        '
        Me.Panel163.BackColor = System.Drawing.Color.Transparent
        Me.Panel163.Controls.Add(Me.PictureBox163)
        Me.Panel163.Location = New System.Drawing.Point(12, 292)
        Me.Panel163.Name = "Panel163"
        Me.Panel163.Size = New System.Drawing.Size(20, 20)
        Me.Panel163.TabIndex = 765
        '
        'PictureBox163
        '
        Me.PictureBox163.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox163.Name = "PictureBox163"
        Me.PictureBox163.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox163.TabIndex = 182
        Me.PictureBox163.TabStop = False
        Me.PictureBox163.Tag = "000"
        '
        'Panel164
        '
        Me.Panel164.BackColor = System.Drawing.Color.Transparent
        Me.Panel164.Controls.Add(Me.PictureBox164)
        Me.Panel164.Location = New System.Drawing.Point(40, 292)
        Me.Panel164.Name = "Panel164"
        Me.Panel164.Size = New System.Drawing.Size(20, 20)
        Me.Panel164.TabIndex = 764
        '
        'PictureBox164
        '
        Me.PictureBox164.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox164.Name = "PictureBox164"
        Me.PictureBox164.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox164.TabIndex = 182
        Me.PictureBox164.TabStop = False
        Me.PictureBox164.Tag = "000"
        '
        'Panel165
        '
        Me.Panel165.BackColor = System.Drawing.Color.Transparent
        Me.Panel165.Controls.Add(Me.PictureBox165)
        Me.Panel165.Location = New System.Drawing.Point(68, 292)
        Me.Panel165.Name = "Panel165"
        Me.Panel165.Size = New System.Drawing.Size(20, 20)
        Me.Panel165.TabIndex = 763
        '
        'PictureBox165
        '
        Me.PictureBox165.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox165.Name = "PictureBox165"
        Me.PictureBox165.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox165.TabIndex = 182
        Me.PictureBox165.TabStop = False
        Me.PictureBox165.Tag = "000"
        '
        'Panel166
        '
        Me.Panel166.BackColor = System.Drawing.Color.Transparent
        Me.Panel166.Controls.Add(Me.PictureBox166)
        Me.Panel166.Location = New System.Drawing.Point(96, 292)
        Me.Panel166.Name = "Panel166"
        Me.Panel166.Size = New System.Drawing.Size(20, 20)
        Me.Panel166.TabIndex = 762
        '
        'PictureBox166
        '
        Me.PictureBox166.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox166.Name = "PictureBox166"
        Me.PictureBox166.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox166.TabIndex = 182
        Me.PictureBox166.TabStop = False
        Me.PictureBox166.Tag = "000"
        '
        'Panel167
        '
        Me.Panel167.BackColor = System.Drawing.Color.Transparent
        Me.Panel167.Controls.Add(Me.PictureBox167)
        Me.Panel167.Location = New System.Drawing.Point(124, 292)
        Me.Panel167.Name = "Panel167"
        Me.Panel167.Size = New System.Drawing.Size(20, 20)
        Me.Panel167.TabIndex = 761
        '
        'PictureBox167
        '
        Me.PictureBox167.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox167.Name = "PictureBox167"
        Me.PictureBox167.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox167.TabIndex = 182
        Me.PictureBox167.TabStop = False
        Me.PictureBox167.Tag = "000"
        '
        'Panel168
        '
        Me.Panel168.BackColor = System.Drawing.Color.Transparent
        Me.Panel168.Controls.Add(Me.PictureBox168)
        Me.Panel168.Location = New System.Drawing.Point(152, 292)
        Me.Panel168.Name = "Panel168"
        Me.Panel168.Size = New System.Drawing.Size(20, 20)
        Me.Panel168.TabIndex = 760
        '
        'PictureBox168
        '
        Me.PictureBox168.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox168.Name = "PictureBox168"
        Me.PictureBox168.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox168.TabIndex = 182
        Me.PictureBox168.TabStop = False
        Me.PictureBox168.Tag = "000"
        '
        'Panel169
        '
        Me.Panel169.BackColor = System.Drawing.Color.Transparent
        Me.Panel169.Controls.Add(Me.PictureBox169)
        Me.Panel169.Location = New System.Drawing.Point(180, 292)
        Me.Panel169.Name = "Panel169"
        Me.Panel169.Size = New System.Drawing.Size(20, 20)
        Me.Panel169.TabIndex = 759
        '
        'PictureBox169
        '
        Me.PictureBox169.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox169.Name = "PictureBox169"
        Me.PictureBox169.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox169.TabIndex = 182
        Me.PictureBox169.TabStop = False
        Me.PictureBox169.Tag = "000"
        '
        'Panel170
        '
        Me.Panel170.BackColor = System.Drawing.Color.Transparent
        Me.Panel170.Controls.Add(Me.PictureBox170)
        Me.Panel170.Location = New System.Drawing.Point(208, 292)
        Me.Panel170.Name = "Panel170"
        Me.Panel170.Size = New System.Drawing.Size(20, 20)
        Me.Panel170.TabIndex = 758
        '
        'PictureBox170
        '
        Me.PictureBox170.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox170.Name = "PictureBox170"
        Me.PictureBox170.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox170.TabIndex = 182
        Me.PictureBox170.TabStop = False
        Me.PictureBox170.Tag = "000"
        '
        'Panel171
        '
        Me.Panel171.BackColor = System.Drawing.Color.Transparent
        Me.Panel171.Controls.Add(Me.PictureBox171)
        Me.Panel171.Location = New System.Drawing.Point(236, 292)
        Me.Panel171.Name = "Panel171"
        Me.Panel171.Size = New System.Drawing.Size(20, 20)
        Me.Panel171.TabIndex = 757
        '
        'PictureBox171
        '
        Me.PictureBox171.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox171.Name = "PictureBox171"
        Me.PictureBox171.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox171.TabIndex = 182
        Me.PictureBox171.TabStop = False
        Me.PictureBox171.Tag = "000"
        '
        'Panel172
        '
        Me.Panel172.BackColor = System.Drawing.Color.Transparent
        Me.Panel172.Controls.Add(Me.PictureBox172)
        Me.Panel172.Location = New System.Drawing.Point(264, 292)
        Me.Panel172.Name = "Panel172"
        Me.Panel172.Size = New System.Drawing.Size(20, 20)
        Me.Panel172.TabIndex = 756
        '
        'PictureBox172
        '
        Me.PictureBox172.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox172.Name = "PictureBox172"
        Me.PictureBox172.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox172.TabIndex = 182
        Me.PictureBox172.TabStop = False
        Me.PictureBox172.Tag = "000"
        '
        'Panel173
        '
        Me.Panel173.BackColor = System.Drawing.Color.Transparent
        Me.Panel173.Controls.Add(Me.PictureBox173)
        Me.Panel173.Location = New System.Drawing.Point(292, 292)
        Me.Panel173.Name = "Panel173"
        Me.Panel173.Size = New System.Drawing.Size(20, 20)
        Me.Panel173.TabIndex = 755
        '
        'PictureBox173
        '
        Me.PictureBox173.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox173.Name = "PictureBox173"
        Me.PictureBox173.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox173.TabIndex = 182
        Me.PictureBox173.TabStop = False
        Me.PictureBox173.Tag = "000"
        '
        'Panel174
        '
        Me.Panel174.BackColor = System.Drawing.Color.Transparent
        Me.Panel174.Controls.Add(Me.PictureBox174)
        Me.Panel174.Location = New System.Drawing.Point(320, 292)
        Me.Panel174.Name = "Panel174"
        Me.Panel174.Size = New System.Drawing.Size(20, 20)
        Me.Panel174.TabIndex = 754
        '
        'PictureBox174
        '
        Me.PictureBox174.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox174.Name = "PictureBox174"
        Me.PictureBox174.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox174.TabIndex = 182
        Me.PictureBox174.TabStop = False
        Me.PictureBox174.Tag = "000"
    End Sub

End Class
