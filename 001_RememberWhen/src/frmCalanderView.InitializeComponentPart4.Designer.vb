#Region " Imports "

Option Explicit On 

Imports System.Windows.Forms
Imports System.Drawing
Imports System.Resources
Imports System.ComponentModel
Imports System
Imports System.Diagnostics

#End Region

#Region " Class "

Partial Public Class frmCalanderView
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()

        Label125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label125.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label125.ForeColor = System.Drawing.Color.Black
        Label125.Location = New System.Drawing.Point(31, 80)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(27, 22)
        Label125.TabIndex = 15
        Label125.Tag = "32"
        Label125.Text = "31"
        Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label126.BackColor = System.Drawing.Color.Orange
        Label126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label126.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label126.ForeColor = System.Drawing.Color.Black
        Label126.Location = New System.Drawing.Point(4, 80)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(27, 22)
        Label126.TabIndex = 14
        Label126.Tag = "31"
        Label126.Text = "31"
        Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label127.BackColor = System.Drawing.Color.Orange
        Label127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label127.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label127.ForeColor = System.Drawing.Color.Black
        Label127.Location = New System.Drawing.Point(166, 58)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(27, 22)
        Label127.TabIndex = 13
        Label127.Tag = "27"
        Label127.Text = "31"
        Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label128.BackColor = System.Drawing.Color.Orange
        Label128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label128.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label128.ForeColor = System.Drawing.Color.Black
        Label128.Location = New System.Drawing.Point(139, 58)
        Label128.Name = "Label128"
        Label128.Size = New System.Drawing.Size(27, 22)
        Label128.TabIndex = 12
        Label128.Tag = "26"
        Label128.Text = "31"
        Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label129.BackColor = System.Drawing.Color.Orange
        Label129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label129.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label129.ForeColor = System.Drawing.Color.Black
        Label129.Location = New System.Drawing.Point(112, 58)
        Label129.Name = "Label129"
        Label129.Size = New System.Drawing.Size(27, 22)
        Label129.TabIndex = 11
        Label129.Tag = "25"
        Label129.Text = "31"
        Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label130.BackColor = System.Drawing.Color.Orange
        Label130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label130.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label130.ForeColor = System.Drawing.Color.Black
        Label130.Location = New System.Drawing.Point(85, 58)
        Label130.Name = "Label130"
        Label130.Size = New System.Drawing.Size(27, 22)
        Label130.TabIndex = 10
        Label130.Tag = "24"
        Label130.Text = "31"
        Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label131.BackColor = System.Drawing.Color.Orange
        Label131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label131.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label131.ForeColor = System.Drawing.Color.Black
        Label131.Location = New System.Drawing.Point(58, 58)
        Label131.Name = "Label131"
        Label131.Size = New System.Drawing.Size(27, 22)
        Label131.TabIndex = 9
        Label131.Tag = "23"
        Label131.Text = "31"
        Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label132.BackColor = System.Drawing.Color.Orange
        Label132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label132.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label132.ForeColor = System.Drawing.Color.Black
        Label132.Location = New System.Drawing.Point(31, 58)
        Label132.Name = "Label132"
        Label132.Size = New System.Drawing.Size(27, 22)
        Label132.TabIndex = 8
        Label132.Tag = "22"
        Label132.Text = "31"
        Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label133.BackColor = System.Drawing.Color.Orange
        Label133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label133.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label133.ForeColor = System.Drawing.Color.Black
        Label133.Location = New System.Drawing.Point(4, 58)
        Label133.Name = "Label133"
        Label133.Size = New System.Drawing.Size(27, 22)
        Label133.TabIndex = 7
        Label133.Tag = "21"
        Label133.Text = "31"
        Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label134.BackColor = System.Drawing.Color.Orange
        Label134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label134.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label134.ForeColor = System.Drawing.Color.Black
        Label134.Location = New System.Drawing.Point(166, 36)
        Label134.Name = "Label134"
        Label134.Size = New System.Drawing.Size(27, 22)
        Label134.TabIndex = 6
        Label134.Tag = "17"
        Label134.Text = "31"
        Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label135.BackColor = System.Drawing.Color.Orange
        Label135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label135.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label135.ForeColor = System.Drawing.Color.Black
        Label135.Location = New System.Drawing.Point(139, 36)
        Label135.Name = "Label135"
        Label135.Size = New System.Drawing.Size(27, 22)
        Label135.TabIndex = 5
        Label135.Tag = "16"
        Label135.Text = "31"
        Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label136.BackColor = System.Drawing.Color.Orange
        Label136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label136.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label136.ForeColor = System.Drawing.Color.Black
        Label136.Location = New System.Drawing.Point(112, 36)
        Label136.Name = "Label136"
        Label136.Size = New System.Drawing.Size(27, 22)
        Label136.TabIndex = 4
        Label136.Tag = "15"
        Label136.Text = "31"
        Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label137.BackColor = System.Drawing.Color.Orange
        Label137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label137.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label137.ForeColor = System.Drawing.Color.Black
        Label137.Location = New System.Drawing.Point(85, 36)
        Label137.Name = "Label137"
        Label137.Size = New System.Drawing.Size(27, 22)
        Label137.TabIndex = 3
        Label137.Tag = "14"
        Label137.Text = "31"
        Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label138.BackColor = System.Drawing.Color.Orange
        Label138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label138.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label138.ForeColor = System.Drawing.Color.Black
        Label138.Location = New System.Drawing.Point(58, 36)
        Label138.Name = "Label138"
        Label138.Size = New System.Drawing.Size(27, 22)
        Label138.TabIndex = 2
        Label138.Tag = "13"
        Label138.Text = "31"
        Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label139.BackColor = System.Drawing.Color.Orange
        Label139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label139.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label139.ForeColor = System.Drawing.Color.Black
        Label139.Location = New System.Drawing.Point(31, 36)
        Label139.Name = "Label139"
        Label139.Size = New System.Drawing.Size(27, 22)
        Label139.TabIndex = 1
        Label139.Tag = "12"
        Label139.Text = "31"
        Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label140.BackColor = System.Drawing.Color.Orange
        Label140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label140.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label140.ForeColor = System.Drawing.Color.Black
        Label140.Location = New System.Drawing.Point(4, 36)
        Label140.Name = "Label140"
        Label140.Size = New System.Drawing.Size(27, 22)
        Label140.TabIndex = 0
        Label140.Tag = "11"
        Label140.Text = "31"
        Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        grpMarch.BackColor = System.Drawing.SystemColors.Control
        grpMarch.Controls.Add(Label141)
        grpMarch.Controls.Add(Label142)
        grpMarch.Controls.Add(Label143)
        grpMarch.Controls.Add(Label144)
        grpMarch.Controls.Add(Label145)
        grpMarch.Controls.Add(Label146)
        grpMarch.Controls.Add(Label147)
        grpMarch.Controls.Add(Label148)
        grpMarch.Controls.Add(Label149)
        grpMarch.Controls.Add(Label150)
        grpMarch.Controls.Add(Label151)
        grpMarch.Controls.Add(Label152)
        grpMarch.Controls.Add(Label153)
        grpMarch.Controls.Add(Label154)
        grpMarch.Controls.Add(Label155)
        grpMarch.Controls.Add(Label156)
        grpMarch.Controls.Add(Label157)
        grpMarch.Controls.Add(Label158)
        grpMarch.Controls.Add(Label159)
        grpMarch.Controls.Add(Label160)
        grpMarch.Controls.Add(Label161)
        grpMarch.Controls.Add(Label162)
        grpMarch.Controls.Add(Label163)
        grpMarch.Controls.Add(Label164)
        grpMarch.Controls.Add(Label165)
        grpMarch.Controls.Add(Label166)
        grpMarch.Controls.Add(Label167)
        grpMarch.Controls.Add(Label168)
        grpMarch.Controls.Add(Label169)
        grpMarch.Controls.Add(Label170)
        grpMarch.Controls.Add(Label171)
        grpMarch.Controls.Add(Label172)
        grpMarch.Controls.Add(Label173)
        grpMarch.Controls.Add(Label174)
        grpMarch.Controls.Add(Label175)
        grpMarch.Controls.Add(Label176)
        grpMarch.Controls.Add(Label177)
        grpMarch.Controls.Add(Label178)
        grpMarch.Controls.Add(Label179)
        grpMarch.Controls.Add(Label180)
        grpMarch.Controls.Add(Label181)
        grpMarch.Controls.Add(Label182)
        grpMarch.Controls.Add(Label183)
        grpMarch.Controls.Add(Label184)
        grpMarch.Controls.Add(Label185)
        grpMarch.Controls.Add(Label186)
        grpMarch.Controls.Add(Label187)
        grpMarch.Controls.Add(Label188)
        grpMarch.Controls.Add(Label189)
        grpMarch.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        grpMarch.ForeColor = System.Drawing.Color.MidnightBlue
        grpMarch.Location = New System.Drawing.Point(396, 48)
        grpMarch.Name = "grpMarch"
        grpMarch.Size = New System.Drawing.Size(198, 172)
        grpMarch.TabIndex = 825
        grpMarch.TabStop = False
        grpMarch.Text = "March"
        Label141.BackColor = System.Drawing.Color.LightSteelBlue
        Label141.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label141.ForeColor = System.Drawing.Color.MidnightBlue
        Label141.Location = New System.Drawing.Point(166, 24)
        Label141.Name = "Label141"
        Label141.Size = New System.Drawing.Size(27, 12)
        Label141.TabIndex = 48
        Label141.Tag = ""
        Label141.Text = "S"
        Label141.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label142.BackColor = System.Drawing.Color.LightSteelBlue
        Label142.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label142.ForeColor = System.Drawing.Color.MidnightBlue
        Label142.Location = New System.Drawing.Point(139, 24)
        Label142.Name = "Label142"
        Label142.Size = New System.Drawing.Size(27, 12)
        Label142.TabIndex = 47
        Label142.Tag = ""
        Label142.Text = "F"
        Label142.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label143.BackColor = System.Drawing.Color.LightSteelBlue
        Label143.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label143.ForeColor = System.Drawing.Color.MidnightBlue
        Label143.Location = New System.Drawing.Point(112, 24)
        Label143.Name = "Label143"
        Label143.Size = New System.Drawing.Size(27, 12)
        Label143.TabIndex = 46
        Label143.Tag = ""
        Label143.Text = "T"
        Label143.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label144.BackColor = System.Drawing.Color.LightSteelBlue
        Label144.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label144.ForeColor = System.Drawing.Color.MidnightBlue
        Label144.Location = New System.Drawing.Point(85, 24)
        Label144.Name = "Label144"
        Label144.Size = New System.Drawing.Size(27, 12)
        Label144.TabIndex = 45
        Label144.Tag = ""
        Label144.Text = "W"
        Label144.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label145.BackColor = System.Drawing.Color.LightSteelBlue
        Label145.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label145.ForeColor = System.Drawing.Color.MidnightBlue
        Label145.Location = New System.Drawing.Point(58, 24)
        Label145.Name = "Label145"
        Label145.Size = New System.Drawing.Size(27, 12)
        Label145.TabIndex = 44
        Label145.Tag = ""
        Label145.Text = "T"
        Label145.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label146.BackColor = System.Drawing.Color.LightSteelBlue
        Label146.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label146.ForeColor = System.Drawing.Color.MidnightBlue
        Label146.Location = New System.Drawing.Point(31, 24)
        Label146.Name = "Label146"
        Label146.Size = New System.Drawing.Size(27, 12)
        Label146.TabIndex = 43
        Label146.Tag = ""
        Label146.Text = "M"
        Label146.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label147.BackColor = System.Drawing.Color.LightSteelBlue
        Label147.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label147.ForeColor = System.Drawing.Color.MidnightBlue
        Label147.Location = New System.Drawing.Point(4, 24)
        Label147.Name = "Label147"
        Label147.Size = New System.Drawing.Size(27, 12)
        Label147.TabIndex = 42
        Label147.Tag = ""
        Label147.Text = "S"
        Label147.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label148.BackColor = System.Drawing.Color.Orange
        Label148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label148.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label148.ForeColor = System.Drawing.Color.Black
        Label148.Location = New System.Drawing.Point(166, 146)
        Label148.Name = "Label148"
        Label148.Size = New System.Drawing.Size(27, 22)
        Label148.TabIndex = 41
        Label148.Tag = "67"
        Label148.Text = "31"
        Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label149.BackColor = System.Drawing.Color.Orange
        Label149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label149.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label149.ForeColor = System.Drawing.Color.Black
        Label149.Location = New System.Drawing.Point(139, 146)
        Label149.Name = "Label149"
        Label149.Size = New System.Drawing.Size(27, 22)
        Label149.TabIndex = 40
        Label149.Tag = "66"
        Label149.Text = "31"
        Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label150.BackColor = System.Drawing.Color.Orange
        Label150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label150.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label150.ForeColor = System.Drawing.Color.Black
        Label150.Location = New System.Drawing.Point(112, 146)
        Label150.Name = "Label150"
        Label150.Size = New System.Drawing.Size(27, 22)
        Label150.TabIndex = 39
        Label150.Tag = "65"
        Label150.Text = "31"
        Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label151.BackColor = System.Drawing.Color.Orange
        Label151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label151.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label151.ForeColor = System.Drawing.Color.Black
        Label151.Location = New System.Drawing.Point(85, 146)
        Label151.Name = "Label151"
        Label151.Size = New System.Drawing.Size(27, 22)
        Label151.TabIndex = 38
        Label151.Tag = "64"
        Label151.Text = "31"
        Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label152.BackColor = System.Drawing.Color.Orange
        Label152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label152.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label152.ForeColor = System.Drawing.Color.Black
        Label152.Location = New System.Drawing.Point(58, 146)
        Label152.Name = "Label152"
        Label152.Size = New System.Drawing.Size(27, 22)
        Label152.TabIndex = 37
        Label152.Tag = "63"
        Label152.Text = "31"
        Label152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label153.BackColor = System.Drawing.Color.Orange
        Label153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label153.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label153.ForeColor = System.Drawing.Color.Black
        Label153.Location = New System.Drawing.Point(31, 146)
        Label153.Name = "Label153"
        Label153.Size = New System.Drawing.Size(27, 22)
        Label153.TabIndex = 36
        Label153.Tag = "62"
        Label153.Text = "31"
        Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label154.BackColor = System.Drawing.Color.Orange
        Label154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label154.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label154.ForeColor = System.Drawing.Color.Black
        Label154.Location = New System.Drawing.Point(4, 146)
        Label154.Name = "Label154"
        Label154.Size = New System.Drawing.Size(27, 22)
        Label154.TabIndex = 35
        Label154.Tag = "61"
        Label154.Text = "31"
        Label154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label155.BackColor = System.Drawing.Color.Orange
        Label155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label155.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label155.ForeColor = System.Drawing.Color.Black
        Label155.Location = New System.Drawing.Point(166, 124)
        Label155.Name = "Label155"
        Label155.Size = New System.Drawing.Size(27, 22)
        Label155.TabIndex = 34
        Label155.Tag = "57"
        Label155.Text = "31"
        Label155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label156.BackColor = System.Drawing.Color.Orange
        Label156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label156.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label156.ForeColor = System.Drawing.Color.Black
        Label156.Location = New System.Drawing.Point(139, 124)
        Label156.Name = "Label156"
        Label156.Size = New System.Drawing.Size(27, 22)
        Label156.TabIndex = 33
        Label156.Tag = "56"
        Label156.Text = "31"
        Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label157.BackColor = System.Drawing.Color.Orange
        Label157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label157.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label157.ForeColor = System.Drawing.Color.Black
        Label157.Location = New System.Drawing.Point(112, 124)
        Label157.Name = "Label157"
        Label157.Size = New System.Drawing.Size(27, 22)
        Label157.TabIndex = 32
        Label157.Tag = "55"
        Label157.Text = "31"
        Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label158.BackColor = System.Drawing.Color.Orange
        Label158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label158.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label158.ForeColor = System.Drawing.Color.Black
        Label158.Location = New System.Drawing.Point(85, 124)
        Label158.Name = "Label158"
        Label158.Size = New System.Drawing.Size(27, 22)
        Label158.TabIndex = 31
        Label158.Tag = "54"
        Label158.Text = "31"
        Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label159.BackColor = System.Drawing.Color.Orange
        Label159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label159.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label159.ForeColor = System.Drawing.Color.Black
        Label159.Location = New System.Drawing.Point(58, 124)
        Label159.Name = "Label159"
        Label159.Size = New System.Drawing.Size(27, 22)
        Label159.TabIndex = 30
        Label159.Tag = "53"
        Label159.Text = "31"
        Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label160.BackColor = System.Drawing.Color.Orange
        Label160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label160.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label160.ForeColor = System.Drawing.Color.Black
        Label160.Location = New System.Drawing.Point(31, 124)
        Label160.Name = "Label160"
        Label160.Size = New System.Drawing.Size(27, 22)
        Label160.TabIndex = 29
        Label160.Tag = "52"
        Label160.Text = "31"
        Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label161.BackColor = System.Drawing.Color.Orange
        Label161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label161.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label161.ForeColor = System.Drawing.Color.Black
        Label161.Location = New System.Drawing.Point(4, 124)
        Label161.Name = "Label161"
        Label161.Size = New System.Drawing.Size(27, 22)
        Label161.TabIndex = 28
        Label161.Tag = "51"
        Label161.Text = "31"
        Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label162.BackColor = System.Drawing.Color.Orange
        Label162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label162.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label162.ForeColor = System.Drawing.Color.Black
        Label162.Location = New System.Drawing.Point(166, 102)
        Label162.Name = "Label162"
        Label162.Size = New System.Drawing.Size(27, 22)
        Label162.TabIndex = 27
        Label162.Tag = "47"
        Label162.Text = "31"
        Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label163.BackColor = System.Drawing.Color.Orange
        Label163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label163.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label163.ForeColor = System.Drawing.Color.Black
        Label163.Location = New System.Drawing.Point(139, 102)
        Label163.Name = "Label163"
        Label163.Size = New System.Drawing.Size(27, 22)
        Label163.TabIndex = 26
        Label163.Tag = "46"
        Label163.Text = "31"
        Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label164.BackColor = System.Drawing.Color.Orange
        Label164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label164.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label164.ForeColor = System.Drawing.Color.Black
        Label164.Location = New System.Drawing.Point(112, 102)
        Label164.Name = "Label164"
        Label164.Size = New System.Drawing.Size(27, 22)
        Label164.TabIndex = 25
        Label164.Tag = "45"
        Label164.Text = "31"
        Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label165.BackColor = System.Drawing.Color.Orange
        Label165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label165.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label165.ForeColor = System.Drawing.Color.Black
        Label165.Location = New System.Drawing.Point(85, 102)
        Label165.Name = "Label165"
        Label165.Size = New System.Drawing.Size(27, 22)
        Label165.TabIndex = 24
        Label165.Tag = "44"
        Label165.Text = "31"
        Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label166.BackColor = System.Drawing.Color.Orange
        Label166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label166.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label166.ForeColor = System.Drawing.Color.Black
        Label166.Location = New System.Drawing.Point(58, 102)
        Label166.Name = "Label166"
        Label166.Size = New System.Drawing.Size(27, 22)
        Label166.TabIndex = 23
        Label166.Tag = "43"
        Label166.Text = "31"
        Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label167.BackColor = System.Drawing.Color.Orange
        Label167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label167.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label167.ForeColor = System.Drawing.Color.Black
        Label167.Location = New System.Drawing.Point(31, 102)
        Label167.Name = "Label167"
        Label167.Size = New System.Drawing.Size(27, 22)
        Label167.TabIndex = 22
        Label167.Tag = "42"
        Label167.Text = "31"
        Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label168.BackColor = System.Drawing.Color.Orange
        Label168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label168.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label168.ForeColor = System.Drawing.Color.Black
        Label168.Location = New System.Drawing.Point(4, 102)
        Label168.Name = "Label168"
        Label168.Size = New System.Drawing.Size(27, 22)
        Label168.TabIndex = 21
        Label168.Tag = "41"
        Label168.Text = "31"
        Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label169.BackColor = System.Drawing.Color.Orange
        Label169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label169.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label169.ForeColor = System.Drawing.Color.Black
        Label169.Location = New System.Drawing.Point(166, 80)
        Label169.Name = "Label169"
        Label169.Size = New System.Drawing.Size(27, 22)
        Label169.TabIndex = 20
        Label169.Tag = "37"
        Label169.Text = "31"
        Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label170.BackColor = System.Drawing.Color.Orange
        Label170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label170.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label170.ForeColor = System.Drawing.Color.Black
        Label170.Location = New System.Drawing.Point(139, 80)
        Label170.Name = "Label170"
        Label170.Size = New System.Drawing.Size(27, 22)
        Label170.TabIndex = 19
        Label170.Tag = "36"
        Label170.Text = "31"
        Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label171.BackColor = System.Drawing.Color.Orange
        Label171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label171.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label171.ForeColor = System.Drawing.Color.Black
        Label171.Location = New System.Drawing.Point(112, 80)
        Label171.Name = "Label171"
        Label171.Size = New System.Drawing.Size(27, 22)
        Label171.TabIndex = 18
        Label171.Tag = "35"
        Label171.Text = "31"
        Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label172.BackColor = System.Drawing.Color.Orange
        Label172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label172.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label172.ForeColor = System.Drawing.Color.Black
        Label172.Location = New System.Drawing.Point(85, 80)
        Label172.Name = "Label172"
        Label172.Size = New System.Drawing.Size(27, 22)
        Label172.TabIndex = 17
        Label172.Tag = "34"
        Label172.Text = "31"
        Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label173.BackColor = System.Drawing.Color.Orange
        Label173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label173.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label173.ForeColor = System.Drawing.Color.Black
        Label173.Location = New System.Drawing.Point(58, 80)
        Label173.Name = "Label173"
        Label173.Size = New System.Drawing.Size(27, 22)
        Label173.TabIndex = 16
        Label173.Tag = "33"
        Label173.Text = "31"
        Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label174.BackColor = System.Drawing.Color.Orange
        Label174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label174.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label174.ForeColor = System.Drawing.Color.Black
        Label174.Location = New System.Drawing.Point(31, 80)
        Label174.Name = "Label174"
        Label174.Size = New System.Drawing.Size(27, 22)
        Label174.TabIndex = 15
        Label174.Tag = "32"
        Label174.Text = "31"
        Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label175.BackColor = System.Drawing.Color.Orange
        Label175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label175.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label175.ForeColor = System.Drawing.Color.Black
        Label175.Location = New System.Drawing.Point(4, 80)
        Label175.Name = "Label175"
        Label175.Size = New System.Drawing.Size(27, 22)
        Label175.TabIndex = 14
        Label175.Tag = "31"
        Label175.Text = "31"
        Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label176.BackColor = System.Drawing.Color.Orange
        Label176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label176.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label176.ForeColor = System.Drawing.Color.Black
        Label176.Location = New System.Drawing.Point(166, 58)
        Label176.Name = "Label176"
        Label176.Size = New System.Drawing.Size(27, 22)
        Label176.TabIndex = 13
        Label176.Tag = "27"
        Label176.Text = "31"
        Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label177.BackColor = System.Drawing.Color.Orange
        Label177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label177.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label177.ForeColor = System.Drawing.Color.Black
        Label177.Location = New System.Drawing.Point(139, 58)
        Label177.Name = "Label177"
        Label177.Size = New System.Drawing.Size(27, 22)
        Label177.TabIndex = 12
        Label177.Tag = "26"
        Label177.Text = "31"
        Label177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label178.BackColor = System.Drawing.Color.Orange
        Label178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label178.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label178.ForeColor = System.Drawing.Color.Black
        Label178.Location = New System.Drawing.Point(112, 58)
        Label178.Name = "Label178"
        Label178.Size = New System.Drawing.Size(27, 22)
        Label178.TabIndex = 11
        Label178.Tag = "25"
        Label178.Text = "31"
        Label178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label179.BackColor = System.Drawing.Color.Orange
        Label179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label179.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label179.ForeColor = System.Drawing.Color.Black
        Label179.Location = New System.Drawing.Point(85, 58)
        Label179.Name = "Label179"
        Label179.Size = New System.Drawing.Size(27, 22)
        Label179.TabIndex = 10
        Label179.Tag = "24"
        Label179.Text = "31"
        Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label180.BackColor = System.Drawing.Color.Orange
        Label180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle

    End Sub

#End Region

End Class

#End Region
