Partial Class frmSearch
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSubject As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtInfo As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents dgMemory As MyDataGrid.RowSelectGrid
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents cbDataSearch As System.Windows.Forms.CheckBox
    Friend WithEvents rbNoDraft As System.Windows.Forms.RadioButton
    Friend WithEvents rbDraft As System.Windows.Forms.RadioButton
    Friend WithEvents rbAll As System.Windows.Forms.RadioButton
    Friend WithEvents btnStartDate As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnEndDate As System.Windows.Forms.Button
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents txtStartDate As System.Windows.Forms.Label
    Friend WithEvents txtEndDate As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSearch))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtEndDate = New System.Windows.Forms.Label()
        Me.txtStartDate = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnEndDate = New System.Windows.Forms.Button()
        Me.cbDataSearch = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnStartDate = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbNoDraft = New System.Windows.Forms.RadioButton()
        Me.rbDraft = New System.Windows.Forms.RadioButton()
        Me.rbAll = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtInfo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSubject = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.dgMemory = New MyDataGrid.RowSelectGrid()
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dgMemory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtInfo)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtSubject)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(692, 132)
        Me.Panel1.TabIndex = 178
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.txtEndDate)
        Me.GroupBox2.Controls.Add(Me.txtStartDate)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.btnEndDate)
        Me.GroupBox2.Controls.Add(Me.cbDataSearch)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.btnStartDate)
        Me.GroupBox2.Location = New System.Drawing.Point(496, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(188, 100)
        Me.GroupBox2.TabIndex = 187
        Me.GroupBox2.TabStop = False
        '
        'txtEndDate
        '
        Me.txtEndDate.BackColor = System.Drawing.Color.Transparent
        Me.txtEndDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEndDate.Font = New System.Drawing.Font("Verdana", 11.25!)
        Me.txtEndDate.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtEndDate.Location = New System.Drawing.Point(52, 44)
        Me.txtEndDate.Name = "txtEndDate"
        Me.txtEndDate.Size = New System.Drawing.Size(108, 24)
        Me.txtEndDate.TabIndex = 192
        Me.txtEndDate.Text = "Date"
        Me.txtEndDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtStartDate
        '
        Me.txtStartDate.BackColor = System.Drawing.Color.Transparent
        Me.txtStartDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtStartDate.Font = New System.Drawing.Font("Verdana", 11.25!)
        Me.txtStartDate.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtStartDate.Location = New System.Drawing.Point(52, 16)
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Size = New System.Drawing.Size(108, 24)
        Me.txtStartDate.TabIndex = 191
        Me.txtStartDate.Text = "Date"
        Me.txtStartDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 11.25!)
        Me.Label6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Location = New System.Drawing.Point(4, 48)
        Me.Label6.Name = "Label6"
        ' Start and End are 18 high, not 16: Mono's Label draws nothing when its line is taller than the label.
        Me.Label6.Size = New System.Drawing.Size(44, 18)
        Me.Label6.TabIndex = 190
        Me.Label6.Text = "End"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnEndDate
        '
        Me.btnEndDate.BackColor = System.Drawing.Color.Transparent
        Me.btnEndDate.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEndDate.Image = CType(resources.GetObject("btnEndDate.Image"), System.Drawing.Image)
        Me.btnEndDate.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnEndDate.Location = New System.Drawing.Point(160, 44)
        Me.btnEndDate.Name = "btnEndDate"
        Me.btnEndDate.Size = New System.Drawing.Size(24, 24)
        Me.btnEndDate.TabIndex = 6
        '
        'cbDataSearch
        '
        Me.cbDataSearch.BackColor = System.Drawing.Color.Transparent
        Me.cbDataSearch.Font = New System.Drawing.Font("Verdana", 11.25!)
        Me.cbDataSearch.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbDataSearch.Location = New System.Drawing.Point(24, 76)
        Me.cbDataSearch.Name = "cbDataSearch"
        Me.cbDataSearch.Size = New System.Drawing.Size(144, 20)
        Me.cbDataSearch.TabIndex = 7
        Me.cbDataSearch.Text = "Search by Date"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 11.25!)
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(4, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 18)
        Me.Label1.TabIndex = 180
        Me.Label1.Text = "Start"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnStartDate
        '
        Me.btnStartDate.BackColor = System.Drawing.Color.Transparent
        Me.btnStartDate.Font = New System.Drawing.Font("Maiandra GD", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartDate.Image = CType(resources.GetObject("btnStartDate.Image"), System.Drawing.Image)
        Me.btnStartDate.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnStartDate.Location = New System.Drawing.Point(160, 16)
        Me.btnStartDate.Name = "btnStartDate"
        Me.btnStartDate.Size = New System.Drawing.Size(24, 24)
        Me.btnStartDate.TabIndex = 5
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.rbNoDraft)
        Me.GroupBox1.Controls.Add(Me.rbDraft)
        Me.GroupBox1.Controls.Add(Me.rbAll)
        Me.GroupBox1.Location = New System.Drawing.Point(344, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(152, 100)
        Me.GroupBox1.TabIndex = 185
        Me.GroupBox1.TabStop = False
        '
        'rbNoDraft
        '
        Me.rbNoDraft.Font = New System.Drawing.Font("Verdana", 11.25!)
        Me.rbNoDraft.ForeColor = System.Drawing.Color.MidnightBlue
        Me.rbNoDraft.Location = New System.Drawing.Point(8, 72)
        Me.rbNoDraft.Name = "rbNoDraft"
        Me.rbNoDraft.Size = New System.Drawing.Size(136, 20)
        Me.rbNoDraft.TabIndex = 4
        Me.rbNoDraft.Text = "Non-draft only"
        '
        'rbDraft
        '
        Me.rbDraft.Font = New System.Drawing.Font("Verdana", 11.25!)
        Me.rbDraft.ForeColor = System.Drawing.Color.MidnightBlue
        Me.rbDraft.Location = New System.Drawing.Point(8, 44)
        Me.rbDraft.Name = "rbDraft"
        Me.rbDraft.Size = New System.Drawing.Size(136, 20)
        Me.rbDraft.TabIndex = 3
        Me.rbDraft.Text = "Drafts only"
        '
        'rbAll
        '
        Me.rbAll.Checked = True
        Me.rbAll.Font = New System.Drawing.Font("Verdana", 11.25!)
        Me.rbAll.ForeColor = System.Drawing.Color.MidnightBlue
        Me.rbAll.Location = New System.Drawing.Point(8, 16)
        Me.rbAll.Name = "rbAll"
        Me.rbAll.Size = New System.Drawing.Size(136, 20)
        Me.rbAll.TabIndex = 2
        Me.rbAll.TabStop = True
        Me.rbAll.Text = "All memories"
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label5.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(0, 108)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(688, 20)
        Me.Label5.TabIndex = 183
        Me.Label5.Text = "Search Results"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(92, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(212, 28)
        Me.Label4.TabIndex = 182
        Me.Label4.Text = "Key words to search on"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(4, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 28)
        Me.Label3.TabIndex = 181
        Me.Label3.Text = "Memory:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtInfo
        '
        Me.txtInfo.Font = New System.Drawing.Font("Verdana", 11.25!)
        Me.txtInfo.Location = New System.Drawing.Point(92, 72)
        Me.txtInfo.MaxLength = 255
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.Size = New System.Drawing.Size(208, 26)
        Me.txtInfo.TabIndex = 1
        Me.txtInfo.Text = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 28)
        Me.Label2.TabIndex = 179
        Me.Label2.Text = "Title:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSubject
        '
        Me.txtSubject.Font = New System.Drawing.Font("Verdana", 11.25!)
        Me.txtSubject.Location = New System.Drawing.Point(92, 40)
        Me.txtSubject.MaxLength = 255
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(208, 26)
        Me.txtSubject.TabIndex = 0
        Me.txtSubject.Text = ""
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnCancel)
        Me.Panel2.Controls.Add(Me.btnOK)
        Me.Panel2.Controls.Add(Me.btnFind)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 418)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(692, 48)
        Me.Panel2.TabIndex = 182
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancel.Location = New System.Drawing.Point(424, 8)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(116, 32)
        Me.btnCancel.TabIndex = 10
        Me.btnCancel.Text = "  &Cancel"
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.Color.Transparent
        Me.btnOK.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnOK.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOK.Location = New System.Drawing.Point(288, 8)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(116, 32)
        Me.btnOK.TabIndex = 9
        Me.btnOK.Text = " &OK"
        '
        'btnFind
        '
        Me.btnFind.BackColor = System.Drawing.Color.Transparent
        Me.btnFind.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnFind.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnFind.Image = CType(resources.GetObject("btnFind.Image"), System.Drawing.Image)
        Me.btnFind.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFind.Location = New System.Drawing.Point(152, 8)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(116, 32)
        Me.btnFind.TabIndex = 8
        Me.btnFind.Text = "   Search"
        '
        'dgMemory
        '
        Me.dgMemory.DataMember = ""
        Me.dgMemory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgMemory.Font = New System.Drawing.Font("Verdana", 11.25!)
        Me.dgMemory.ForeColor = System.Drawing.Color.MidnightBlue
        Me.dgMemory.GridLineColor = System.Drawing.Color.Transparent
        Me.dgMemory.HeaderForeColor = System.Drawing.Color.MidnightBlue
        Me.dgMemory.Location = New System.Drawing.Point(0, 132)
        Me.dgMemory.Name = "dgMemory"
        Me.dgMemory.ReadOnly = True
        Me.dgMemory.Size = New System.Drawing.Size(692, 286)
        Me.dgMemory.TabIndex = 183
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.Shortcut = System.Windows.Forms.Shortcut.F1
        Me.MenuItem1.Text = "&Help"
        Me.MenuItem1.Visible = False
        '
        'frmSearch
        '
        Me.AcceptButton = Me.btnFind
        Me.AllowDrop = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 18)
        Me.ClientSize = New System.Drawing.Size(692, 466)
        Me.ContextMenu = Me.ContextMenu1
        Me.Controls.Add(Me.dgMemory)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Maiandra GD", 11.25!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSearch"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Find Memory"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.dgMemory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
