#Region " Option Statements "

Option Explicit On
Option Strict On

#End Region

#Region " Imports Statements "

Imports System.Diagnostics
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

#End Region

Partial Public Class frmSelectIcon
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        '
        'Panel70
        '
        Me.Panel70.Size = New System.Drawing.Size(20, 20)
        Me.Panel70.TabIndex = 714
        '
        'PictureBox70
        '
        Me.PictureBox70.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox70.Name = "PictureBox70"
        Me.PictureBox70.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox70.TabIndex = 182
        Me.PictureBox70.TabStop = False
        Me.PictureBox70.Tag = "000"
        '
        'Panel71
        '
        Me.Panel71.BackColor = System.Drawing.Color.Transparent
        Me.Panel71.Controls.Add(Me.PictureBox71)
        Me.Panel71.Location = New System.Drawing.Point(460, 124)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(20, 20)
        Me.Panel71.TabIndex = 713
        '
        'PictureBox71
        '
        Me.PictureBox71.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox71.Name = "PictureBox71"
        Me.PictureBox71.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox71.TabIndex = 182
        Me.PictureBox71.TabStop = False
        Me.PictureBox71.Tag = "000"
        '
        'Panel72
        '
        Me.Panel72.BackColor = System.Drawing.Color.Transparent
        Me.Panel72.Controls.Add(Me.PictureBox72)
        Me.Panel72.Location = New System.Drawing.Point(488, 124)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(20, 20)
        Me.Panel72.TabIndex = 712
        '
        'PictureBox72
        '
        Me.PictureBox72.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox72.Name = "PictureBox72"
        Me.PictureBox72.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox72.TabIndex = 182
        Me.PictureBox72.TabStop = False
        Me.PictureBox72.Tag = "000"
        '
        'Panel73
        '
        Me.Panel73.BackColor = System.Drawing.Color.Transparent
        Me.Panel73.Controls.Add(Me.PictureBox73)
        Me.Panel73.Location = New System.Drawing.Point(12, 152)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(20, 20)
        Me.Panel73.TabIndex = 711
        '
        'PictureBox73
        '
        Me.PictureBox73.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox73.Name = "PictureBox73"
        Me.PictureBox73.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox73.TabIndex = 182
        Me.PictureBox73.TabStop = False
        Me.PictureBox73.Tag = "000"
        '
        'Panel74
        '
        Me.Panel74.BackColor = System.Drawing.Color.Transparent
        Me.Panel74.Controls.Add(Me.PictureBox74)
        Me.Panel74.Location = New System.Drawing.Point(40, 152)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(20, 20)
        Me.Panel74.TabIndex = 710
        '
        'PictureBox74
        '
        Me.PictureBox74.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox74.Name = "PictureBox74"
        Me.PictureBox74.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox74.TabIndex = 182
        Me.PictureBox74.TabStop = False
        Me.PictureBox74.Tag = "000"
        '
        'Panel75
        '
        Me.Panel75.BackColor = System.Drawing.Color.Transparent
        Me.Panel75.Controls.Add(Me.PictureBox75)
        Me.Panel75.Location = New System.Drawing.Point(68, 152)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(20, 20)
        Me.Panel75.TabIndex = 709
        '
        'PictureBox75
        '
        Me.PictureBox75.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox75.Name = "PictureBox75"
        Me.PictureBox75.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox75.TabIndex = 182
        Me.PictureBox75.TabStop = False
        Me.PictureBox75.Tag = "000"
        '
        'Panel76
        '
        Me.Panel76.BackColor = System.Drawing.Color.Transparent
        Me.Panel76.Controls.Add(Me.PictureBox76)
        Me.Panel76.Location = New System.Drawing.Point(96, 152)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(20, 20)
        Me.Panel76.TabIndex = 708
        '
        'PictureBox76
        '
        Me.PictureBox76.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox76.Name = "PictureBox76"
        Me.PictureBox76.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox76.TabIndex = 182
        Me.PictureBox76.TabStop = False
        Me.PictureBox76.Tag = "000"
        '
        'Panel77
        '
        Me.Panel77.BackColor = System.Drawing.Color.Transparent
        Me.Panel77.Controls.Add(Me.PictureBox77)
        Me.Panel77.Location = New System.Drawing.Point(124, 152)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(20, 20)
        Me.Panel77.TabIndex = 707
        '
        'PictureBox77
        '
        Me.PictureBox77.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox77.Name = "PictureBox77"
        Me.PictureBox77.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox77.TabIndex = 182
        Me.PictureBox77.TabStop = False
        Me.PictureBox77.Tag = "000"
        '
        'Panel78
        '
        Me.Panel78.BackColor = System.Drawing.Color.Transparent
        Me.Panel78.Controls.Add(Me.PictureBox78)
        Me.Panel78.Location = New System.Drawing.Point(152, 152)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(20, 20)
        Me.Panel78.TabIndex = 706
        '
        'PictureBox78
        '
        Me.PictureBox78.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox78.Name = "PictureBox78"
        Me.PictureBox78.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox78.TabIndex = 182
        Me.PictureBox78.TabStop = False
        Me.PictureBox78.Tag = "000"
        '
        'Panel79
        '
        Me.Panel79.BackColor = System.Drawing.Color.Transparent
        Me.Panel79.Controls.Add(Me.PictureBox79)
        Me.Panel79.Location = New System.Drawing.Point(180, 152)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(20, 20)
        Me.Panel79.TabIndex = 705
        '
        'PictureBox79
        '
        Me.PictureBox79.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox79.Name = "PictureBox79"
        Me.PictureBox79.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox79.TabIndex = 182
        Me.PictureBox79.TabStop = False
        Me.PictureBox79.Tag = "000"
        '
        'Panel80
        '
        Me.Panel80.BackColor = System.Drawing.Color.Transparent
        Me.Panel80.Controls.Add(Me.PictureBox80)
        Me.Panel80.Location = New System.Drawing.Point(208, 152)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(20, 20)
        Me.Panel80.TabIndex = 704
        '
        'PictureBox80
        '
        Me.PictureBox80.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox80.Name = "PictureBox80"
        Me.PictureBox80.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox80.TabIndex = 182
        Me.PictureBox80.TabStop = False
        Me.PictureBox80.Tag = "000"
        '
        'Panel81
        '
        Me.Panel81.BackColor = System.Drawing.Color.Transparent
        Me.Panel81.Controls.Add(Me.PictureBox81)
        Me.Panel81.Location = New System.Drawing.Point(236, 152)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(20, 20)
        Me.Panel81.TabIndex = 703
        '
        'PictureBox81
        '
        Me.PictureBox81.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox81.Name = "PictureBox81"
        Me.PictureBox81.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox81.TabIndex = 182
        Me.PictureBox81.TabStop = False
        Me.PictureBox81.Tag = "000"
        '
        'Panel82
        '
        Me.Panel82.BackColor = System.Drawing.Color.Transparent
        Me.Panel82.Controls.Add(Me.PictureBox82)
        Me.Panel82.Location = New System.Drawing.Point(264, 152)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(20, 20)
        Me.Panel82.TabIndex = 702
        '
        'PictureBox82
        '
        Me.PictureBox82.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox82.Name = "PictureBox82"
        Me.PictureBox82.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox82.TabIndex = 182
        Me.PictureBox82.TabStop = False
        Me.PictureBox82.Tag = "000"
        '
        'Panel83
        '
        Me.Panel83.BackColor = System.Drawing.Color.Transparent
        Me.Panel83.Controls.Add(Me.PictureBox83)
        Me.Panel83.Location = New System.Drawing.Point(292, 152)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(20, 20)
        Me.Panel83.TabIndex = 701
        '
        'PictureBox83
        '
        Me.PictureBox83.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox83.Name = "PictureBox83"
        Me.PictureBox83.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox83.TabIndex = 182
        Me.PictureBox83.TabStop = False
        Me.PictureBox83.Tag = "000"
        '
        'Panel84
        '
        Me.Panel84.BackColor = System.Drawing.Color.Transparent
        Me.Panel84.Controls.Add(Me.PictureBox84)
        Me.Panel84.Location = New System.Drawing.Point(320, 152)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(20, 20)
        Me.Panel84.TabIndex = 700
        '
        'PictureBox84
        '
        Me.PictureBox84.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox84.Name = "PictureBox84"
        Me.PictureBox84.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox84.TabIndex = 182
        Me.PictureBox84.TabStop = False
        Me.PictureBox84.Tag = "000"
        '
        'Panel85
        '
        Me.Panel85.BackColor = System.Drawing.Color.Transparent
        Me.Panel85.Controls.Add(Me.PictureBox85)
        Me.Panel85.Location = New System.Drawing.Point(348, 152)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(20, 20)
        Me.Panel85.TabIndex = 699
        '
        'PictureBox85
        '
        Me.PictureBox85.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox85.Name = "PictureBox85"
        Me.PictureBox85.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox85.TabIndex = 182
        Me.PictureBox85.TabStop = False
        Me.PictureBox85.Tag = "000"
        '
        'Panel86
        '
        Me.Panel86.BackColor = System.Drawing.Color.Transparent
        Me.Panel86.Controls.Add(Me.PictureBox86)
        Me.Panel86.Location = New System.Drawing.Point(376, 152)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(20, 20)
        Me.Panel86.TabIndex = 698
        '
        'PictureBox86
        '
        Me.PictureBox86.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox86.Name = "PictureBox86"
        Me.PictureBox86.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox86.TabIndex = 182
        Me.PictureBox86.TabStop = False
        Me.PictureBox86.Tag = "000"
        '
        'Panel87
        '
        Me.Panel87.BackColor = System.Drawing.Color.Transparent
        Me.Panel87.Controls.Add(Me.PictureBox87)
        Me.Panel87.Location = New System.Drawing.Point(404, 152)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(20, 20)
        Me.Panel87.TabIndex = 697
        '
        'PictureBox87
        '
        Me.PictureBox87.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox87.Name = "PictureBox87"
        Me.PictureBox87.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox87.TabIndex = 182
        Me.PictureBox87.TabStop = False
        Me.PictureBox87.Tag = "000"
        '
        'Panel88
        '
        Me.Panel88.BackColor = System.Drawing.Color.Transparent
        Me.Panel88.Controls.Add(Me.PictureBox88)
        Me.Panel88.Location = New System.Drawing.Point(432, 152)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(20, 20)
        Me.Panel88.TabIndex = 696
        '
        'PictureBox88
        '
        Me.PictureBox88.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox88.Name = "PictureBox88"
        Me.PictureBox88.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox88.TabIndex = 182
        Me.PictureBox88.TabStop = False
        Me.PictureBox88.Tag = "000"
        '
        'Panel89
        '
        Me.Panel89.BackColor = System.Drawing.Color.Transparent
        Me.Panel89.Controls.Add(Me.PictureBox89)
        Me.Panel89.Location = New System.Drawing.Point(460, 152)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(20, 20)
        Me.Panel89.TabIndex = 695
        '
        'PictureBox89
        '
        Me.PictureBox89.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox89.Name = "PictureBox89"
        Me.PictureBox89.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox89.TabIndex = 182
        Me.PictureBox89.TabStop = False
        Me.PictureBox89.Tag = "000"
        '
        'Panel90
        '
        Me.Panel90.BackColor = System.Drawing.Color.Transparent
        Me.Panel90.Controls.Add(Me.PictureBox90)
        Me.Panel90.Location = New System.Drawing.Point(488, 152)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(20, 20)
        Me.Panel90.TabIndex = 694
        '
        'PictureBox90
        '
        Me.PictureBox90.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox90.Name = "PictureBox90"
        Me.PictureBox90.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox90.TabIndex = 182
        Me.PictureBox90.TabStop = False
        Me.PictureBox90.Tag = "000"
        '
        'Panel91
        '
        Me.Panel91.BackColor = System.Drawing.Color.Transparent
        Me.Panel91.Controls.Add(Me.PictureBox91)
        Me.Panel91.Location = New System.Drawing.Point(12, 180)
        Me.Panel91.Name = "Panel91"
        Me.Panel91.Size = New System.Drawing.Size(20, 20)
        Me.Panel91.TabIndex = 693
        '
        'PictureBox91
        '
        Me.PictureBox91.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox91.Name = "PictureBox91"
        Me.PictureBox91.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox91.TabIndex = 182
        Me.PictureBox91.TabStop = False
        Me.PictureBox91.Tag = "000"
        '
        'Panel92
        '
        Me.Panel92.BackColor = System.Drawing.Color.Transparent
        Me.Panel92.Controls.Add(Me.PictureBox92)
        Me.Panel92.Location = New System.Drawing.Point(40, 180)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(20, 20)
        Me.Panel92.TabIndex = 692
        '
        'PictureBox92
        '
        Me.PictureBox92.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox92.Name = "PictureBox92"
        Me.PictureBox92.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox92.TabIndex = 182
        Me.PictureBox92.TabStop = False
        Me.PictureBox92.Tag = "000"
        '
        'Panel93
        '
        Me.Panel93.BackColor = System.Drawing.Color.Transparent
        Me.Panel93.Controls.Add(Me.PictureBox93)
        Me.Panel93.Location = New System.Drawing.Point(68, 180)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.Size = New System.Drawing.Size(20, 20)
        Me.Panel93.TabIndex = 691
        '
        'PictureBox93
        '
        Me.PictureBox93.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox93.Name = "PictureBox93"
        Me.PictureBox93.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox93.TabIndex = 182
        Me.PictureBox93.TabStop = False
        Me.PictureBox93.Tag = "000"
        '
        'Panel94
        '
        Me.Panel94.BackColor = System.Drawing.Color.Transparent
        Me.Panel94.Controls.Add(Me.PictureBox94)
        Me.Panel94.Location = New System.Drawing.Point(96, 180)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.Size = New System.Drawing.Size(20, 20)
        Me.Panel94.TabIndex = 690
        '
        'PictureBox94
        '
        Me.PictureBox94.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox94.Name = "PictureBox94"
        Me.PictureBox94.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox94.TabIndex = 182
        Me.PictureBox94.TabStop = False
        Me.PictureBox94.Tag = "000"
        '
        'Panel95
        '
        Me.Panel95.BackColor = System.Drawing.Color.Transparent
        Me.Panel95.Controls.Add(Me.PictureBox95)
        Me.Panel95.Location = New System.Drawing.Point(124, 180)
        Me.Panel95.Name = "Panel95"
        Me.Panel95.Size = New System.Drawing.Size(20, 20)
        Me.Panel95.TabIndex = 689
        '
        'PictureBox95
        '
        Me.PictureBox95.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox95.Name = "PictureBox95"
        Me.PictureBox95.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox95.TabIndex = 182
        Me.PictureBox95.TabStop = False
        Me.PictureBox95.Tag = "000"
        '
        'Panel96
        '
        Me.Panel96.BackColor = System.Drawing.Color.Transparent
        Me.Panel96.Controls.Add(Me.PictureBox96)
        Me.Panel96.Location = New System.Drawing.Point(152, 180)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(20, 20)
        Me.Panel96.TabIndex = 688
        '
        'PictureBox96
        '
        Me.PictureBox96.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox96.Name = "PictureBox96"
        Me.PictureBox96.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox96.TabIndex = 182
        Me.PictureBox96.TabStop = False
        Me.PictureBox96.Tag = "000"
        '
        'Panel97
        '
        Me.Panel97.BackColor = System.Drawing.Color.Transparent
        Me.Panel97.Controls.Add(Me.PictureBox97)
        Me.Panel97.Location = New System.Drawing.Point(180, 180)
        Me.Panel97.Name = "Panel97"
        Me.Panel97.Size = New System.Drawing.Size(20, 20)
        Me.Panel97.TabIndex = 687
        '
        'PictureBox97
        '
        Me.PictureBox97.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox97.Name = "PictureBox97"
        Me.PictureBox97.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox97.TabIndex = 182
        Me.PictureBox97.TabStop = False
        Me.PictureBox97.Tag = "000"
        '
        'Panel98
        '
        Me.Panel98.BackColor = System.Drawing.Color.Transparent
        Me.Panel98.Controls.Add(Me.PictureBox98)
        Me.Panel98.Location = New System.Drawing.Point(208, 180)
        Me.Panel98.Name = "Panel98"
        Me.Panel98.Size = New System.Drawing.Size(20, 20)
        Me.Panel98.TabIndex = 686
        '
        'PictureBox98
        '
        Me.PictureBox98.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox98.Name = "PictureBox98"
        Me.PictureBox98.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox98.TabIndex = 182
        Me.PictureBox98.TabStop = False
        Me.PictureBox98.Tag = "000"
        '
        'Panel99
        '
        Me.Panel99.BackColor = System.Drawing.Color.Transparent
        Me.Panel99.Controls.Add(Me.PictureBox99)
        Me.Panel99.Location = New System.Drawing.Point(236, 180)
        Me.Panel99.Name = "Panel99"
        Me.Panel99.Size = New System.Drawing.Size(20, 20)
        Me.Panel99.TabIndex = 685
        '
        'PictureBox99
        '
        Me.PictureBox99.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox99.Name = "PictureBox99"
        Me.PictureBox99.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox99.TabIndex = 182
        Me.PictureBox99.TabStop = False
        Me.PictureBox99.Tag = "000"
        '
        'Panel100
        '
        Me.Panel100.BackColor = System.Drawing.Color.Transparent
        Me.Panel100.Controls.Add(Me.PictureBox100)
        Me.Panel100.Location = New System.Drawing.Point(264, 180)
        Me.Panel100.Name = "Panel100"
        Me.Panel100.Size = New System.Drawing.Size(20, 20)
        Me.Panel100.TabIndex = 684
        '
        'PictureBox100
        '
        Me.PictureBox100.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox100.Name = "PictureBox100"
        Me.PictureBox100.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox100.TabIndex = 182
        Me.PictureBox100.TabStop = False
        Me.PictureBox100.Tag = "000"
        '
        'Panel101
        '
        Me.Panel101.BackColor = System.Drawing.Color.Transparent
        Me.Panel101.Controls.Add(Me.PictureBox101)
        Me.Panel101.Location = New System.Drawing.Point(292, 180)
        Me.Panel101.Name = "Panel101"
        Me.Panel101.Size = New System.Drawing.Size(20, 20)
        Me.Panel101.TabIndex = 683
        '
        'PictureBox101
        '
        Me.PictureBox101.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox101.Name = "PictureBox101"
        Me.PictureBox101.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox101.TabIndex = 182
        Me.PictureBox101.TabStop = False
        Me.PictureBox101.Tag = "000"
        '
        'Panel102
        '
        Me.Panel102.BackColor = System.Drawing.Color.Transparent
        Me.Panel102.Controls.Add(Me.PictureBox102)
        Me.Panel102.Location = New System.Drawing.Point(320, 180)
        Me.Panel102.Name = "Panel102"
        Me.Panel102.Size = New System.Drawing.Size(20, 20)
        Me.Panel102.TabIndex = 682
        '
        'PictureBox102
        '
        Me.PictureBox102.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox102.Name = "PictureBox102"
        Me.PictureBox102.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox102.TabIndex = 182
        Me.PictureBox102.TabStop = False
        Me.PictureBox102.Tag = "000"
        '
        'Panel103
        '
        Me.Panel103.BackColor = System.Drawing.Color.Transparent
        Me.Panel103.Controls.Add(Me.PictureBox103)
        Me.Panel103.Location = New System.Drawing.Point(348, 180)
        Me.Panel103.Name = "Panel103"
        Me.Panel103.Size = New System.Drawing.Size(20, 20)
        Me.Panel103.TabIndex = 681
        '
        'PictureBox103
        '
        Me.PictureBox103.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox103.Name = "PictureBox103"
        Me.PictureBox103.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox103.TabIndex = 182
        Me.PictureBox103.TabStop = False
        Me.PictureBox103.Tag = "000"
        '
        'Panel104
        '
        Me.Panel104.BackColor = System.Drawing.Color.Transparent
        Me.Panel104.Controls.Add(Me.PictureBox104)
        Me.Panel104.Location = New System.Drawing.Point(376, 180)
        Me.Panel104.Name = "Panel104"
        Me.Panel104.Size = New System.Drawing.Size(20, 20)
        Me.Panel104.TabIndex = 680
        '
        'PictureBox104
        '
        Me.PictureBox104.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox104.Name = "PictureBox104"
        Me.PictureBox104.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox104.TabIndex = 182
        Me.PictureBox104.TabStop = False
        Me.PictureBox104.Tag = "000"
        '
        'Panel105
        '
        Me.Panel105.BackColor = System.Drawing.Color.Transparent
        Me.Panel105.Controls.Add(Me.PictureBox105)
        Me.Panel105.Location = New System.Drawing.Point(404, 180)
        Me.Panel105.Name = "Panel105"
        Me.Panel105.Size = New System.Drawing.Size(20, 20)
        Me.Panel105.TabIndex = 679
        '
        'PictureBox105
        '
        Me.PictureBox105.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox105.Name = "PictureBox105"
        Me.PictureBox105.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox105.TabIndex = 182
        Me.PictureBox105.TabStop = False
        Me.PictureBox105.Tag = "000"
        '
        'Panel106
        '
        Me.Panel106.BackColor = System.Drawing.Color.Transparent
        Me.Panel106.Controls.Add(Me.PictureBox106)
        Me.Panel106.Location = New System.Drawing.Point(432, 180)
        Me.Panel106.Name = "Panel106"
        Me.Panel106.Size = New System.Drawing.Size(20, 20)
        Me.Panel106.TabIndex = 678
        '
        'PictureBox106
        '
        Me.PictureBox106.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox106.Name = "PictureBox106"
        Me.PictureBox106.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox106.TabIndex = 182
        Me.PictureBox106.TabStop = False
        Me.PictureBox106.Tag = "000"
        '
        'Panel107
        '
        Me.Panel107.BackColor = System.Drawing.Color.Transparent
        Me.Panel107.Controls.Add(Me.PictureBox107)
        Me.Panel107.Location = New System.Drawing.Point(460, 180)
        Me.Panel107.Name = "Panel107"
        Me.Panel107.Size = New System.Drawing.Size(20, 20)
        Me.Panel107.TabIndex = 677
        '
        'PictureBox107
        '
        Me.PictureBox107.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox107.Name = "PictureBox107"
        Me.PictureBox107.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox107.TabIndex = 182
        Me.PictureBox107.TabStop = False
        Me.PictureBox107.Tag = "000"
        '
        'Panel108
        '
        Me.Panel108.BackColor = System.Drawing.Color.Transparent
        Me.Panel108.Controls.Add(Me.PictureBox108)
        Me.Panel108.Location = New System.Drawing.Point(488, 180)
        Me.Panel108.Name = "Panel108"
        Me.Panel108.Size = New System.Drawing.Size(20, 20)
        Me.Panel108.TabIndex = 676
        '
        'PictureBox108
        '
        Me.PictureBox108.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox108.Name = "PictureBox108"
        Me.PictureBox108.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox108.TabIndex = 182
        Me.PictureBox108.TabStop = False
        Me.PictureBox108.Tag = "000"
        '
        'Panel109
        '
        Me.Panel109.BackColor = System.Drawing.Color.Transparent
        Me.Panel109.Controls.Add(Me.PictureBox109)
        Me.Panel109.Location = New System.Drawing.Point(12, 208)
        Me.Panel109.Name = "Panel109"
        Me.Panel109.Size = New System.Drawing.Size(20, 20)
        Me.Panel109.TabIndex = 819
        '
        'PictureBox109
        '
        Me.PictureBox109.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox109.Name = "PictureBox109"
        Me.PictureBox109.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox109.TabIndex = 182
        Me.PictureBox109.TabStop = False
        Me.PictureBox109.Tag = "000"
        '
        'Panel110
        '
        Me.Panel110.BackColor = System.Drawing.Color.Transparent
        Me.Panel110.Controls.Add(Me.PictureBox110)
        Me.Panel110.Location = New System.Drawing.Point(40, 208)
        Me.Panel110.Name = "Panel110"
        Me.Panel110.Size = New System.Drawing.Size(20, 20)
        Me.Panel110.TabIndex = 818
        '
        'PictureBox110
        '
        Me.PictureBox110.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox110.Name = "PictureBox110"
        Me.PictureBox110.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox110.TabIndex = 182
        Me.PictureBox110.TabStop = False
        Me.PictureBox110.Tag = "000"
        '
        'Panel111
        '
        Me.Panel111.BackColor = System.Drawing.Color.Transparent
        Me.Panel111.Controls.Add(Me.PictureBox111)
        Me.Panel111.Location = New System.Drawing.Point(68, 208)
        Me.Panel111.Name = "Panel111"
        Me.Panel111.Size = New System.Drawing.Size(20, 20)
        Me.Panel111.TabIndex = 817
        '
        'PictureBox111
        '
        Me.PictureBox111.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox111.Name = "PictureBox111"
        Me.PictureBox111.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox111.TabIndex = 182
        Me.PictureBox111.TabStop = False
        Me.PictureBox111.Tag = "000"
        '
        'Panel112
        '
        Me.Panel112.BackColor = System.Drawing.Color.Transparent
        Me.Panel112.Controls.Add(Me.PictureBox112)
        Me.Panel112.Location = New System.Drawing.Point(96, 208)
        Me.Panel112.Name = "Panel112"
        Me.Panel112.Size = New System.Drawing.Size(20, 20)
        Me.Panel112.TabIndex = 816
        '
        'PictureBox112
        '
        Me.PictureBox112.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox112.Name = "PictureBox112"
        Me.PictureBox112.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox112.TabIndex = 182
        Me.PictureBox112.TabStop = False
        Me.PictureBox112.Tag = "000"
        '
        'Panel113
        '
        Me.Panel113.BackColor = System.Drawing.Color.Transparent
        Me.Panel113.Controls.Add(Me.PictureBox113)
        Me.Panel113.Location = New System.Drawing.Point(124, 208)
        Me.Panel113.Name = "Panel113"
        Me.Panel113.Size = New System.Drawing.Size(20, 20)
        Me.Panel113.TabIndex = 815
        '
        'PictureBox113
        '
        Me.PictureBox113.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox113.Name = "PictureBox113"
        Me.PictureBox113.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox113.TabIndex = 182
        Me.PictureBox113.TabStop = False
        Me.PictureBox113.Tag = "000"
        '
        'Panel114
        '
        Me.Panel114.BackColor = System.Drawing.Color.Transparent
        Me.Panel114.Controls.Add(Me.PictureBox114)
        Me.Panel114.Location = New System.Drawing.Point(152, 208)
        Me.Panel114.Name = "Panel114"
        Me.Panel114.Size = New System.Drawing.Size(20, 20)
        Me.Panel114.TabIndex = 814
        '
        'PictureBox114
        '
        Me.PictureBox114.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox114.Name = "PictureBox114"
        Me.PictureBox114.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox114.TabIndex = 182
        Me.PictureBox114.TabStop = False
        Me.PictureBox114.Tag = "000"
        '
        'Panel115
        '
        Me.Panel115.BackColor = System.Drawing.Color.Transparent
        Me.Panel115.Controls.Add(Me.PictureBox115)
        Me.Panel115.Location = New System.Drawing.Point(180, 208)
        Me.Panel115.Name = "Panel115"
        Me.Panel115.Size = New System.Drawing.Size(20, 20)
        Me.Panel115.TabIndex = 813
        '
        'PictureBox115
        '
        Me.PictureBox115.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox115.Name = "PictureBox115"
        Me.PictureBox115.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox115.TabIndex = 182
        Me.PictureBox115.TabStop = False
        Me.PictureBox115.Tag = "000"
        '
        'Panel116
        '
        Me.Panel116.BackColor = System.Drawing.Color.Transparent
        Me.Panel116.Controls.Add(Me.PictureBox116)
        Me.Panel116.Location = New System.Drawing.Point(208, 208)
        Me.Panel116.Name = "Panel116"
        Me.Panel116.Size = New System.Drawing.Size(20, 20)
        Me.Panel116.TabIndex = 812
        '
        'PictureBox116
        '
        Me.PictureBox116.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox116.Name = "PictureBox116"
        Me.PictureBox116.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox116.TabIndex = 182
        Me.PictureBox116.TabStop = False
        Me.PictureBox116.Tag = "000"
        '
        'Panel117
        '
        Me.Panel117.BackColor = System.Drawing.Color.Transparent
        Me.Panel117.Controls.Add(Me.PictureBox117)
        Me.Panel117.Location = New System.Drawing.Point(236, 208)
        Me.Panel117.Name = "Panel117"
        Me.Panel117.Size = New System.Drawing.Size(20, 20)
        Me.Panel117.TabIndex = 811
        '
        'PictureBox117
        '
        Me.PictureBox117.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox117.Name = "PictureBox117"
        Me.PictureBox117.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox117.TabIndex = 182
        Me.PictureBox117.TabStop = False
        Me.PictureBox117.Tag = "000"
        '
        'Panel118
        '
        Me.Panel118.BackColor = System.Drawing.Color.Transparent
        Me.Panel118.Controls.Add(Me.PictureBox118)
        Me.Panel118.Location = New System.Drawing.Point(264, 208)
        Me.Panel118.Name = "Panel118"
        Me.Panel118.Size = New System.Drawing.Size(20, 20)
        Me.Panel118.TabIndex = 810
        '
        'PictureBox118
        '
        Me.PictureBox118.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox118.Name = "PictureBox118"
        Me.PictureBox118.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox118.TabIndex = 182
        Me.PictureBox118.TabStop = False
        Me.PictureBox118.Tag = "000"
        '
        'Panel119
        '
        Me.Panel119.BackColor = System.Drawing.Color.Transparent
        Me.Panel119.Controls.Add(Me.PictureBox119)
        Me.Panel119.Location = New System.Drawing.Point(292, 208)
        Me.Panel119.Name = "Panel119"
        Me.Panel119.Size = New System.Drawing.Size(20, 20)
        Me.Panel119.TabIndex = 809
        '
        'PictureBox119
        '
        Me.PictureBox119.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox119.Name = "PictureBox119"
        Me.PictureBox119.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox119.TabIndex = 182
        Me.PictureBox119.TabStop = False
        Me.PictureBox119.Tag = "000"
        '
        'Panel120
        '
        Me.Panel120.BackColor = System.Drawing.Color.Transparent
        Me.Panel120.Controls.Add(Me.PictureBox120)
        Me.Panel120.Location = New System.Drawing.Point(320, 208)
        Me.Panel120.Name = "Panel120"
        Me.Panel120.Size = New System.Drawing.Size(20, 20)
        Me.Panel120.TabIndex = 808
        '
        'PictureBox120
        '
        Me.PictureBox120.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox120.Name = "PictureBox120"
        Me.PictureBox120.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox120.TabIndex = 182
        Me.PictureBox120.TabStop = False
        Me.PictureBox120.Tag = "000"
        '
        'Panel121
        '
        Me.Panel121.BackColor = System.Drawing.Color.Transparent
        Me.Panel121.Controls.Add(Me.PictureBox121)
        Me.Panel121.Location = New System.Drawing.Point(348, 208)
        Me.Panel121.Name = "Panel121"
        Me.Panel121.Size = New System.Drawing.Size(20, 20)
        Me.Panel121.TabIndex = 807
        '
        'PictureBox121
        '
        Me.PictureBox121.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox121.Name = "PictureBox121"
        Me.PictureBox121.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox121.TabIndex = 182
        Me.PictureBox121.TabStop = False
        Me.PictureBox121.Tag = "000"
        '
        'Panel122
        '
        Me.Panel122.BackColor = System.Drawing.Color.Transparent
        Me.Panel122.Controls.Add(Me.PictureBox122)
        Me.Panel122.Location = New System.Drawing.Point(376, 208)
        Me.Panel122.Name = "Panel122"
        Me.Panel122.Size = New System.Drawing.Size(20, 20)
        Me.Panel122.TabIndex = 806
        '
        'PictureBox122
        '
        Me.PictureBox122.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox122.Name = "PictureBox122"
        Me.PictureBox122.Size = New System.Drawing.Size(16, 16)
    End Sub 'InitializeComponentPart3

#End Region

End Class
