<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class frmProperties
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label584 As System.Windows.Forms.Label
    Friend WithEvents lblThree As RememberWhen.MyLabel
    Friend WithEvents lblTwo As RememberWhen.MyLabel
    Friend WithEvents lblOne As RememberWhen.MyLabel
    Friend WithEvents cbDraftDefault As System.Windows.Forms.CheckBox
    Friend WithEvents cbShowMemoryLogin As System.Windows.Forms.CheckBox
    Friend WithEvents cbShowMemory As System.Windows.Forms.CheckBox
    Friend WithEvents btnThree As System.Windows.Forms.Button
    Friend WithEvents nudThree As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnTwo As System.Windows.Forms.Button
    Friend WithEvents nudTwo As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnOne As System.Windows.Forms.Button
    Friend WithEvents nudOne As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnDefaultColors As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnGadient1 As System.Windows.Forms.Button
    Friend WithEvents lblGadient1 As RememberWhen.MyLabel
    Friend WithEvents btnGadient2 As System.Windows.Forms.Button
    Friend WithEvents lblGadient2 As RememberWhen.MyLabel
    Friend WithEvents btnPapercolor As System.Windows.Forms.Button
    Friend WithEvents lblPapercolor As RememberWhen.MyLabel
    Friend WithEvents btnWorkspaceColor As System.Windows.Forms.Button
    Friend WithEvents lblWorkspaceColor As RememberWhen.MyLabel
    Friend WithEvents btnWorkspaceFontColor As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblWorkspaceFontColor As RememberWhen.MyLabel
    Friend WithEvents btnPaperFontcolor As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnLabelFontcolor As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblPaperFontcolor As RememberWhen.MyLabel
    Friend WithEvents lblLabelFontcolor As RememberWhen.MyLabel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbWordDictionary As System.Windows.Forms.ComboBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmProperties))
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnWorkspaceFontColor = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblWorkspaceFontColor = New RememberWhen.MyLabel
        Me.btnPaperFontcolor = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnLabelFontcolor = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblPaperFontcolor = New RememberWhen.MyLabel
        Me.lblLabelFontcolor = New RememberWhen.MyLabel
        Me.btnWorkspaceColor = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblWorkspaceColor = New RememberWhen.MyLabel
        Me.btnPapercolor = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnGadient2 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnGadient1 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblPapercolor = New RememberWhen.MyLabel
        Me.lblGadient2 = New RememberWhen.MyLabel
        Me.lblGadient1 = New RememberWhen.MyLabel
        Me.btnDefaultColors = New System.Windows.Forms.Button
        Me.cbDraftDefault = New System.Windows.Forms.CheckBox
        Me.cbShowMemoryLogin = New System.Windows.Forms.CheckBox
        Me.cbShowMemory = New System.Windows.Forms.CheckBox
        Me.btnThree = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.nudThree = New System.Windows.Forms.NumericUpDown
        Me.btnTwo = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.nudTwo = New System.Windows.Forms.NumericUpDown
        Me.btnOne = New System.Windows.Forms.Button
        Me.Label584 = New System.Windows.Forms.Label
        Me.lblThree = New RememberWhen.MyLabel
        Me.lblTwo = New RememberWhen.MyLabel
        Me.lblOne = New RememberWhen.MyLabel
        Me.nudOne = New System.Windows.Forms.NumericUpDown
        Me.cmbWordDictionary = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.nudThree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTwo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudOne, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Font = New System.Drawing.Font("Elephant", 26.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(436, 44)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Remember when ..."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 434)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(436, 56)
        Me.Panel1.TabIndex = 10
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCancel.Location = New System.Drawing.Point(228, 12)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(164, 32)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "&Cancel Changes"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnClose.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnClose.Location = New System.Drawing.Point(40, 12)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(164, 32)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "&Save Changes"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.cmbWordDictionary)
        Me.Panel2.Controls.Add(Me.btnWorkspaceFontColor)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.lblWorkspaceFontColor)
        Me.Panel2.Controls.Add(Me.btnPaperFontcolor)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.btnLabelFontcolor)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.lblPaperFontcolor)
        Me.Panel2.Controls.Add(Me.lblLabelFontcolor)
        Me.Panel2.Controls.Add(Me.btnWorkspaceColor)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.lblWorkspaceColor)
        Me.Panel2.Controls.Add(Me.btnPapercolor)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.btnGadient2)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.btnGadient1)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.lblPapercolor)
        Me.Panel2.Controls.Add(Me.lblGadient2)
        Me.Panel2.Controls.Add(Me.lblGadient1)
        Me.Panel2.Controls.Add(Me.btnDefaultColors)
        Me.Panel2.Controls.Add(Me.cbDraftDefault)
        Me.Panel2.Controls.Add(Me.cbShowMemoryLogin)
        Me.Panel2.Controls.Add(Me.cbShowMemory)
        Me.Panel2.Controls.Add(Me.btnThree)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.nudThree)
        Me.Panel2.Controls.Add(Me.btnTwo)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.nudTwo)
        Me.Panel2.Controls.Add(Me.btnOne)
        Me.Panel2.Controls.Add(Me.Label584)
        Me.Panel2.Controls.Add(Me.lblThree)
        Me.Panel2.Controls.Add(Me.lblTwo)
        Me.Panel2.Controls.Add(Me.lblOne)
        Me.Panel2.Controls.Add(Me.nudOne)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 44)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(436, 390)
        Me.Panel2.TabIndex = 11
        '
        'btnWorkspaceFontColor
        '
        Me.btnWorkspaceFontColor.BackColor = System.Drawing.Color.Transparent
        Me.btnWorkspaceFontColor.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWorkspaceFontColor.Image = CType(resources.GetObject("btnWorkspaceFontColor.Image"), System.Drawing.Image)
        Me.btnWorkspaceFontColor.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnWorkspaceFontColor.Location = New System.Drawing.Point(376, 212)
        Me.btnWorkspaceFontColor.Name = "btnWorkspaceFontColor"
        Me.btnWorkspaceFontColor.Size = New System.Drawing.Size(24, 24)
        Me.btnWorkspaceFontColor.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label8.Location = New System.Drawing.Point(192, 216)
        Me.Label8.Name = "Label8"
        ' The text labels here are 18 high, not 16: Mono's Label draws nothing when its line is taller than the label.
        Me.Label8.Size = New System.Drawing.Size(148, 18)
        Me.Label8.TabIndex = 890
        Me.Label8.Text = "Workspace Font"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWorkspaceFontColor
        '
        Me.lblWorkspaceFontColor.BackColor = System.Drawing.Color.Orange
        Me.lblWorkspaceFontColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWorkspaceFontColor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWorkspaceFontColor.ForeColor = System.Drawing.Color.Black
        Me.lblWorkspaceFontColor.Location = New System.Drawing.Point(344, 212)
        Me.lblWorkspaceFontColor.Name = "lblWorkspaceFontColor"
        Me.lblWorkspaceFontColor.Size = New System.Drawing.Size(27, 24)
        Me.lblWorkspaceFontColor.TabIndex = 889
        Me.lblWorkspaceFontColor.Tag = ""
        Me.lblWorkspaceFontColor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnPaperFontcolor
        '
        Me.btnPaperFontcolor.BackColor = System.Drawing.Color.Transparent
        Me.btnPaperFontcolor.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPaperFontcolor.Image = CType(resources.GetObject("btnPaperFontcolor.Image"), System.Drawing.Image)
        Me.btnPaperFontcolor.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnPaperFontcolor.Location = New System.Drawing.Point(376, 180)
        Me.btnPaperFontcolor.Name = "btnPaperFontcolor"
        Me.btnPaperFontcolor.Size = New System.Drawing.Size(24, 24)
        Me.btnPaperFontcolor.TabIndex = 12
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label9.Location = New System.Drawing.Point(188, 184)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(152, 18)
        Me.Label9.TabIndex = 888
        Me.Label9.Text = "Paper Font"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnLabelFontcolor
        '
        Me.btnLabelFontcolor.BackColor = System.Drawing.Color.Transparent
        Me.btnLabelFontcolor.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLabelFontcolor.Image = CType(resources.GetObject("btnLabelFontcolor.Image"), System.Drawing.Image)
        Me.btnLabelFontcolor.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnLabelFontcolor.Location = New System.Drawing.Point(376, 148)
        Me.btnLabelFontcolor.Name = "btnLabelFontcolor"
        Me.btnLabelFontcolor.Size = New System.Drawing.Size(24, 24)
        Me.btnLabelFontcolor.TabIndex = 11
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.Location = New System.Drawing.Point(188, 152)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(152, 18)
        Me.Label10.TabIndex = 887
        Me.Label10.Text = "Labels"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPaperFontcolor
        '
        Me.lblPaperFontcolor.BackColor = System.Drawing.Color.Orange
        Me.lblPaperFontcolor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPaperFontcolor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaperFontcolor.ForeColor = System.Drawing.Color.Black
        Me.lblPaperFontcolor.Location = New System.Drawing.Point(344, 180)
        Me.lblPaperFontcolor.Name = "lblPaperFontcolor"
        Me.lblPaperFontcolor.Size = New System.Drawing.Size(27, 24)
        Me.lblPaperFontcolor.TabIndex = 886
        Me.lblPaperFontcolor.Tag = ""
        Me.lblPaperFontcolor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLabelFontcolor
        '
        Me.lblLabelFontcolor.BackColor = System.Drawing.Color.Orange
        Me.lblLabelFontcolor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLabelFontcolor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabelFontcolor.ForeColor = System.Drawing.Color.Black
        Me.lblLabelFontcolor.Location = New System.Drawing.Point(344, 148)
        Me.lblLabelFontcolor.Name = "lblLabelFontcolor"
        Me.lblLabelFontcolor.Size = New System.Drawing.Size(27, 24)
        Me.lblLabelFontcolor.TabIndex = 885
        Me.lblLabelFontcolor.Tag = ""
        Me.lblLabelFontcolor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnWorkspaceColor
        '
        Me.btnWorkspaceColor.BackColor = System.Drawing.Color.Transparent
        Me.btnWorkspaceColor.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWorkspaceColor.Image = CType(resources.GetObject("btnWorkspaceColor.Image"), System.Drawing.Image)
        Me.btnWorkspaceColor.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnWorkspaceColor.Location = New System.Drawing.Point(164, 212)
        Me.btnWorkspaceColor.Name = "btnWorkspaceColor"
        Me.btnWorkspaceColor.Size = New System.Drawing.Size(24, 24)
        Me.btnWorkspaceColor.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label7.Location = New System.Drawing.Point(24, 216)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 18)
        Me.Label7.TabIndex = 880
        Me.Label7.Text = "Workspace"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWorkspaceColor
        '
        Me.lblWorkspaceColor.BackColor = System.Drawing.Color.Orange
        Me.lblWorkspaceColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWorkspaceColor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWorkspaceColor.ForeColor = System.Drawing.Color.Black
        Me.lblWorkspaceColor.Location = New System.Drawing.Point(132, 212)
        Me.lblWorkspaceColor.Name = "lblWorkspaceColor"
        Me.lblWorkspaceColor.Size = New System.Drawing.Size(27, 24)
        Me.lblWorkspaceColor.TabIndex = 878
        Me.lblWorkspaceColor.Tag = ""
        Me.lblWorkspaceColor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnPapercolor
        '
        Me.btnPapercolor.BackColor = System.Drawing.Color.Transparent
        Me.btnPapercolor.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPapercolor.Image = CType(resources.GetObject("btnPapercolor.Image"), System.Drawing.Image)
        Me.btnPapercolor.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnPapercolor.Location = New System.Drawing.Point(164, 180)
        Me.btnPapercolor.Name = "btnPapercolor"
        Me.btnPapercolor.Size = New System.Drawing.Size(24, 24)
        Me.btnPapercolor.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(24, 184)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 18)
        Me.Label3.TabIndex = 876
        Me.Label3.Text = "Paper"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGadient2
        '
        Me.btnGadient2.BackColor = System.Drawing.Color.Transparent
        Me.btnGadient2.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGadient2.Image = CType(resources.GetObject("btnGadient2.Image"), System.Drawing.Image)
        Me.btnGadient2.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnGadient2.Location = New System.Drawing.Point(164, 148)
        Me.btnGadient2.Name = "btnGadient2"
        Me.btnGadient2.Size = New System.Drawing.Size(24, 24)
        Me.btnGadient2.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(24, 152)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 18)
        Me.Label4.TabIndex = 873
        Me.Label4.Text = "Gradient 2"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnGadient1
        '
        Me.btnGadient1.BackColor = System.Drawing.Color.Transparent
        Me.btnGadient1.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGadient1.Image = CType(resources.GetObject("btnGadient1.Image"), System.Drawing.Image)
        Me.btnGadient1.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnGadient1.Location = New System.Drawing.Point(164, 116)
        Me.btnGadient1.Name = "btnGadient1"
        Me.btnGadient1.Size = New System.Drawing.Size(24, 24)
        Me.btnGadient1.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(24, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 18)
        Me.Label5.TabIndex = 870
        Me.Label5.Text = "Gradient 1"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPapercolor
        '
        Me.lblPapercolor.BackColor = System.Drawing.Color.Orange
        Me.lblPapercolor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPapercolor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPapercolor.ForeColor = System.Drawing.Color.Black
        Me.lblPapercolor.Location = New System.Drawing.Point(132, 180)
        Me.lblPapercolor.Name = "lblPapercolor"
        Me.lblPapercolor.Size = New System.Drawing.Size(27, 24)
        Me.lblPapercolor.TabIndex = 869
        Me.lblPapercolor.Tag = ""
        Me.lblPapercolor.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGadient2
        '
        Me.lblGadient2.BackColor = System.Drawing.Color.Orange
        Me.lblGadient2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGadient2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGadient2.ForeColor = System.Drawing.Color.Black
        Me.lblGadient2.Location = New System.Drawing.Point(132, 148)
        Me.lblGadient2.Name = "lblGadient2"
        Me.lblGadient2.Size = New System.Drawing.Size(27, 24)
        Me.lblGadient2.TabIndex = 868
        Me.lblGadient2.Tag = ""
        Me.lblGadient2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGadient1
        '
        Me.lblGadient1.BackColor = System.Drawing.Color.Orange
        Me.lblGadient1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGadient1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGadient1.ForeColor = System.Drawing.Color.Black
        Me.lblGadient1.Location = New System.Drawing.Point(132, 116)
        Me.lblGadient1.Name = "lblGadient1"
        Me.lblGadient1.Size = New System.Drawing.Size(27, 24)
        Me.lblGadient1.TabIndex = 867
        Me.lblGadient1.Tag = ""
        Me.lblGadient1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnDefaultColors
        '
        Me.btnDefaultColors.BackColor = System.Drawing.Color.Transparent
        Me.btnDefaultColors.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDefaultColors.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnDefaultColors.Image = CType(resources.GetObject("btnDefaultColors.Image"), System.Drawing.Image)
        Me.btnDefaultColors.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnDefaultColors.Location = New System.Drawing.Point(284, 40)
        Me.btnDefaultColors.Name = "btnDefaultColors"
        Me.btnDefaultColors.Size = New System.Drawing.Size(120, 44)
        Me.btnDefaultColors.TabIndex = 14
        Me.btnDefaultColors.Text = "&Reset to default colors"
        '
        'cbDraftDefault
        '
        Me.cbDraftDefault.BackColor = System.Drawing.Color.Transparent
        Me.cbDraftDefault.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.cbDraftDefault.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbDraftDefault.Location = New System.Drawing.Point(52, 356)
        Me.cbDraftDefault.Name = "cbDraftDefault"
        Me.cbDraftDefault.Size = New System.Drawing.Size(320, 28)
        Me.cbDraftDefault.TabIndex = 17
        Me.cbDraftDefault.Text = "Default new memory as draft"
        '
        'cbShowMemoryLogin
        '
        Me.cbShowMemoryLogin.BackColor = System.Drawing.Color.Transparent
        Me.cbShowMemoryLogin.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.cbShowMemoryLogin.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbShowMemoryLogin.Location = New System.Drawing.Point(52, 320)
        Me.cbShowMemoryLogin.Name = "cbShowMemoryLogin"
        Me.cbShowMemoryLogin.Size = New System.Drawing.Size(320, 28)
        Me.cbShowMemoryLogin.TabIndex = 16
        Me.cbShowMemoryLogin.Text = "Show Memory of the day on login"
        '
        'cbShowMemory
        '
        Me.cbShowMemory.BackColor = System.Drawing.Color.Transparent
        Me.cbShowMemory.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.cbShowMemory.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbShowMemory.Location = New System.Drawing.Point(52, 284)
        Me.cbShowMemory.Name = "cbShowMemory"
        Me.cbShowMemory.Size = New System.Drawing.Size(320, 28)
        Me.cbShowMemory.TabIndex = 15
        Me.cbShowMemory.Text = "Show Memory of the day"
        '
        'btnThree
        '
        Me.btnThree.BackColor = System.Drawing.Color.Transparent
        Me.btnThree.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnThree.Image = CType(resources.GetObject("btnThree.Image"), System.Drawing.Image)
        Me.btnThree.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnThree.Location = New System.Drawing.Point(248, 84)
        Me.btnThree.Name = "btnThree"
        Me.btnThree.Size = New System.Drawing.Size(24, 24)
        Me.btnThree.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(44, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 18)
        Me.Label2.TabIndex = 860
        Me.Label2.Text = "Memories"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudThree
        '
        Me.nudThree.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.nudThree.ForeColor = System.Drawing.Color.MidnightBlue
        Me.nudThree.Location = New System.Drawing.Point(148, 84)
        Me.nudThree.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudThree.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudThree.Name = "nudThree"
        Me.nudThree.Size = New System.Drawing.Size(64, 26)
        Me.nudThree.TabIndex = 5
        Me.nudThree.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnTwo
        '
        Me.btnTwo.BackColor = System.Drawing.Color.Transparent
        Me.btnTwo.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTwo.Image = CType(resources.GetObject("btnTwo.Image"), System.Drawing.Image)
        Me.btnTwo.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnTwo.Location = New System.Drawing.Point(248, 52)
        Me.btnTwo.Name = "btnTwo"
        Me.btnTwo.Size = New System.Drawing.Size(24, 24)
        Me.btnTwo.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(44, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 18)
        Me.Label1.TabIndex = 857
        Me.Label1.Text = "Memories"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudTwo
        '
        Me.nudTwo.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.nudTwo.ForeColor = System.Drawing.Color.MidnightBlue
        Me.nudTwo.Location = New System.Drawing.Point(148, 52)
        Me.nudTwo.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudTwo.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudTwo.Name = "nudTwo"
        Me.nudTwo.Size = New System.Drawing.Size(64, 26)
        Me.nudTwo.TabIndex = 3
        Me.nudTwo.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnOne
        '
        Me.btnOne.BackColor = System.Drawing.Color.Transparent
        Me.btnOne.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOne.Image = CType(resources.GetObject("btnOne.Image"), System.Drawing.Image)
        Me.btnOne.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnOne.Location = New System.Drawing.Point(248, 20)
        Me.btnOne.Name = "btnOne"
        Me.btnOne.Size = New System.Drawing.Size(24, 24)
        Me.btnOne.TabIndex = 2
        '
        'Label584
        '
        Me.Label584.BackColor = System.Drawing.Color.Transparent
        Me.Label584.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label584.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label584.Location = New System.Drawing.Point(44, 24)
        Me.Label584.Name = "Label584"
        Me.Label584.Size = New System.Drawing.Size(100, 18)
        Me.Label584.TabIndex = 854
        Me.Label584.Text = "Memories"
        Me.Label584.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblThree
        '
        Me.lblThree.BackColor = System.Drawing.Color.Orange
        Me.lblThree.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblThree.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThree.ForeColor = System.Drawing.Color.Black
        Me.lblThree.Location = New System.Drawing.Point(216, 84)
        Me.lblThree.Name = "lblThree"
        Me.lblThree.Size = New System.Drawing.Size(27, 24)
        Me.lblThree.TabIndex = 853
        Me.lblThree.Tag = ""
        Me.lblThree.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTwo
        '
        Me.lblTwo.BackColor = System.Drawing.Color.Orange
        Me.lblTwo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTwo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTwo.ForeColor = System.Drawing.Color.Black
        Me.lblTwo.Location = New System.Drawing.Point(216, 52)
        Me.lblTwo.Name = "lblTwo"
        Me.lblTwo.Size = New System.Drawing.Size(27, 24)
        Me.lblTwo.TabIndex = 852
        Me.lblTwo.Tag = ""
        Me.lblTwo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOne
        '
        Me.lblOne.BackColor = System.Drawing.Color.Orange
        Me.lblOne.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOne.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOne.ForeColor = System.Drawing.Color.Black
        Me.lblOne.Location = New System.Drawing.Point(216, 20)
        Me.lblOne.Name = "lblOne"
        Me.lblOne.Size = New System.Drawing.Size(27, 24)
        Me.lblOne.TabIndex = 851
        Me.lblOne.Tag = ""
        Me.lblOne.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nudOne
        '
        Me.nudOne.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.nudOne.ForeColor = System.Drawing.Color.MidnightBlue
        Me.nudOne.Location = New System.Drawing.Point(148, 20)
        Me.nudOne.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudOne.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudOne.Name = "nudOne"
        Me.nudOne.Size = New System.Drawing.Size(64, 26)
        Me.nudOne.TabIndex = 1
        Me.nudOne.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmbWordDictionary
        '
        Me.cmbWordDictionary.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.cmbWordDictionary.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cmbWordDictionary.Location = New System.Drawing.Point(240, 244)
        Me.cmbWordDictionary.Name = "cmbWordDictionary"
        Me.cmbWordDictionary.Size = New System.Drawing.Size(160, 26)
        Me.cmbWordDictionary.TabIndex = 891
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label11.Location = New System.Drawing.Point(36, 252)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(200, 18)
        Me.Label11.TabIndex = 892
        Me.Label11.Text = "Spell Check Dictionary"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmProperties
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(436, 490)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label6)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProperties"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Remember when properties"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.nudThree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTwo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudOne, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
