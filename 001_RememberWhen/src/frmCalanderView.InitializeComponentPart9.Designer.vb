#Region "Imports"

Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.ComponentModel

Imports Microsoft.Office.Core

Imports NetSpell.SpellChecker

#End Region

Partial Public Class frmCalanderView
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()

        Label395.ForeColor = System.Drawing.Color.Black
        Label395.Location = New System.Drawing.Point(112, 146)
        Label395.Name = "Label395"
        Label395.Size = New System.Drawing.Size(27, 22)
        Label395.TabIndex = 39
        Label395.Tag = "65"
        Label395.Text = "31"
        Label395.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label396.BackColor = System.Drawing.Color.Orange
        Label396.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label396.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label396.ForeColor = System.Drawing.Color.Black
        Label396.Location = New System.Drawing.Point(85, 146)
        Label396.Name = "Label396"
        Label396.Size = New System.Drawing.Size(27, 22)
        Label396.TabIndex = 38
        Label396.Tag = "64"
        Label396.Text = "31"
        Label396.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label397.BackColor = System.Drawing.Color.Orange
        Label397.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label397.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label397.ForeColor = System.Drawing.Color.Black
        Label397.Location = New System.Drawing.Point(58, 146)
        Label397.Name = "Label397"
        Label397.Size = New System.Drawing.Size(27, 22)
        Label397.TabIndex = 37
        Label397.Tag = "63"
        Label397.Text = "31"
        Label397.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label398.BackColor = System.Drawing.Color.Orange
        Label398.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label398.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label398.ForeColor = System.Drawing.Color.Black
        Label398.Location = New System.Drawing.Point(31, 146)
        Label398.Name = "Label398"
        Label398.Size = New System.Drawing.Size(27, 22)
        Label398.TabIndex = 36
        Label398.Tag = "62"
        Label398.Text = "31"
        Label398.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label399.BackColor = System.Drawing.Color.Orange
        Label399.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label399.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label399.ForeColor = System.Drawing.Color.Black
        Label399.Location = New System.Drawing.Point(4, 146)
        Label399.Name = "Label399"
        Label399.Size = New System.Drawing.Size(27, 22)
        Label399.TabIndex = 35
        Label399.Tag = "61"
        Label399.Text = "31"
        Label399.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label400.BackColor = System.Drawing.Color.Orange
        Label400.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label400.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label400.ForeColor = System.Drawing.Color.Black
        Label400.Location = New System.Drawing.Point(166, 124)
        Label400.Name = "Label400"
        Label400.Size = New System.Drawing.Size(27, 22)
        Label400.TabIndex = 34
        Label400.Tag = "57"
        Label400.Text = "31"
        Label400.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label401.BackColor = System.Drawing.Color.Orange
        Label401.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label401.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label401.ForeColor = System.Drawing.Color.Black
        Label401.Location = New System.Drawing.Point(139, 124)
        Label401.Name = "Label401"
        Label401.Size = New System.Drawing.Size(27, 22)
        Label401.TabIndex = 33
        Label401.Tag = "56"
        Label401.Text = "31"
        Label401.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label402.BackColor = System.Drawing.Color.Orange
        Label402.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label402.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label402.ForeColor = System.Drawing.Color.Black
        Label402.Location = New System.Drawing.Point(112, 124)
        Label402.Name = "Label402"
        Label402.Size = New System.Drawing.Size(27, 22)
        Label402.TabIndex = 32
        Label402.Tag = "55"
        Label402.Text = "31"
        Label402.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label403.BackColor = System.Drawing.Color.Orange
        Label403.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label403.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label403.ForeColor = System.Drawing.Color.Black
        Label403.Location = New System.Drawing.Point(85, 124)
        Label403.Name = "Label403"
        Label403.Size = New System.Drawing.Size(27, 22)
        Label403.TabIndex = 31
        Label403.Tag = "54"
        Label403.Text = "31"
        Label403.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label404.BackColor = System.Drawing.Color.Orange
        Label404.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label404.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label404.ForeColor = System.Drawing.Color.Black
        Label404.Location = New System.Drawing.Point(58, 124)
        Label404.Name = "Label404"
        Label404.Size = New System.Drawing.Size(27, 22)
        Label404.TabIndex = 30
        Label404.Tag = "53"
        Label404.Text = "31"
        Label404.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label405.BackColor = System.Drawing.Color.Orange
        Label405.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label405.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label405.ForeColor = System.Drawing.Color.Black
        Label405.Location = New System.Drawing.Point(31, 124)
        Label405.Name = "Label405"
        Label405.Size = New System.Drawing.Size(27, 22)
        Label405.TabIndex = 29
        Label405.Tag = "52"
        Label405.Text = "31"
        Label405.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label406.BackColor = System.Drawing.Color.Orange
        Label406.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label406.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label406.ForeColor = System.Drawing.Color.Black
        Label406.Location = New System.Drawing.Point(4, 124)
        Label406.Name = "Label406"
        Label406.Size = New System.Drawing.Size(27, 22)
        Label406.TabIndex = 28
        Label406.Tag = "51"
        Label406.Text = "31"
        Label406.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label407.BackColor = System.Drawing.Color.Orange
        Label407.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label407.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label407.ForeColor = System.Drawing.Color.Black
        Label407.Location = New System.Drawing.Point(166, 102)
        Label407.Name = "Label407"
        Label407.Size = New System.Drawing.Size(27, 22)
        Label407.TabIndex = 27
        Label407.Tag = "47"
        Label407.Text = "31"
        Label407.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label408.BackColor = System.Drawing.Color.Orange
        Label408.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label408.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label408.ForeColor = System.Drawing.Color.Black
        Label408.Location = New System.Drawing.Point(139, 102)
        Label408.Name = "Label408"
        Label408.Size = New System.Drawing.Size(27, 22)
        Label408.TabIndex = 26
        Label408.Tag = "46"
        Label408.Text = "31"
        Label408.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label409.BackColor = System.Drawing.Color.Orange
        Label409.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label409.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label409.ForeColor = System.Drawing.Color.Black
        Label409.Location = New System.Drawing.Point(112, 102)
        Label409.Name = "Label409"
        Label409.Size = New System.Drawing.Size(27, 22)
        Label409.TabIndex = 25
        Label409.Tag = "45"
        Label409.Text = "31"
        Label409.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label410.BackColor = System.Drawing.Color.Orange
        Label410.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label410.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label410.ForeColor = System.Drawing.Color.Black
        Label410.Location = New System.Drawing.Point(85, 102)
        Label410.Name = "Label410"
        Label410.Size = New System.Drawing.Size(27, 22)
        Label410.TabIndex = 24
        Label410.Tag = "44"
        Label410.Text = "31"
        Label410.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label411.BackColor = System.Drawing.Color.Orange
        Label411.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label411.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label411.ForeColor = System.Drawing.Color.Black
        Label411.Location = New System.Drawing.Point(58, 102)
        Label411.Name = "Label411"
        Label411.Size = New System.Drawing.Size(27, 22)
        Label411.TabIndex = 23
        Label411.Tag = "43"
        Label411.Text = "31"
        Label411.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label412.BackColor = System.Drawing.Color.Orange
        Label412.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label412.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label412.ForeColor = System.Drawing.Color.Black
        Label412.Location = New System.Drawing.Point(31, 102)
        Label412.Name = "Label412"
        Label412.Size = New System.Drawing.Size(27, 22)
        Label412.TabIndex = 22
        Label412.Tag = "42"
        Label412.Text = "31"
        Label412.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label413.BackColor = System.Drawing.Color.Orange
        Label413.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label413.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label413.ForeColor = System.Drawing.Color.Black
        Label413.Location = New System.Drawing.Point(4, 102)
        Label413.Name = "Label413"
        Label413.Size = New System.Drawing.Size(27, 22)
        Label413.TabIndex = 21
        Label413.Tag = "41"
        Label413.Text = "31"
        Label413.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label414.BackColor = System.Drawing.Color.Orange
        Label414.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label414.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label414.ForeColor = System.Drawing.Color.Black
        Label414.Location = New System.Drawing.Point(166, 80)
        Label414.Name = "Label414"
        Label414.Size = New System.Drawing.Size(27, 22)
        Label414.TabIndex = 20
        Label414.Tag = "37"
        Label414.Text = "31"
        Label414.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label415.BackColor = System.Drawing.Color.Orange
        Label415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label415.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label415.ForeColor = System.Drawing.Color.Black
        Label415.Location = New System.Drawing.Point(139, 80)
        Label415.Name = "Label415"
        Label415.Size = New System.Drawing.Size(27, 22)
        Label415.TabIndex = 19
        Label415.Tag = "36"
        Label415.Text = "31"
        Label415.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label416.BackColor = System.Drawing.Color.Orange
        Label416.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label416.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label416.ForeColor = System.Drawing.Color.Black
        Label416.Location = New System.Drawing.Point(112, 80)
        Label416.Name = "Label416"
        Label416.Size = New System.Drawing.Size(27, 22)
        Label416.TabIndex = 18
        Label416.Tag = "35"
        Label416.Text = "31"
        Label416.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label417.BackColor = System.Drawing.Color.Orange
        Label417.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label417.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label417.ForeColor = System.Drawing.Color.Black
        Label417.Location = New System.Drawing.Point(85, 80)
        Label417.Name = "Label417"
        Label417.Size = New System.Drawing.Size(27, 22)
        Label417.TabIndex = 17
        Label417.Tag = "34"
        Label417.Text = "31"
        Label417.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label418.BackColor = System.Drawing.Color.Orange
        Label418.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label418.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label418.ForeColor = System.Drawing.Color.Black
        Label418.Location = New System.Drawing.Point(58, 80)
        Label418.Name = "Label418"
        Label418.Size = New System.Drawing.Size(27, 22)
        Label418.TabIndex = 16
        Label418.Tag = "33"
        Label418.Text = "31"
        Label418.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label419.BackColor = System.Drawing.Color.Orange
        Label419.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label419.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label419.ForeColor = System.Drawing.Color.Black
        Label419.Location = New System.Drawing.Point(31, 80)
        Label419.Name = "Label419"
        Label419.Size = New System.Drawing.Size(27, 22)
        Label419.TabIndex = 15
        Label419.Tag = "32"
        Label419.Text = "31"
        Label419.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label420.BackColor = System.Drawing.Color.Orange
        Label420.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label420.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label420.ForeColor = System.Drawing.Color.Black
        Label420.Location = New System.Drawing.Point(4, 80)
        Label420.Name = "Label420"
        Label420.Size = New System.Drawing.Size(27, 22)
        Label420.TabIndex = 14
        Label420.Tag = "31"
        Label420.Text = "31"
        Label420.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label421.BackColor = System.Drawing.Color.Orange
        Label421.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label421.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label421.ForeColor = System.Drawing.Color.Black
        Label421.Location = New System.Drawing.Point(166, 58)
        Label421.Name = "Label421"
        Label421.Size = New System.Drawing.Size(27, 22)
        Label421.TabIndex = 13
        Label421.Tag = "27"
        Label421.Text = "31"
        Label421.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label422.BackColor = System.Drawing.Color.Orange
        Label422.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label422.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label422.ForeColor = System.Drawing.Color.Black
        Label422.Location = New System.Drawing.Point(139, 58)
        Label422.Name = "Label422"
        Label422.Size = New System.Drawing.Size(27, 22)
        Label422.TabIndex = 12
        Label422.Tag = "26"
        Label422.Text = "31"
        Label422.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label423.BackColor = System.Drawing.Color.Orange
        Label423.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label423.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label423.ForeColor = System.Drawing.Color.Black
        Label423.Location = New System.Drawing.Point(112, 58)
        Label423.Name = "Label423"
        Label423.Size = New System.Drawing.Size(27, 22)
        Label423.TabIndex = 11
        Label423.Tag = "25"
        Label423.Text = "31"
        Label423.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label424.BackColor = System.Drawing.Color.Orange
        Label424.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label424.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label424.ForeColor = System.Drawing.Color.Black
        Label424.Location = New System.Drawing.Point(85, 58)
        Label424.Name = "Label424"
        Label424.Size = New System.Drawing.Size(27, 22)
        Label424.TabIndex = 10
        Label424.Tag = "24"
        Label424.Text = "31"
        Label424.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label425.BackColor = System.Drawing.Color.Orange
        Label425.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label425.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label425.ForeColor = System.Drawing.Color.Black
        Label425.Location = New System.Drawing.Point(58, 58)
        Label425.Name = "Label425"
        Label425.Size = New System.Drawing.Size(27, 22)
        Label425.TabIndex = 9
        Label425.Tag = "23"
        Label425.Text = "31"
        Label425.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label426.BackColor = System.Drawing.Color.Orange
        Label426.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label426.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label426.ForeColor = System.Drawing.Color.Black
        Label426.Location = New System.Drawing.Point(31, 58)
        Label426.Name = "Label426"
        Label426.Size = New System.Drawing.Size(27, 22)
        Label426.TabIndex = 8
        Label426.Tag = "22"
        Label426.Text = "31"
        Label426.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label427.BackColor = System.Drawing.Color.Orange
        Label427.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label427.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label427.ForeColor = System.Drawing.Color.Black
        Label427.Location = New System.Drawing.Point(4, 58)
        Label427.Name = "Label427"
        Label427.Size = New System.Drawing.Size(27, 22)
        Label427.TabIndex = 7
        Label427.Tag = "21"
        Label427.Text = "31"
        Label427.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label428.BackColor = System.Drawing.Color.Orange
        Label428.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label428.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label428.ForeColor = System.Drawing.Color.Black
        Label428.Location = New System.Drawing.Point(166, 36)
        Label428.Name = "Label428"
        Label428.Size = New System.Drawing.Size(27, 22)
        Label428.TabIndex = 6
        Label428.Tag = "17"
        Label428.Text = "31"
        Label428.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label429.BackColor = System.Drawing.Color.Orange
        Label429.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label429.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label429.ForeColor = System.Drawing.Color.Black
        Label429.Location = New System.Drawing.Point(139, 36)
        Label429.Name = "Label429"
        Label429.Size = New System.Drawing.Size(27, 22)
        Label429.TabIndex = 5
        Label429.Tag = "16"
        Label429.Text = "31"
        Label429.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label430.BackColor = System.Drawing.Color.Orange
        Label430.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label430.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label430.ForeColor = System.Drawing.Color.Black
        Label430.Location = New System.Drawing.Point(112, 36)
        Label430.Name = "Label430"
        Label430.Size = New System.Drawing.Size(27, 22)
        Label430.TabIndex = 4
        Label430.Tag = "15"
        Label430.Text = "31"
        Label430.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label431.BackColor = System.Drawing.Color.Orange
        Label431.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label431.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label431.ForeColor = System.Drawing.Color.Black
        Label431.Location = New System.Drawing.Point(85, 36)
        Label431.Name = "Label431"
        Label431.Size = New System.Drawing.Size(27, 22)
        Label431.TabIndex = 3
        Label431.Tag = "14"
        Label431.Text = "31"
        Label431.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label432.BackColor = System.Drawing.Color.Orange
        Label432.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label432.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label432.ForeColor = System.Drawing.Color.Black
        Label432.Location = New System.Drawing.Point(58, 36)
        Label432.Name = "Label432"
        Label432.Size = New System.Drawing.Size(27, 22)
        Label432.TabIndex = 2
        Label432.Tag = "13"
        Label432.Text = "31"
        Label432.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label433.BackColor = System.Drawing.Color.Orange
        Label433.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label433.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label433.ForeColor = System.Drawing.Color.Black
        Label433.Location = New System.Drawing.Point(31, 36)
        Label433.Name = "Label433"
        Label433.Size = New System.Drawing.Size(27, 22)
        Label433.TabIndex = 1
        Label433.Tag = "12"
        Label433.Text = "31"
        Label433.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label434.BackColor = System.Drawing.Color.Orange
        Label434.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label434.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label434.ForeColor = System.Drawing.Color.Black
        Label434.Location = New System.Drawing.Point(4, 36)
        Label434.Name = "Label434"
        Label434.Size = New System.Drawing.Size(27, 22)
        Label434.TabIndex = 0
        Label434.Tag = "11"
        Label434.Text = "31"
        Label434.TextAlign = System.Drawing.ContentAlignment.TopRight
        grpNovember.BackColor = System.Drawing.SystemColors.Control
        grpNovember.Controls.Add(Label435)
        grpNovember.Controls.Add(Label436)
        grpNovember.Controls.Add(Label437)
        grpNovember.Controls.Add(Label438)
        grpNovember.Controls.Add(Label439)
        grpNovember.Controls.Add(Label440)
        grpNovember.Controls.Add(Label441)
        grpNovember.Controls.Add(Label442)
        grpNovember.Controls.Add(Label443)
        grpNovember.Controls.Add(Label444)
        grpNovember.Controls.Add(Label445)
        grpNovember.Controls.Add(Label446)
        grpNovember.Controls.Add(Label447)
        grpNovember.Controls.Add(Label448)
        grpNovember.Controls.Add(Label449)
        grpNovember.Controls.Add(Label450)
        grpNovember.Controls.Add(Label451)
        grpNovember.Controls.Add(Label452)
        grpNovember.Controls.Add(Label453)
        grpNovember.Controls.Add(Label454)
        grpNovember.Controls.Add(Label455)
        grpNovember.Controls.Add(Label456)
        grpNovember.Controls.Add(Label457)
        grpNovember.Controls.Add(Label458)
        grpNovember.Controls.Add(Label459)
        grpNovember.Controls.Add(Label460)
        grpNovember.Controls.Add(Label461)
        grpNovember.Controls.Add(Label462)
        grpNovember.Controls.Add(Label463)
        grpNovember.Controls.Add(Label464)
        grpNovember.Controls.Add(Label465)
        grpNovember.Controls.Add(Label466)
        grpNovember.Controls.Add(Label467)
        grpNovember.Controls.Add(Label468)
        grpNovember.Controls.Add(Label469)
        grpNovember.Controls.Add(Label470)
        grpNovember.Controls.Add(Label471)
        grpNovember.Controls.Add(Label472)
        grpNovember.Controls.Add(Label473)
        grpNovember.Controls.Add(Label474)
        grpNovember.Controls.Add(Label475)
        grpNovember.Controls.Add(Label476)
        grpNovember.Controls.Add(Label477)
        grpNovember.Controls.Add(Label478)
        grpNovember.Controls.Add(Label479)
        grpNovember.Controls.Add(Label480)
        grpNovember.Controls.Add(Label481)
        grpNovember.Controls.Add(Label482)
        grpNovember.Controls.Add(Label483)
        grpNovember.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        grpNovember.ForeColor = System.Drawing.Color.MidnightBlue
        grpNovember.Location = New System.Drawing.Point(396, 392)
        grpNovember.Name = "grpNovember"
        grpNovember.Size = New System.Drawing.Size(198, 172)
        grpNovember.TabIndex = 833
        grpNovember.TabStop = False
        grpNovember.Text = "November"
        Label435.BackColor = System.Drawing.Color.LightSteelBlue
        Label435.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label435.ForeColor = System.Drawing.Color.MidnightBlue
        Label435.Location = New System.Drawing.Point(166, 24)
        Label435.Name = "Label435"
        Label435.Size = New System.Drawing.Size(27, 12)
        Label435.TabIndex = 48
        Label435.Tag = ""
        Label435.Text = "S"
        Label435.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label436.BackColor = System.Drawing.Color.LightSteelBlue
        Label436.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label436.ForeColor = System.Drawing.Color.MidnightBlue
        Label436.Location = New System.Drawing.Point(139, 24)
        Label436.Name = "Label436"
        Label436.Size = New System.Drawing.Size(27, 12)
        Label436.TabIndex = 47
        Label436.Tag = ""
        Label436.Text = "F"
        Label436.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label437.BackColor = System.Drawing.Color.LightSteelBlue
        Label437.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label437.ForeColor = System.Drawing.Color.MidnightBlue
        Label437.Location = New System.Drawing.Point(112, 24)
        Label437.Name = "Label437"
        Label437.Size = New System.Drawing.Size(27, 12)
        Label437.TabIndex = 46
        Label437.Tag = ""
        Label437.Text = "T"
        Label437.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label438.BackColor = System.Drawing.Color.LightSteelBlue
        Label438.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label438.ForeColor = System.Drawing.Color.MidnightBlue
        Label438.Location = New System.Drawing.Point(85, 24)
        Label438.Name = "Label438"
        Label438.Size = New System.Drawing.Size(27, 12)
        Label438.TabIndex = 45
        Label438.Tag = ""
        Label438.Text = "W"
        Label438.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label439.BackColor = System.Drawing.Color.LightSteelBlue
        Label439.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label439.ForeColor = System.Drawing.Color.MidnightBlue
        Label439.Location = New System.Drawing.Point(58, 24)
        Label439.Name = "Label439"
        Label439.Size = New System.Drawing.Size(27, 12)
        Label439.TabIndex = 44
        Label439.Tag = ""
        Label439.Text = "T"
        Label439.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label440.BackColor = System.Drawing.Color.LightSteelBlue
        Label440.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label440.ForeColor = System.Drawing.Color.MidnightBlue
        Label440.Location = New System.Drawing.Point(31, 24)
        Label440.Name = "Label440"
        Label440.Size = New System.Drawing.Size(27, 12)
        Label440.TabIndex = 43
        Label440.Tag = ""
        Label440.Text = "M"
        Label440.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label441.BackColor = System.Drawing.Color.LightSteelBlue
        Label441.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label441.ForeColor = System.Drawing.Color.MidnightBlue
        Label441.Location = New System.Drawing.Point(4, 24)
        Label441.Name = "Label441"
        Label441.Size = New System.Drawing.Size(27, 12)
        Label441.TabIndex = 42
        Label441.Tag = ""
        Label441.Text = "S"
        Label441.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Label442.BackColor = System.Drawing.Color.Orange
        Label442.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label442.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label442.ForeColor = System.Drawing.Color.Black
        Label442.Location = New System.Drawing.Point(166, 146)
        Label442.Name = "Label442"
        Label442.Size = New System.Drawing.Size(27, 22)
        Label442.TabIndex = 41
        Label442.Tag = "67"
        Label442.Text = "31"
        Label442.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label443.BackColor = System.Drawing.Color.Orange
        Label443.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label443.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label443.ForeColor = System.Drawing.Color.Black
        Label443.Location = New System.Drawing.Point(139, 146)
        Label443.Name = "Label443"
        Label443.Size = New System.Drawing.Size(27, 22)
        Label443.TabIndex = 40
        Label443.Tag = "66"
        Label443.Text = "31"
        Label443.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label444.BackColor = System.Drawing.Color.Orange
        Label444.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label444.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label444.ForeColor = System.Drawing.Color.Black
        Label444.Location = New System.Drawing.Point(112, 146)
        Label444.Name = "Label444"
        Label444.Size = New System.Drawing.Size(27, 22)
        Label444.TabIndex = 39
        Label444.Tag = "65"
        Label444.Text = "31"
        Label444.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label445.BackColor = System.Drawing.Color.Orange
        Label445.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label445.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label445.ForeColor = System.Drawing.Color.Black
        Label445.Location = New System.Drawing.Point(85, 146)
        Label445.Name = "Label445"
        Label445.Size = New System.Drawing.Size(27, 22)
        Label445.TabIndex = 38
        Label445.Tag = "64"
        Label445.Text = "31"
        Label445.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label446.BackColor = System.Drawing.Color.Orange
        Label446.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label446.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label446.ForeColor = System.Drawing.Color.Black
        Label446.Location = New System.Drawing.Point(58, 146)
        Label446.Name = "Label446"
        Label446.Size = New System.Drawing.Size(27, 22)
        Label446.TabIndex = 37
        Label446.Tag = "63"
        Label446.Text = "31"
        Label446.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label447.BackColor = System.Drawing.Color.Orange
        Label447.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label447.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label447.ForeColor = System.Drawing.Color.Black
        Label447.Location = New System.Drawing.Point(31, 146)
        Label447.Name = "Label447"
        Label447.Size = New System.Drawing.Size(27, 22)
        Label447.TabIndex = 36
        Label447.Tag = "62"
        Label447.Text = "31"
        Label447.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label448.BackColor = System.Drawing.Color.Orange
        Label448.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label448.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label448.ForeColor = System.Drawing.Color.Black
        Label448.Location = New System.Drawing.Point(4, 146)
        Label448.Name = "Label448"
        Label448.Size = New System.Drawing.Size(27, 22)
        Label448.TabIndex = 35
        Label448.Tag = "61"
        Label448.Text = "31"
        Label448.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label449.BackColor = System.Drawing.Color.Orange
        Label449.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label449.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label449.ForeColor = System.Drawing.Color.Black
        Label449.Location = New System.Drawing.Point(166, 124)
        Label449.Name = "Label449"
        Label449.Size = New System.Drawing.Size(27, 22)
        Label449.TabIndex = 34
        Label449.Tag = "57"
        Label449.Text = "31"
        Label449.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label450.BackColor = System.Drawing.Color.Orange
        Label450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

#End Region

End Class
