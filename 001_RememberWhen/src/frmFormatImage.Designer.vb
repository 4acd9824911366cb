Partial Class frmFormatImage
  Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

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

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmFormatImage))
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
    Me.MenuItem1 = New System.Windows.Forms.MenuItem()
    Me.btnCancel = New System.Windows.Forms.Button()
    Me.Panel1.SuspendLayout()
    Me.SuspendLayout()
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.Transparent
    Me.Panel1.Controls.Add(Me.btnCancel)
    Me.Panel1.Controls.Add(Me.ProgressBar1)
    Me.Panel1.Controls.Add(Me.Label3)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel1.Location = New System.Drawing.Point(0, 0)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(462, 112)
    Me.Panel1.TabIndex = 6
    '
    'ProgressBar1
    '
    Me.ProgressBar1.Location = New System.Drawing.Point(0, 36)
    Me.ProgressBar1.Name = "ProgressBar1"
    Me.ProgressBar1.Size = New System.Drawing.Size(474, 36)
    Me.ProgressBar1.Step = 1
    Me.ProgressBar1.TabIndex = 14
    '
    'Label3
    '
    Me.Label3.BackColor = System.Drawing.Color.Transparent
    Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
    Me.Label3.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
    Me.Label3.Location = New System.Drawing.Point(0, 0)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(462, 36)
    Me.Label3.TabIndex = 13
    Me.Label3.Text = "Formatting Image"
    Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
    'btnCancel
    '
    Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnCancel.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold)
    Me.btnCancel.ForeColor = System.Drawing.Color.MidnightBlue
    Me.btnCancel.Location = New System.Drawing.Point(180, 76)
    Me.btnCancel.Name = "btnCancel"
    Me.btnCancel.Size = New System.Drawing.Size(104, 32)
    Me.btnCancel.TabIndex = 15
    Me.btnCancel.Text = "&Cancel"
    '
    'frmFormatImage
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(7, 18)
    Me.ClientSize = New System.Drawing.Size(462, 112)
    Me.ContextMenu = Me.ContextMenu1
    Me.Controls.Add(Me.Panel1)
    Me.Font = New System.Drawing.Font("Maiandra GD", 11.25!)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmFormatImage"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Formatting Image"
    Me.Panel1.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub

#End Region

  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
  Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
  Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
  Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
