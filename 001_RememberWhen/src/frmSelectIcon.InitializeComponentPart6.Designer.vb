Partial Public Class frmSelectIcon
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSelectIcon))
        '
        'Panel226
        '
        Panel226.BackColor = System.Drawing.Color.Transparent
        Panel226.Controls.Add(PictureBox226)
        Panel226.Location = New System.Drawing.Point(264, 376)
        Panel226.Name = "Panel226"
        Panel226.Size = New System.Drawing.Size(20, 20)
        Panel226.TabIndex = 830
        '
        'PictureBox226
        '
        PictureBox226.Location = New System.Drawing.Point(2, 2)
        PictureBox226.Name = "PictureBox226"
        PictureBox226.Size = New System.Drawing.Size(16, 16)
        PictureBox226.TabIndex = 182
        PictureBox226.TabStop = False
        PictureBox226.Tag = "000"
        '
        'Panel227
        '
        Panel227.BackColor = System.Drawing.Color.Transparent
        Panel227.Controls.Add(PictureBox227)
        Panel227.Location = New System.Drawing.Point(292, 376)
        Panel227.Name = "Panel227"
        Panel227.Size = New System.Drawing.Size(20, 20)
        Panel227.TabIndex = 829
        '
        'PictureBox227
        '
        PictureBox227.Location = New System.Drawing.Point(2, 2)
        PictureBox227.Name = "PictureBox227"
        PictureBox227.Size = New System.Drawing.Size(16, 16)
        PictureBox227.TabIndex = 182
        PictureBox227.TabStop = False
        PictureBox227.Tag = "000"
        '
        'Panel228
        '
        Panel228.BackColor = System.Drawing.Color.Transparent
        Panel228.Controls.Add(PictureBox228)
        Panel228.Location = New System.Drawing.Point(320, 376)
        Panel228.Name = "Panel228"
        Panel228.Size = New System.Drawing.Size(20, 20)
        Panel228.TabIndex = 828
        '
        'PictureBox228
        '
        PictureBox228.Location = New System.Drawing.Point(2, 2)
        PictureBox228.Name = "PictureBox228"
        PictureBox228.Size = New System.Drawing.Size(16, 16)
        PictureBox228.TabIndex = 182
        PictureBox228.TabStop = False
        PictureBox228.Tag = "000"
        '
        'Panel229
        '
        Panel229.BackColor = System.Drawing.Color.Transparent
        Panel229.Controls.Add(PictureBox229)
        Panel229.Location = New System.Drawing.Point(348, 376)
        Panel229.Name = "Panel229"
        Panel229.Size = New System.Drawing.Size(20, 20)
        Panel229.TabIndex = 827
        '
        'PictureBox229
        '
        PictureBox229.Location = New System.Drawing.Point(2, 2)
        PictureBox229.Name = "PictureBox229"
        PictureBox229.Size = New System.Drawing.Size(16, 16)
        PictureBox229.TabIndex = 182
        PictureBox229.TabStop = False
        PictureBox229.Tag = "000"
        '
        'Panel230
        '
        Panel230.BackColor = System.Drawing.Color.Transparent
        Panel230.Controls.Add(PictureBox230)
        Panel230.Location = New System.Drawing.Point(376, 376)
        Panel230.Name = "Panel230"
        Panel230.Size = New System.Drawing.Size(20, 20)
        Panel230.TabIndex = 826
        '
        'PictureBox230
        '
        PictureBox230.Location = New System.Drawing.Point(2, 2)
        PictureBox230.Name = "PictureBox230"
        PictureBox230.Size = New System.Drawing.Size(16, 16)
        PictureBox230.TabIndex = 182
        PictureBox230.TabStop = False
        PictureBox230.Tag = "000"
        '
        'Panel231
        '
        Panel231.BackColor = System.Drawing.Color.Transparent
        Panel231.Controls.Add(PictureBox231)
        Panel231.Location = New System.Drawing.Point(404, 376)
        Panel231.Name = "Panel231"
        Panel231.Size = New System.Drawing.Size(20, 20)
        Panel231.TabIndex = 825
        '
        'PictureBox231
        '
        PictureBox231.Location = New System.Drawing.Point(2, 2)
        PictureBox231.Name = "PictureBox231"
        PictureBox231.Size = New System.Drawing.Size(16, 16)
        PictureBox231.TabIndex = 182
        PictureBox231.TabStop = False
        PictureBox231.Tag = "000"
        '
        'Panel232
        '
        Panel232.BackColor = System.Drawing.Color.Transparent
        Panel232.Controls.Add(PictureBox232)
        Panel232.Location = New System.Drawing.Point(432, 376)
        Panel232.Name = "Panel232"
        Panel232.Size = New System.Drawing.Size(20, 20)
        Panel232.TabIndex = 824
        '
        'PictureBox232
        '
        PictureBox232.Location = New System.Drawing.Point(2, 2)
        PictureBox232.Name = "PictureBox232"
        PictureBox232.Size = New System.Drawing.Size(16, 16)
        PictureBox232.TabIndex = 182
        PictureBox232.TabStop = False
        PictureBox232.Tag = "000"
        '
        'Panel233
        '
        Panel233.BackColor = System.Drawing.Color.Transparent
        Panel233.Controls.Add(PictureBox233)
        Panel233.Location = New System.Drawing.Point(460, 376)
        Panel233.Name = "Panel233"
        Panel233.Size = New System.Drawing.Size(20, 20)
        Panel233.TabIndex = 823
        '
        'PictureBox233
        '
        PictureBox233.Location = New System.Drawing.Point(2, 2)
        PictureBox233.Name = "PictureBox233"
        PictureBox233.Size = New System.Drawing.Size(16, 16)
        PictureBox233.TabIndex = 182
        PictureBox233.TabStop = False
        PictureBox233.Tag = "000"
        '
        'Panel234
        '
        Panel234.BackColor = System.Drawing.Color.Transparent
        Panel234.Controls.Add(PictureBox234)
        Panel234.Location = New System.Drawing.Point(488, 376)
        Panel234.Name = "Panel234"
        Panel234.Size = New System.Drawing.Size(20, 20)
        Panel234.TabIndex = 822
        '
        'PictureBox234
        '
        PictureBox234.Location = New System.Drawing.Point(2, 2)
        PictureBox234.Name = "PictureBox234"
        PictureBox234.Size = New System.Drawing.Size(16, 16)
        PictureBox234.TabIndex = 182
        PictureBox234.TabStop = False
        PictureBox234.Tag = "000"
        '
        'ContextMenu1
        '
        ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.Shortcut = System.Windows.Forms.Shortcut.F1
        Me.MenuItem1.Text = "&Help"
        Me.MenuItem1.Visible = False
        '
        'Panel1000
        '
        Panel1000.BackColor = System.Drawing.Color.Transparent
        Panel1000.Controls.Add(btnCancel)
        Panel1000.Dock = System.Windows.Forms.DockStyle.Bottom
        Panel1000.Location = New System.Drawing.Point(0, 404)
        Panel1000.Name = "Panel1000"
        Panel1000.Size = New System.Drawing.Size(524, 56)
        Panel1000.TabIndex = 858
        '
        'btnCancel
        '
        btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        btnCancel.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        btnCancel.ForeColor = System.Drawing.Color.MidnightBlue
        btnCancel.Location = New System.Drawing.Point(212, 12)
        btnCancel.Name = "btnCancel"
        btnCancel.Size = New System.Drawing.Size(104, 32)
        btnCancel.TabIndex = 822
        btnCancel.Text = "&Cancel"
        '
        'frmSelectIcon
        '
        Me.AllowDrop = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 18)
        Me.ClientSize = New System.Drawing.Size(524, 460)
        Me.ContextMenu = Me.ContextMenu1
        Me.Controls.Add(Panel1000)
        Me.Controls.Add(Panel199)
        Me.Controls.Add(Panel200)
        Me.Controls.Add(Panel201)
        Me.Controls.Add(Panel202)
        Me.Controls.Add(Panel203)
        Me.Controls.Add(Panel204)
        Me.Controls.Add(Panel205)
        Me.Controls.Add(Panel206)
        Me.Controls.Add(Panel207)
        Me.Controls.Add(Panel208)
        Me.Controls.Add(Panel209)
        Me.Controls.Add(Panel210)
        Me.Controls.Add(Panel211)
        Me.Controls.Add(Panel212)
        Me.Controls.Add(Panel213)
        Me.Controls.Add(Panel214)
        Me.Controls.Add(Panel215)
        Me.Controls.Add(Panel216)
        Me.Controls.Add(Panel217)
        Me.Controls.Add(Panel218)
        Me.Controls.Add(Panel219)
        Me.Controls.Add(Panel220)
        Me.Controls.Add(Panel221)
        Me.Controls.Add(Panel222)
        Me.Controls.Add(Panel223)
        Me.Controls.Add(Panel224)
        Me.Controls.Add(Panel225)
        Me.Controls.Add(Panel226)
        Me.Controls.Add(Panel227)
        Me.Controls.Add(Panel228)
        Me.Controls.Add(Panel229)
        Me.Controls.Add(Panel230)
        Me.Controls.Add(Panel231)
        Me.Controls.Add(Panel232)
        Me.Controls.Add(Panel233)
        Me.Controls.Add(Panel234)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Panel109)
        Me.Controls.Add(Panel110)
        Me.Controls.Add(Panel111)
        Me.Controls.Add(Panel112)
        Me.Controls.Add(Panel113)
        Me.Controls.Add(Panel114)
        Me.Controls.Add(Panel115)
        Me.Controls.Add(Panel116)
        Me.Controls.Add(Panel117)
        Me.Controls.Add(Panel118)
        Me.Controls.Add(Panel119)
        Me.Controls.Add(Panel120)
        Me.Controls.Add(Panel121)
        Me.Controls.Add(Panel122)
        Me.Controls.Add(Panel123)
        Me.Controls.Add(Panel124)
        Me.Controls.Add(Panel125)
        Me.Controls.Add(Panel126)
        Me.Controls.Add(Panel127)
        Me.Controls.Add(Panel128)
        Me.Controls.Add(Panel129)
        Me.Controls.Add(Panel130)
        Me.Controls.Add(Panel131)
        Me.Controls.Add(Panel132)
        Me.Controls.Add(Panel133)
        Me.Controls.Add(Panel134)
        Me.Controls.Add(Panel135)
        Me.Controls.Add(Panel136)
        Me.Controls.Add(Panel137)
        Me.Controls.Add(Panel138)
        Me.Controls.Add(Panel139)
        Me.Controls.Add(Panel140)
        Me.Controls.Add(Panel141)
        Me.Controls.Add(Panel142)
        Me.Controls.Add(Panel143)
        Me.Controls.Add(Panel144)
        Me.Controls.Add(Panel145)
        Me.Controls.Add(Panel146)
        Me.Controls.Add(Panel147)
        Me.Controls.Add(Panel148)
        Me.Controls.Add(Panel149)
        Me.Controls.Add(Panel150)
        Me.Controls.Add(Panel151)
        Me.Controls.Add(Panel152)
        Me.Controls.Add(Panel153)
        Me.Controls.Add(Panel154)
        Me.Controls.Add(Panel155)
        Me.Controls.Add(Panel156)
        Me.Controls.Add(Panel157)
        Me.Controls.Add(Panel158)
        Me.Controls.Add(Panel159)
        Me.Controls.Add(Panel160)
        Me.Controls.Add(Panel161)
        Me.Controls.Add(Panel162)
        Me.Controls.Add(Panel163)
        Me.Controls.Add(Panel164)
        Me.Controls.Add(Panel165)
        Me.Controls.Add(Panel166)
        Me.Controls.Add(Panel167)
        Me.Controls.Add(Panel168)
        Me.Controls.Add(Panel169)
        Me.Controls.Add(Panel170)
        Me.Controls.Add(Panel171)
        Me.Controls.Add(Panel172)
        Me.Controls.Add(Panel173)
        Me.Controls.Add(Panel174)
        Me.Controls.Add(Panel175)
        Me.Controls.Add(Panel176)
        Me.Controls.Add(Panel177)
        Me.Controls.Add(Panel178)
        Me.Controls.Add(Panel179)
        Me.Controls.Add(Panel180)
        Me.Controls.Add(Panel181)
        Me.Controls.Add(Panel182)
        Me.Controls.Add(Panel183)
        Me.Controls.Add(Panel184)
        Me.Controls.Add(Panel185)
        Me.Controls.Add(Panel186)
        Me.Controls.Add(Panel187)
        Me.Controls.Add(Panel188)
        Me.Controls.Add(Panel189)
        Me.Controls.Add(Panel190)
        Me.Controls.Add(Panel191)
        Me.Controls.Add(Panel192)
        Me.Controls.Add(Panel193)
        Me.Controls.Add(Panel194)
        Me.Controls.Add(Panel195)
        Me.Controls.Add(Panel196)
        Me.Controls.Add(Panel197)
        Me.Controls.Add(Panel198)
        Me.Controls.Add(Panel55)
        Me.Controls.Add(Panel56)
        Me.Controls.Add(Panel57)
        Me.Controls.Add(Panel58)
        Me.Controls.Add(Panel59)
        Me.Controls.Add(Panel60)
        Me.Controls.Add(Panel61)
        Me.Controls.Add(Panel62)
        Me.Controls.Add(Panel63)
        Me.Controls.Add(Panel64)
        Me.Controls.Add(Panel65)
        Me.Controls.Add(Panel66)
        Me.Controls.Add(Panel67)
        Me.Controls.Add(Panel68)
        Me.Controls.Add(Panel69)
        Me.Controls.Add(Panel70)
        Me.Controls.Add(Panel71)
        Me.Controls.Add(Panel72)
        Me.Controls.Add(Panel73)
        Me.Controls.Add(Panel74)
        Me.Controls.Add(Panel75)
        Me.Controls.Add(Panel76)
        Me.Controls.Add(Panel77)
        Me.Controls.Add(Panel78)
        Me.Controls.Add(Panel79)
        Me.Controls.Add(Panel80)
        Me.Controls.Add(Panel81)
        Me.Controls.Add(Panel82)
        Me.Controls.Add(Panel83)
        Me.Controls.Add(Panel84)
        Me.Controls.Add(Panel85)
        Me.Controls.Add(Panel86)
        Me.Controls.Add(Panel87)
        Me.Controls.Add(Panel88)
        Me.Controls.Add(Panel89)
        Me.Controls.Add(Panel90)
        Me.Controls.Add(Panel91)
        Me.Controls.Add(Panel92)
        Me.Controls.Add(Panel93)
        Me.Controls.Add(Panel94)
        Me.Controls.Add(Panel95)
        Me.Controls.Add(Panel96)
        Me.Controls.Add(Panel97)
        Me.Controls.Add(Panel98)
        Me.Controls.Add(Panel99)
        Me.Controls.Add(Panel100)
        Me.Controls.Add(Panel101)
        Me.Controls.Add(Panel102)
        Me.Controls.Add(Panel103)
        Me.Controls.Add(Panel104)
        Me.Controls.Add(Panel105)
        Me.Controls.Add(Panel106)
        Me.Controls.Add(Panel107)
        Me.Controls.Add(Panel108)
        Me.Controls.Add(Panel54)
        Me.Controls.Add(Panel53)
        Me.Controls.Add(Panel52)
        Me.Controls.Add(Panel51)
        Me.Controls.Add(Panel50)
        Me.Controls.Add(Panel49)
        Me.Controls.Add(Panel48)
        Me.Controls.Add(Panel47)
        Me.Controls.Add(Panel46)
        Me.Controls.Add(Panel45)
        Me.Controls.Add(Panel44)
        Me.Controls.Add(Panel43)
        Me.Controls.Add(Panel42)
        Me.Controls.Add(Panel41)
        Me.Controls.Add(Panel40)
        Me.Controls.Add(Panel39)
        Me.Controls.Add(Panel38)
        Me.Controls.Add(Panel37)
        Me.Controls.Add(Panel36)
        Me.Controls.Add(Panel35)
        Me.Controls.Add(Panel34)
        Me.Controls.Add(Panel33)
        Me.Controls.Add(Panel32)
        Me.Controls.Add(Panel31)
        Me.Controls.Add(Panel30)
        Me.Controls.Add(Panel29)
        Me.Controls.Add(Panel28)
        Me.Controls.Add(Panel27)
        Me.Controls.Add(Panel26)
        Me.Controls.Add(Panel25)
        Me.Controls.Add(Panel24)
        Me.Controls.Add(Panel23)
        Me.Controls.Add(Panel22)
        Me.Controls.Add(Panel21)
        Me.Controls.Add(Panel20)
        Me.Controls.Add(Panel19)
        Me.Controls.Add(Panel18)
        Me.Controls.Add(Panel17)
        Me.Controls.Add(Panel16)
        Me.Controls.Add(Panel15)
        Me.Controls.Add(Panel14)
        Me.Controls.Add(Panel13)
        Me.Controls.Add(Panel12)
        Me.Controls.Add(Panel11)
        Me.Controls.Add(Panel10)
        Me.Controls.Add(Panel9)
        Me.Controls.Add(Panel8)
        Me.Controls.Add(Panel7)
        Me.Controls.Add(Panel6)
        Me.Controls.Add(Panel5)
        Me.Controls.Add(Panel3)
        Me.Controls.Add(Panel4)
        Me.Controls.Add(Panel2)
        Me.Controls.Add(Panel1)
        Me.Font = New System.Drawing.Font("Maiandra GD", 11.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectIcon"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Icon"
        Panel1.ResumeLayout(False)
        Panel2.ResumeLayout(False)
        Panel3.ResumeLayout(False)
        Panel4.ResumeLayout(False)
        Panel5.ResumeLayout(False)
        Panel6.ResumeLayout(False)
        Panel7.ResumeLayout(False)
        Panel8.ResumeLayout(False)
        Panel9.ResumeLayout(False)
        Panel10.ResumeLayout(False)
        Panel11.ResumeLayout(False)
        Panel12.ResumeLayout(False)
        Panel13.ResumeLayout(False)
        Panel14.ResumeLayout(False)
        Panel15.ResumeLayout(False)
        Panel16.ResumeLayout(False)
        Panel17.ResumeLayout(False)
        Panel18.ResumeLayout(False)
        Panel19.ResumeLayout(False)
        Panel20.ResumeLayout(False)
        Panel21.ResumeLayout(False)
        Panel22.ResumeLayout(False)
        Panel23.ResumeLayout(False)
        Panel24.ResumeLayout(False)
        Panel25.ResumeLayout(False)
        Panel26.ResumeLayout(False)
        Panel27.ResumeLayout(False)
        Panel28.ResumeLayout(False)
        Panel29.ResumeLayout(False)
        Panel30.ResumeLayout(False)
        Panel31.ResumeLayout(False)
        Panel32.ResumeLayout(False)
        Panel33.ResumeLayout(False)
        Panel34.ResumeLayout(False)
        Panel35.ResumeLayout(False)
        Panel36.ResumeLayout(False)
        Panel37.ResumeLayout(False)
        Panel38.ResumeLayout(False)
        Panel39.ResumeLayout(False)
        Panel40.ResumeLayout(False)
        Panel41.ResumeLayout(False)
        Panel42.ResumeLayout(False)
        Panel43.ResumeLayout(False)
        Panel44.ResumeLayout(False)
        Panel45.ResumeLayout(False)
        Panel46.ResumeLayout(False)
        Panel47.ResumeLayout(False)
        Panel48.ResumeLayout(False)
        Panel49.ResumeLayout(False)
        Panel50.ResumeLayout(False)
        Panel51.ResumeLayout(False)
        Panel52.ResumeLayout(False)
        Panel53.ResumeLayout(False)
        Panel54.ResumeLayout(False)
        Panel55.ResumeLayout(False)
        Panel56.ResumeLayout(False)
        Panel57.ResumeLayout(False)
        Panel58.ResumeLayout(False)
        Panel59.ResumeLayout(False)
        Panel60.ResumeLayout(False)
        Panel61.ResumeLayout(False)
        Panel62.ResumeLayout(False)
        Panel63.ResumeLayout(False)
        Panel64.ResumeLayout(False)
        Panel65.ResumeLayout(False)
        Panel66.ResumeLayout(False)
        Panel67.ResumeLayout(False)
        Panel68.ResumeLayout(False)
        Panel69.ResumeLayout(False)
        Panel70.ResumeLayout(False)
        Panel71.ResumeLayout(False)
        Panel72.ResumeLayout(False)
        Panel73.ResumeLayout(False)
        Panel74.ResumeLayout(False)
        Panel75.ResumeLayout(False)
        Panel76.ResumeLayout(False)
        Panel77.ResumeLayout(False)
        Panel78.ResumeLayout(False)
        Panel79.ResumeLayout(False)
        Panel80.ResumeLayout(False)
        Panel81.ResumeLayout(False)
        Panel82.ResumeLayout(False)
        Panel83.ResumeLayout(False)
        Panel84.ResumeLayout(False)
        Panel85.ResumeLayout(False)
        Panel86.ResumeLayout(False)
        Panel87.ResumeLayout(False)
        Panel88.ResumeLayout(False)
        Panel89.ResumeLayout(False)
        Panel90.ResumeLayout(False)
        Panel91.ResumeLayout(False)
        Panel92.ResumeLayout(False)
        Panel93.ResumeLayout(False)
        Panel94.ResumeLayout(False)
        Panel95.ResumeLayout(False)
        Panel96.ResumeLayout(False)
        Panel97.ResumeLayout(False)
        Panel98.ResumeLayout(False)
        Panel99.ResumeLayout(False)
        Panel100.ResumeLayout(False)
        Panel101.ResumeLayout(False)
        Panel102.ResumeLayout(False)
        Panel103.ResumeLayout(False)
        Panel104.ResumeLayout(False)
        Panel105.ResumeLayout(False)
        Panel106.ResumeLayout(False)
        Panel107.ResumeLayout(False)
        Panel108.ResumeLayout(False)
        Panel109.ResumeLayout(False)
        Panel110.ResumeLayout(False)
        Panel111.ResumeLayout(False)
        Panel112.ResumeLayout(False)
        Panel113.ResumeLayout(False)
        Panel114.ResumeLayout(False)
        Panel115.ResumeLayout(False)
        Panel116.ResumeLayout(False)
        Panel117.ResumeLayout(False)
        Panel118.ResumeLayout(False)
        Panel119.ResumeLayout(False)
        Panel120.ResumeLayout(False)
        Panel121.ResumeLayout(False)
        Panel122.ResumeLayout(False)
        Panel123.ResumeLayout(False)
        Panel124.ResumeLayout(False)
        Panel125.ResumeLayout(False)
        Panel126.ResumeLayout(False)
        Panel127.ResumeLayout(False)
        Panel128.ResumeLayout(False)
        Panel129.ResumeLayout(False)
        Panel130.ResumeLayout(False)
        Panel131.ResumeLayout(False)
        Panel132.ResumeLayout(False)
        Panel133.ResumeLayout(False)
        Panel134.ResumeLayout(False)
        Panel135.ResumeLayout(False)
        Panel136.ResumeLayout(False)
        Panel137.ResumeLayout(False)
        Panel138.ResumeLayout(False)
        Panel139.ResumeLayout(False)
        Panel140.ResumeLayout(False)
        Panel141.ResumeLayout(False)
        Panel142.ResumeLayout(False)
        Panel143.ResumeLayout(False)
        Panel144.ResumeLayout(False)
        Panel145.ResumeLayout(False)
        Panel146.ResumeLayout(False)
        Panel147.ResumeLayout(False)
        Panel148.ResumeLayout(False)
        Panel149.ResumeLayout(False)
        Panel150.ResumeLayout(False)
        Panel151.ResumeLayout(False)
        Panel152.ResumeLayout(False)
        Panel153.ResumeLayout(False)
        Panel154.ResumeLayout(False)
        Panel155.ResumeLayout(False)
        Panel156.ResumeLayout(False)
        Panel157.ResumeLayout(False)
        Panel158.ResumeLayout(False)
        Panel159.ResumeLayout(False)
        Panel160.ResumeLayout(False)
        Panel161.ResumeLayout(False)
        Panel162.ResumeLayout(False)
        Panel163.ResumeLayout(False)
        Panel164.ResumeLayout(False)
        Panel165.ResumeLayout(False)
        Panel166.ResumeLayout(False)
        Panel167.ResumeLayout(False)
        Panel168.ResumeLayout(False)
        Panel169.ResumeLayout(False)
        Panel170.ResumeLayout(False)
        Panel171.ResumeLayout(False)
        Panel172.ResumeLayout(False)
        Panel173.ResumeLayout(False)
        Panel174.ResumeLayout(False)
        Panel175.ResumeLayout(False)
        Panel176.ResumeLayout(False)
        Panel177.ResumeLayout(False)
        Panel178.ResumeLayout(False)
        Panel179.ResumeLayout(False)
        Panel180.ResumeLayout(False)
        Panel181.ResumeLayout(False)
        Panel182.ResumeLayout(False)
        Panel183.ResumeLayout(False)
        Panel184.ResumeLayout(False)
        Panel185.ResumeLayout(False)
        Panel186.ResumeLayout(False)
        Panel187.ResumeLayout(False)
        Panel188.ResumeLayout(False)
        Panel189.ResumeLayout(False)
        Panel190.ResumeLayout(False)
        Panel191.ResumeLayout(False)
        Panel192.ResumeLayout(False)
        Panel193.ResumeLayout(False)
        Panel194.ResumeLayout(False)
        Panel195.ResumeLayout(False)
        Panel196.ResumeLayout(False)
        Panel197.ResumeLayout(False)
        Panel198.ResumeLayout(False)
        Panel199.ResumeLayout(False)
        Panel200.ResumeLayout(False)
        Panel201.ResumeLayout(False)
        Panel202.ResumeLayout(False)
        Panel203.ResumeLayout(False)
        Panel204.ResumeLayout(False)
        Panel205.ResumeLayout(False)
        Panel206.ResumeLayout(False)
        Panel207.ResumeLayout(False)
        Panel208.ResumeLayout(False)
        Panel209.ResumeLayout(False)
        Panel210.ResumeLayout(False)
        Panel211.ResumeLayout(False)
        Panel212.ResumeLayout(False)
        Panel213.ResumeLayout(False)
        Panel214.ResumeLayout(False)
        Panel215.ResumeLayout(False)
        Panel216.ResumeLayout(False)
        Panel217.ResumeLayout(False)
        Panel218.ResumeLayout(False)
        Panel219.ResumeLayout(False)
        Panel220.ResumeLayout(False)
        Panel221.ResumeLayout(False)
        Panel222.ResumeLayout(False)
        Panel223.ResumeLayout(False)
        Panel224.ResumeLayout(False)
        Panel225.ResumeLayout(False)
        Panel226.ResumeLayout(False)
        Panel227.ResumeLayout(False)
        Panel228.ResumeLayout(False)
        Panel229.ResumeLayout(False)
        Panel230.ResumeLayout(False)
        Panel231.ResumeLayout(False)
        Panel232.ResumeLayout(False)
        Panel233.ResumeLayout(False)
        Panel234.ResumeLayout(False)
        Panel1000.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
