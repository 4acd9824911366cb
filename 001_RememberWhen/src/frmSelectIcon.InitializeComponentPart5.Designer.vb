#Region "Imports"

Imports VB = Microsoft.VisualBasic
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports KeyManagement

#End Region

Partial Public Class frmSelectIcon
	Inherits System.Windows.Forms.Form

	'Windows Form Designer generated code 
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me.Panel175.BackColor = System.Drawing.Color.Transparent
        Me.Panel175.Controls.Add(Me.PictureBox175)
        Me.Panel175.Location = New System.Drawing.Point(348, 292)
        Me.Panel175.Name = "Panel175"
        Me.Panel175.Size = New System.Drawing.Size(20, 20)
        Me.Panel175.TabIndex = 753
        Me.PictureBox175.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox175.Name = "PictureBox175"
        Me.PictureBox175.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox175.TabIndex = 182
        Me.PictureBox175.TabStop = False
        Me.PictureBox175.Tag = "000"
        Me.Panel176.BackColor = System.Drawing.Color.Transparent
        Me.Panel176.Controls.Add(Me.PictureBox176)
        Me.Panel176.Location = New System.Drawing.Point(376, 292)
        Me.Panel176.Name = "Panel176"
        Me.Panel176.Size = New System.Drawing.Size(20, 20)
        Me.Panel176.TabIndex = 752
        Me.PictureBox176.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox176.Name = "PictureBox176"
        Me.PictureBox176.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox176.TabIndex = 182
        Me.PictureBox176.TabStop = False
        Me.PictureBox176.Tag = "000"
        Me.Panel177.BackColor = System.Drawing.Color.Transparent
        Me.Panel177.Controls.Add(Me.PictureBox177)
        Me.Panel177.Location = New System.Drawing.Point(404, 292)
        Me.Panel177.Name = "Panel177"
        Me.Panel177.Size = New System.Drawing.Size(20, 20)
        Me.Panel177.TabIndex = 751
        Me.PictureBox177.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox177.Name = "PictureBox177"
        Me.PictureBox177.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox177.TabIndex = 182
        Me.PictureBox177.TabStop = False
        Me.PictureBox177.Tag = "000"
        Me.Panel178.BackColor = System.Drawing.Color.Transparent
        Me.Panel178.Controls.Add(Me.PictureBox178)
        Me.Panel178.Location = New System.Drawing.Point(432, 292)
        Me.Panel178.Name = "Panel178"
        Me.Panel178.Size = New System.Drawing.Size(20, 20)
        Me.Panel178.TabIndex = 750
        Me.PictureBox178.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox178.Name = "PictureBox178"
        Me.PictureBox178.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox178.TabIndex = 182
        Me.PictureBox178.TabStop = False
        Me.PictureBox178.Tag = "000"
        Me.Panel179.BackColor = System.Drawing.Color.Transparent
        Me.Panel179.Controls.Add(Me.PictureBox179)
        Me.Panel179.Location = New System.Drawing.Point(460, 292)
        Me.Panel179.Name = "Panel179"
        Me.Panel179.Size = New System.Drawing.Size(20, 20)
        Me.Panel179.TabIndex = 749
        Me.PictureBox179.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox179.Name = "PictureBox179"
        Me.PictureBox179.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox179.TabIndex = 182
        Me.PictureBox179.TabStop = False
        Me.PictureBox179.Tag = "000"
        Me.Panel180.BackColor = System.Drawing.Color.Transparent
        Me.Panel180.Controls.Add(Me.PictureBox180)
        Me.Panel180.Location = New System.Drawing.Point(488, 292)
        Me.Panel180.Name = "Panel180"
        Me.Panel180.Size = New System.Drawing.Size(20, 20)
        Me.Panel180.TabIndex = 748
        Me.PictureBox180.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox180.Name = "PictureBox180"
        Me.PictureBox180.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox180.TabIndex = 182
        Me.PictureBox180.TabStop = False
        Me.PictureBox180.Tag = "000"
        Me.Panel181.BackColor = System.Drawing.Color.Transparent
        Me.Panel181.Controls.Add(Me.PictureBox181)
        Me.Panel181.Location = New System.Drawing.Point(12, 320)
        Me.Panel181.Name = "Panel181"
        Me.Panel181.Size = New System.Drawing.Size(20, 20)
        Me.Panel181.TabIndex = 747
        Me.PictureBox181.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox181.Name = "PictureBox181"
        Me.PictureBox181.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox181.TabIndex = 182
        Me.PictureBox181.TabStop = False
        Me.PictureBox181.Tag = "000"
        Me.Panel182.BackColor = System.Drawing.Color.Transparent
        Me.Panel182.Controls.Add(Me.PictureBox182)
        Me.Panel182.Location = New System.Drawing.Point(40, 320)
        Me.Panel182.Name = "Panel182"
        Me.Panel182.Size = New System.Drawing.Size(20, 20)
        Me.Panel182.TabIndex = 746
        Me.PictureBox182.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox182.Name = "PictureBox182"
        Me.PictureBox182.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox182.TabIndex = 182
        Me.PictureBox182.TabStop = False
        Me.PictureBox182.Tag = "000"
        Me.Panel183.BackColor = System.Drawing.Color.Transparent
        Me.Panel183.Controls.Add(Me.PictureBox183)
        Me.Panel183.Location = New System.Drawing.Point(68, 320)
        Me.Panel183.Name = "Panel183"
        Me.Panel183.Size = New System.Drawing.Size(20, 20)
        Me.Panel183.TabIndex = 745
        Me.PictureBox183.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox183.Name = "PictureBox183"
        Me.PictureBox183.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox183.TabIndex = 182
        Me.PictureBox183.TabStop = False
        Me.PictureBox183.Tag = "000"
        Me.Panel184.BackColor = System.Drawing.Color.Transparent
        Me.Panel184.Controls.Add(Me.PictureBox184)
        Me.Panel184.Location = New System.Drawing.Point(96, 320)
        Me.Panel184.Name = "Panel184"
        Me.Panel184.Size = New System.Drawing.Size(20, 20)
        Me.Panel184.TabIndex = 744
        Me.PictureBox184.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox184.Name = "PictureBox184"
        Me.PictureBox184.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox184.TabIndex = 182
        Me.PictureBox184.TabStop = False
        Me.PictureBox184.Tag = "000"
        Me.Panel185.BackColor = System.Drawing.Color.Transparent
        Me.Panel185.Controls.Add(Me.PictureBox185)
        Me.Panel185.Location = New System.Drawing.Point(124, 320)
        Me.Panel185.Name = "Panel185"
        Me.Panel185.Size = New System.Drawing.Size(20, 20)
        Me.Panel185.TabIndex = 743
        Me.PictureBox185.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox185.Name = "PictureBox185"
        Me.PictureBox185.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox185.TabIndex = 182
        Me.PictureBox185.TabStop = False
        Me.PictureBox185.Tag = "000"
        Me.Panel186.BackColor = System.Drawing.Color.Transparent
        Me.Panel186.Controls.Add(Me.PictureBox186)
        Me.Panel186.Location = New System.Drawing.Point(152, 320)
        Me.Panel186.Name = "Panel186"
        Me.Panel186.Size = New System.Drawing.Size(20, 20)
        Me.Panel186.TabIndex = 742
        Me.PictureBox186.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox186.Name = "PictureBox186"
        Me.PictureBox186.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox186.TabIndex = 182
        Me.PictureBox186.TabStop = False
        Me.PictureBox186.Tag = "000"
        Me.Panel187.BackColor = System.Drawing.Color.Transparent
        Me.Panel187.Controls.Add(Me.PictureBox187)
        Me.Panel187.Location = New System.Drawing.Point(180, 320)
        Me.Panel187.Name = "Panel187"
        Me.Panel187.Size = New System.Drawing.Size(20, 20)
        Me.Panel187.TabIndex = 741
        Me.PictureBox187.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox187.Name = "PictureBox187"
        Me.PictureBox187.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox187.TabIndex = 182
        Me.PictureBox187.TabStop = False
        Me.PictureBox187.Tag = "000"
        Me.Panel188.BackColor = System.Drawing.Color.Transparent
        Me.Panel188.Controls.Add(Me.PictureBox188)
        Me.Panel188.Location = New System.Drawing.Point(208, 320)
        Me.Panel188.Name = "Panel188"
        Me.Panel188.Size = New System.Drawing.Size(20, 20)
        Me.Panel188.TabIndex = 740
        Me.PictureBox188.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox188.Name = "PictureBox188"
        Me.PictureBox188.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox188.TabIndex = 182
        Me.PictureBox188.TabStop = False
        Me.PictureBox188.Tag = "000"
        Me.Panel189.BackColor = System.Drawing.Color.Transparent
        Me.Panel189.Controls.Add(Me.PictureBox189)
        Me.Panel189.Location = New System.Drawing.Point(236, 320)
        Me.Panel189.Name = "Panel189"
        Me.Panel189.Size = New System.Drawing.Size(20, 20)
        Me.Panel189.TabIndex = 739
        Me.PictureBox189.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox189.Name = "PictureBox189"
        Me.PictureBox189.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox189.TabIndex = 182
        Me.PictureBox189.TabStop = False
        Me.PictureBox189.Tag = "000"
        Me.Panel190.BackColor = System.Drawing.Color.Transparent
        Me.Panel190.Controls.Add(Me.PictureBox190)
        Me.Panel190.Location = New System.Drawing.Point(264, 320)
        Me.Panel190.Name = "Panel190"
        Me.Panel190.Size = New System.Drawing.Size(20, 20)
        Me.Panel190.TabIndex = 738
        Me.PictureBox190.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox190.Name = "PictureBox190"
        Me.PictureBox190.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox190.TabIndex = 182
        Me.PictureBox190.TabStop = False
        Me.PictureBox190.Tag = "000"
        Me.Panel191.BackColor = System.Drawing.Color.Transparent
        Me.Panel191.Controls.Add(Me.PictureBox191)
        Me.Panel191.Location = New System.Drawing.Point(292, 320)
        Me.Panel191.Name = "Panel191"
        Me.Panel191.Size = New System.Drawing.Size(20, 20)
        Me.Panel191.TabIndex = 737
        Me.PictureBox191.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox191.Name = "PictureBox191"
        Me.PictureBox191.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox191.TabIndex = 182
        Me.PictureBox191.TabStop = False
        Me.PictureBox191.Tag = "000"
        Me.Panel192.BackColor = System.Drawing.Color.Transparent
        Me.Panel192.Controls.Add(Me.PictureBox192)
        Me.Panel192.Location = New System.Drawing.Point(320, 320)
        Me.Panel192.Name = "Panel192"
        Me.Panel192.Size = New System.Drawing.Size(20, 20)
        Me.Panel192.TabIndex = 736
        Me.PictureBox192.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox192.Name = "PictureBox192"
        Me.PictureBox192.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox192.TabIndex = 182
        Me.PictureBox192.TabStop = False
        Me.PictureBox192.Tag = "000"
        Me.Panel193.BackColor = System.Drawing.Color.Transparent
        Me.Panel193.Controls.Add(Me.PictureBox193)
        Me.Panel193.Location = New System.Drawing.Point(348, 320)
        Me.Panel193.Name = "Panel193"
        Me.Panel193.Size = New System.Drawing.Size(20, 20)
        Me.Panel193.TabIndex = 735
        Me.PictureBox193.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox193.Name = "PictureBox193"
        Me.PictureBox193.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox193.TabIndex = 182
        Me.PictureBox193.TabStop = False
        Me.PictureBox193.Tag = "000"
        Me.Panel194.BackColor = System.Drawing.Color.Transparent
        Me.Panel194.Controls.Add(Me.PictureBox194)
        Me.Panel194.Location = New System.Drawing.Point(376, 320)
        Me.Panel194.Name = "Panel194"
        Me.Panel194.Size = New System.Drawing.Size(20, 20)
        Me.Panel194.TabIndex = 734
        Me.PictureBox194.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox194.Name = "PictureBox194"
        Me.PictureBox194.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox194.TabIndex = 182
        Me.PictureBox194.TabStop = False
        Me.PictureBox194.Tag = "000"
        Me.Panel195.BackColor = System.Drawing.Color.Transparent
        Me.Panel195.Controls.Add(Me.PictureBox195)
        Me.Panel195.Location = New System.Drawing.Point(404, 320)
        Me.Panel195.Name = "Panel195"
        Me.Panel195.Size = New System.Drawing.Size(20, 20)
        Me.Panel195.TabIndex = 733
        Me.PictureBox195.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox195.Name = "PictureBox195"
        Me.PictureBox195.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox195.TabIndex = 182
        Me.PictureBox195.TabStop = False
        Me.PictureBox195.Tag = "000"
        Me.Panel196.BackColor = System.Drawing.Color.Transparent
        Me.Panel196.Controls.Add(Me.PictureBox196)
        Me.Panel196.Location = New System.Drawing.Point(432, 320)
        Me.Panel196.Name = "Panel196"
        Me.Panel196.Size = New System.Drawing.Size(20, 20)
        Me.Panel196.TabIndex = 732
        Me.PictureBox196.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox196.Name = "PictureBox196"
        Me.PictureBox196.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox196.TabIndex = 182
        Me.PictureBox196.TabStop = False
        Me.PictureBox196.Tag = "000"
        Me.Panel197.BackColor = System.Drawing.Color.Transparent
        Me.Panel197.Controls.Add(Me.PictureBox197)
        Me.Panel197.Location = New System.Drawing.Point(460, 320)
        Me.Panel197.Name = "Panel197"
        Me.Panel197.Size = New System.Drawing.Size(20, 20)
        Me.Panel197.TabIndex = 731
        Me.PictureBox197.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox197.Name = "PictureBox197"
        Me.PictureBox197.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox197.TabIndex = 182
        Me.PictureBox197.TabStop = False
        Me.PictureBox197.Tag = "000"
        Me.Panel198.BackColor = System.Drawing.Color.Transparent
        Me.Panel198.Controls.Add(Me.PictureBox198)
        Me.Panel198.Location = New System.Drawing.Point(488, 320)
        Me.Panel198.Name = "Panel198"
        Me.Panel198.Size = New System.Drawing.Size(20, 20)
        Me.Panel198.TabIndex = 730
        Me.PictureBox198.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox198.Name = "PictureBox198"
        Me.PictureBox198.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox198.TabIndex = 182
        Me.PictureBox198.TabStop = False
        Me.PictureBox198.Tag = "000"
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(524, 36)
        Me.Label1.TabIndex = 820
        Me.Label1.Text = "Select an Icon"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel199.BackColor = System.Drawing.Color.Transparent
        Me.Panel199.Controls.Add(Me.PictureBox199)
        Me.Panel199.Location = New System.Drawing.Point(12, 348)
        Me.Panel199.Name = "Panel199"
        Me.Panel199.Size = New System.Drawing.Size(20, 20)
        Me.Panel199.TabIndex = 857
        Me.PictureBox199.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox199.Name = "PictureBox199"
        Me.PictureBox199.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox199.TabIndex = 182
        Me.PictureBox199.TabStop = False
        Me.PictureBox199.Tag = "000"
        Me.Panel200.BackColor = System.Drawing.Color.Transparent
        Me.Panel200.Controls.Add(Me.PictureBox200)
        Me.Panel200.Location = New System.Drawing.Point(40, 348)
        Me.Panel200.Name = "Panel200"
        Me.Panel200.Size = New System.Drawing.Size(20, 20)
        Me.Panel200.TabIndex = 856
        Me.PictureBox200.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox200.Name = "PictureBox200"
        Me.PictureBox200.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox200.TabIndex = 182
        Me.PictureBox200.TabStop = False
        Me.PictureBox200.Tag = "000"
        Me.Panel201.BackColor = System.Drawing.Color.Transparent
        Me.Panel201.Controls.Add(Me.PictureBox201)
        Me.Panel201.Location = New System.Drawing.Point(68, 348)
        Me.Panel201.Name = "Panel201"
        Me.Panel201.Size = New System.Drawing.Size(20, 20)
        Me.Panel201.TabIndex = 855
        Me.PictureBox201.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox201.Name = "PictureBox201"
        Me.PictureBox201.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox201.TabIndex = 182
        Me.PictureBox201.TabStop = False
        Me.PictureBox201.Tag = "000"
        Me.Panel202.BackColor = System.Drawing.Color.Transparent
        Me.Panel202.Controls.Add(Me.PictureBox202)
        Me.Panel202.Location = New System.Drawing.Point(96, 348)
        Me.Panel202.Name = "Panel202"
        Me.Panel202.Size = New System.Drawing.Size(20, 20)
        Me.Panel202.TabIndex = 854
        Me.PictureBox202.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox202.Name = "PictureBox202"
        Me.PictureBox202.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox202.TabIndex = 182
        Me.PictureBox202.TabStop = False
        Me.PictureBox202.Tag = "000"
        Me.Panel203.BackColor = System.Drawing.Color.Transparent
        Me.Panel203.Controls.Add(Me.PictureBox203)
        Me.Panel203.Location = New System.Drawing.Point(124, 348)
        Me.Panel203.Name = "Panel203"
        Me.Panel203.Size = New System.Drawing.Size(20, 20)
        Me.Panel203.TabIndex = 853
        Me.PictureBox203.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox203.Name = "PictureBox203"
        Me.PictureBox203.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox203.TabIndex = 182
        Me.PictureBox203.TabStop = False
        Me.PictureBox203.Tag = "000"
        Me.Panel204.BackColor = System.Drawing.Color.Transparent
        Me.Panel204.Controls.Add(Me.PictureBox204)
        Me.Panel204.Location = New System.Drawing.Point(152, 348)
        Me.Panel204.Name = "Panel204"
        Me.Panel204.Size = New System.Drawing.Size(20, 20)
        Me.Panel204.TabIndex = 852
        Me.PictureBox204.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox204.Name = "PictureBox204"
        Me.PictureBox204.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox204.TabIndex = 182
        Me.PictureBox204.TabStop = False
        Me.PictureBox204.Tag = "000"
        Me.Panel205.BackColor = System.Drawing.Color.Transparent
        Me.Panel205.Controls.Add(Me.PictureBox205)
        Me.Panel205.Location = New System.Drawing.Point(180, 348)
        Me.Panel205.Name = "Panel205"
        Me.Panel205.Size = New System.Drawing.Size(20, 20)
        Me.Panel205.TabIndex = 851
        Me.PictureBox205.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox205.Name = "PictureBox205"
        Me.PictureBox205.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox205.TabIndex = 182
        Me.PictureBox205.TabStop = False
        Me.PictureBox205.Tag = "000"
        Me.Panel206.BackColor = System.Drawing.Color.Transparent
        Me.Panel206.Controls.Add(Me.PictureBox206)
        Me.Panel206.Location = New System.Drawing.Point(208, 348)
        Me.Panel206.Name = "Panel206"
        Me.Panel206.Size = New System.Drawing.Size(20, 20)
        Me.Panel206.TabIndex = 850
        Me.PictureBox206.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox206.Name = "PictureBox206"
        Me.PictureBox206.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox206.TabIndex = 182
        Me.PictureBox206.TabStop = False
        Me.PictureBox206.Tag = "000"
        Me.Panel207.BackColor = System.Drawing.Color.Transparent
        Me.Panel207.Controls.Add(Me.PictureBox207)
        Me.Panel207.Location = New System.Drawing.Point(236, 348)
        Me.Panel207.Name = "Panel207"
        Me.Panel207.Size = New System.Drawing.Size(20, 20)
        Me.Panel207.TabIndex = 849
        Me.PictureBox207.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox207.Name = "PictureBox207"
        Me.PictureBox207.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox207.TabIndex = 182
        Me.PictureBox207.TabStop = False
        Me.PictureBox207.Tag = "000"
        Me.Panel208.BackColor = System.Drawing.Color.Transparent
        Me.Panel208.Controls.Add(Me.PictureBox208)
        Me.Panel208.Location = New System.Drawing.Point(264, 348)
        Me.Panel208.Name = "Panel208"
        Me.Panel208.Size = New System.Drawing.Size(20, 20)
        Me.Panel208.TabIndex = 848
        Me.PictureBox208.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox208.Name = "PictureBox208"
        Me.PictureBox208.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox208.TabIndex = 182
        Me.PictureBox208.TabStop = False
        Me.PictureBox208.Tag = "000"
        Me.Panel209.BackColor = System.Drawing.Color.Transparent
        Me.Panel209.Controls.Add(Me.PictureBox209)
        Me.Panel209.Location = New System.Drawing.Point(292, 348)
        Me.Panel209.Name = "Panel209"
        Me.Panel209.Size = New System.Drawing.Size(20, 20)
        Me.Panel209.TabIndex = 847
        Me.PictureBox209.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox209.Name = "PictureBox209"
        Me.PictureBox209.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox209.TabIndex = 182
        Me.PictureBox209.TabStop = False
        Me.PictureBox209.Tag = "000"
        Me.Panel210.BackColor = System.Drawing.Color.Transparent
        Me.Panel210.Controls.Add(Me.PictureBox210)
        Me.Panel210.Location = New System.Drawing.Point(320, 348)
        Me.Panel210.Name = "Panel210"
        Me.Panel210.Size = New System.Drawing.Size(20, 20)
        Me.Panel210.TabIndex = 846
        Me.PictureBox210.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox210.Name = "PictureBox210"
        Me.PictureBox210.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox210.TabIndex = 182
        Me.PictureBox210.TabStop = False
        Me.PictureBox210.Tag = "000"
        Me.Panel211.BackColor = System.Drawing.Color.Transparent
        Me.Panel211.Controls.Add(Me.PictureBox211)
        Me.Panel211.Location = New System.Drawing.Point(348, 348)
        Me.Panel211.Name = "Panel211"
        Me.Panel211.Size = New System.Drawing.Size(20, 20)
        Me.Panel211.TabIndex = 845
        Me.PictureBox211.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox211.Name = "PictureBox211"
        Me.PictureBox211.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox211.TabIndex = 182
        Me.PictureBox211.TabStop = False
        Me.PictureBox211.Tag = "000"
        Me.Panel212.BackColor = System.Drawing.Color.Transparent
        Me.Panel212.Controls.Add(Me.PictureBox212)
        Me.Panel212.Location = New System.Drawing.Point(376, 348)
        Me.Panel212.Name = "Panel212"
        Me.Panel212.Size = New System.Drawing.Size(20, 20)
        Me.Panel212.TabIndex = 844
        Me.PictureBox212.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox212.Name = "PictureBox212"
        Me.PictureBox212.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox212.TabIndex = 182
        Me.PictureBox212.TabStop = False
        Me.PictureBox212.Tag = "000"
        Me.Panel213.BackColor = System.Drawing.Color.Transparent
        Me.Panel213.Controls.Add(Me.PictureBox213)
        Me.Panel213.Location = New System.Drawing.Point(404, 348)
        Me.Panel213.Name = "Panel213"
        Me.Panel213.Size = New System.Drawing.Size(20, 20)
        Me.Panel213.TabIndex = 843
        Me.PictureBox213.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox213.Name = "PictureBox213"
        Me.PictureBox213.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox213.TabIndex = 182
        Me.PictureBox213.TabStop = False
        Me.PictureBox213.Tag = "000"
        Me.Panel214.BackColor = System.Drawing.Color.Transparent
        Me.Panel214.Controls.Add(Me.PictureBox214)
        Me.Panel214.Location = New System.Drawing.Point(432, 348)
        Me.Panel214.Name = "Panel214"
        Me.Panel214.Size = New System.Drawing.Size(20, 20)
        Me.Panel214.TabIndex = 842
        Me.PictureBox214.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox214.Name = "PictureBox214"
        Me.PictureBox214.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox214.TabIndex = 182
        Me.PictureBox214.TabStop = False
        Me.PictureBox214.Tag = "000"
        Me.Panel215.BackColor = System.Drawing.Color.Transparent
        Me.Panel215.Controls.Add(Me.PictureBox215)
        Me.Panel215.Location = New System.Drawing.Point(460, 348)
        Me.Panel215.Name = "Panel215"
        Me.Panel215.Size = New System.Drawing.Size(20, 20)
        Me.Panel215.TabIndex = 841
        Me.PictureBox215.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox215.Name = "PictureBox215"
        Me.PictureBox215.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox215.TabIndex = 182
        Me.PictureBox215.TabStop = False
        Me.PictureBox215.Tag = "000"
        Me.Panel216.BackColor = System.Drawing.Color.Transparent
        Me.Panel216.Controls.Add(Me.PictureBox216)
        Me.Panel216.Location = New System.Drawing.Point(488, 348)
        Me.Panel216.Name = "Panel216"
        Me.Panel216.Size = New System.Drawing.Size(20, 20)
        Me.Panel216.TabIndex = 840
        Me.PictureBox216.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox216.Name = "PictureBox216"
        Me.PictureBox216.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox216.TabIndex = 182
        Me.PictureBox216.TabStop = False
        Me.PictureBox216.Tag = "000"
        Me.Panel217.BackColor = System.Drawing.Color.Transparent
        Me.Panel217.Controls.Add(Me.PictureBox217)
        Me.Panel217.Location = New System.Drawing.Point(12, 376)
        Me.Panel217.Name = "Panel217"
        Me.Panel217.Size = New System.Drawing.Size(20, 20)
        Me.Panel217.TabIndex = 839
        Me.PictureBox217.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox217.Name = "PictureBox217"
        Me.PictureBox217.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox217.TabIndex = 182
        Me.PictureBox217.TabStop = False
        Me.PictureBox217.Tag = "000"
        Me.Panel218.BackColor = System.Drawing.Color.Transparent
        Me.Panel218.Controls.Add(Me.PictureBox218)
        Me.Panel218.Location = New System.Drawing.Point(40, 376)
        Me.Panel218.Name = "Panel218"
        Me.Panel218.Size = New System.Drawing.Size(20, 20)
        Me.Panel218.TabIndex = 838
        Me.PictureBox218.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox218.Name = "PictureBox218"
        Me.PictureBox218.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox218.TabIndex = 182
        Me.PictureBox218.TabStop = False
        Me.PictureBox218.Tag = "000"
        Me.Panel219.BackColor = System.Drawing.Color.Transparent
        Me.Panel219.Controls.Add(Me.PictureBox219)
        Me.Panel219.Location = New System.Drawing.Point(68, 376)
        Me.Panel219.Name = "Panel219"
        Me.Panel219.Size = New System.Drawing.Size(20, 20)
        Me.Panel219.TabIndex = 837
        Me.PictureBox219.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox219.Name = "PictureBox219"
        Me.PictureBox219.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox219.TabIndex = 182
        Me.PictureBox219.TabStop = False
        Me.PictureBox219.Tag = "000"
        Me.Panel220.BackColor = System.Drawing.Color.Transparent
        Me.Panel220.Controls.Add(Me.PictureBox220)
        Me.Panel220.Location = New System.Drawing.Point(96, 376)
        Me.Panel220.Name = "Panel220"
        Me.Panel220.Size = New System.Drawing.Size(20, 20)
        Me.Panel220.TabIndex = 836
        Me.PictureBox220.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox220.Name = "PictureBox220"
        Me.PictureBox220.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox220.TabIndex = 182
        Me.PictureBox220.TabStop = False
        Me.PictureBox220.Tag = "000"
        Me.Panel221.BackColor = System.Drawing.Color.Transparent
        Me.Panel221.Controls.Add(Me.PictureBox221)
        Me.Panel221.Location = New System.Drawing.Point(124, 376)
        Me.Panel221.Name = "Panel221"
        Me.Panel221.Size = New System.Drawing.Size(20, 20)
        Me.Panel221.TabIndex = 835
        Me.PictureBox221.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox221.Name = "PictureBox221"
        Me.PictureBox221.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox221.TabIndex = 182
        Me.PictureBox221.TabStop = False
        Me.PictureBox221.Tag = "000"
        Me.Panel222.BackColor = System.Drawing.Color.Transparent
        Me.Panel222.Controls.Add(Me.PictureBox222)
        Me.Panel222.Location = New System.Drawing.Point(152, 376)
        Me.Panel222.Name = "Panel222"
        Me.Panel222.Size = New System.Drawing.Size(20, 20)
        Me.Panel222.TabIndex = 834
        Me.PictureBox222.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox222.Name = "PictureBox222"
        Me.PictureBox222.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox222.TabIndex = 182
        Me.PictureBox222.TabStop = False
        Me.PictureBox222.Tag = "000"
        Me.Panel223.BackColor = System.Drawing.Color.Transparent
        Me.Panel223.Controls.Add(Me.PictureBox223)
        Me.Panel223.Location = New System.Drawing.Point(180, 376)
        Me.Panel223.Name = "Panel223"
        Me.Panel223.Size = New System.Drawing.Size(20, 20)
        Me.Panel223.TabIndex = 833
        Me.PictureBox223.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox223.Name = "PictureBox223"
        Me.PictureBox223.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox223.TabIndex = 182
        Me.PictureBox223.TabStop = False
        Me.PictureBox223.Tag = "000"
        Me.Panel224.BackColor = System.Drawing.Color.Transparent
        Me.Panel224.Controls.Add(Me.PictureBox224)
        Me.Panel224.Location = New System.Drawing.Point(208, 376)
        Me.Panel224.Name = "Panel224"
        Me.Panel224.Size = New System.Drawing.Size(20, 20)
        Me.Panel224.TabIndex = 832
        Me.PictureBox224.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox224.Name = "PictureBox224"
        Me.PictureBox224.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox224.TabIndex = 182
        Me.PictureBox224.TabStop = False
        Me.PictureBox224.Tag = "000"
        Me.Panel225.BackColor = System.Drawing.Color.Transparent
        Me.Panel225.Controls.Add(Me.PictureBox225)
        Me.Panel225.Location = New System.Drawing.Point(236, 376)
        Me.Panel225.Name = "Panel225"
        Me.Panel225.Size = New System.Drawing.Size(20, 20)
        Me.Panel225.TabIndex = 831
        Me.PictureBox225.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox225.Name = "PictureBox225"
        Me.PictureBox225.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox225.TabIndex = 182
        Me.PictureBox225.TabStop = False
        Me.PictureBox225.Tag = "000"
    End Sub

End Class
