Partial Public Class frmCalanderView
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart12()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmCalanderView))
        Label559.TabIndex = 22
        Label559.Tag = "42"
        Label559.Text = "31"
        Label559.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label560.BackColor = System.Drawing.Color.Orange
        Label560.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label560.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label560.ForeColor = System.Drawing.Color.Black
        Label560.Location = New System.Drawing.Point(4, 102)
        Label560.Name = "Label560"
        Label560.Size = New System.Drawing.Size(27, 22)
        Label560.TabIndex = 21
        Label560.Tag = "41"
        Label560.Text = "31"
        Label560.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label561.BackColor = System.Drawing.Color.Orange
        Label561.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label561.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label561.ForeColor = System.Drawing.Color.Black
        Label561.Location = New System.Drawing.Point(166, 80)
        Label561.Name = "Label561"
        Label561.Size = New System.Drawing.Size(27, 22)
        Label561.TabIndex = 20
        Label561.Tag = "37"
        Label561.Text = "31"
        Label561.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label562.BackColor = System.Drawing.Color.Orange
        Label562.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label562.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label562.ForeColor = System.Drawing.Color.Black
        Label562.Location = New System.Drawing.Point(139, 80)
        Label562.Name = "Label562"
        Label562.Size = New System.Drawing.Size(27, 22)
        Label562.TabIndex = 19
        Label562.Tag = "36"
        Label562.Text = "31"
        Label562.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label563.BackColor = System.Drawing.Color.Orange
        Label563.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label563.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label563.ForeColor = System.Drawing.Color.Black
        Label563.Location = New System.Drawing.Point(112, 80)
        Label563.Name = "Label563"
        Label563.Size = New System.Drawing.Size(27, 22)
        Label563.TabIndex = 18
        Label563.Tag = "35"
        Label563.Text = "31"
        Label563.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label564.BackColor = System.Drawing.Color.Orange
        Label564.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label564.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label564.ForeColor = System.Drawing.Color.Black
        Label564.Location = New System.Drawing.Point(85, 80)
        Label564.Name = "Label564"
        Label564.Size = New System.Drawing.Size(27, 22)
        Label564.TabIndex = 17
        Label564.Tag = "34"
        Label564.Text = "31"
        Label564.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label565.BackColor = System.Drawing.Color.Orange
        Label565.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label565.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label565.ForeColor = System.Drawing.Color.Black
        Label565.Location = New System.Drawing.Point(58, 80)
        Label565.Name = "Label565"
        Label565.Size = New System.Drawing.Size(27, 22)
        Label565.TabIndex = 16
        Label565.Tag = "33"
        Label565.Text = "31"
        Label565.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label566.BackColor = System.Drawing.Color.Orange
        Label566.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label566.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label566.ForeColor = System.Drawing.Color.Black
        Label566.Location = New System.Drawing.Point(31, 80)
        Label566.Name = "Label566"
        Label566.Size = New System.Drawing.Size(27, 22)
        Label566.TabIndex = 15
        Label566.Tag = "32"
        Label566.Text = "31"
        Label566.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label567.BackColor = System.Drawing.Color.Orange
        Label567.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label567.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label567.ForeColor = System.Drawing.Color.Black
        Label567.Location = New System.Drawing.Point(4, 80)
        Label567.Name = "Label567"
        Label567.Size = New System.Drawing.Size(27, 22)
        Label567.TabIndex = 14
        Label567.Tag = "31"
        Label567.Text = "31"
        Label567.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label568.BackColor = System.Drawing.Color.Orange
        Label568.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label568.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label568.ForeColor = System.Drawing.Color.Black
        Label568.Location = New System.Drawing.Point(166, 58)
        Label568.Name = "Label568"
        Label568.Size = New System.Drawing.Size(27, 22)
        Label568.TabIndex = 13
        Label568.Tag = "27"
        Label568.Text = "31"
        Label568.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label569.BackColor = System.Drawing.Color.Orange
        Label569.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label569.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label569.ForeColor = System.Drawing.Color.Black
        Label569.Location = New System.Drawing.Point(139, 58)
        Label569.Name = "Label569"
        Label569.Size = New System.Drawing.Size(27, 22)
        Label569.TabIndex = 12
        Label569.Tag = "26"
        Label569.Text = "31"
        Label569.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label570.BackColor = System.Drawing.Color.Orange
        Label570.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label570.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label570.ForeColor = System.Drawing.Color.Black
        Label570.Location = New System.Drawing.Point(112, 58)
        Label570.Name = "Label570"
        Label570.Size = New System.Drawing.Size(27, 22)
        Label570.TabIndex = 11
        Label570.Tag = "25"
        Label570.Text = "31"
        Label570.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label571.BackColor = System.Drawing.Color.Orange
        Label571.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label571.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label571.ForeColor = System.Drawing.Color.Black
        Label571.Location = New System.Drawing.Point(85, 58)
        Label571.Name = "Label571"
        Label571.Size = New System.Drawing.Size(27, 22)
        Label571.TabIndex = 10
        Label571.Tag = "24"
        Label571.Text = "31"
        Label571.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label572.BackColor = System.Drawing.Color.Orange
        Label572.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label572.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label572.ForeColor = System.Drawing.Color.Black
        Label572.Location = New System.Drawing.Point(58, 58)
        Label572.Name = "Label572"
        Label572.Size = New System.Drawing.Size(27, 22)
        Label572.TabIndex = 9
        Label572.Tag = "23"
        Label572.Text = "31"
        Label572.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label573.BackColor = System.Drawing.Color.Orange
        Label573.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label573.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label573.ForeColor = System.Drawing.Color.Black
        Label573.Location = New System.Drawing.Point(31, 58)
        Label573.Name = "Label573"
        Label573.Size = New System.Drawing.Size(27, 22)
        Label573.TabIndex = 8
        Label573.Tag = "22"
        Label573.Text = "31"
        Label573.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label574.BackColor = System.Drawing.Color.Orange
        Label574.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label574.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label574.ForeColor = System.Drawing.Color.Black
        Label574.Location = New System.Drawing.Point(4, 58)
        Label574.Name = "Label574"
        Label574.Size = New System.Drawing.Size(27, 22)
        Label574.TabIndex = 7
        Label574.Tag = "21"
        Label574.Text = "31"
        Label574.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label575.BackColor = System.Drawing.Color.Orange
        Label575.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label575.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label575.ForeColor = System.Drawing.Color.Black
        Label575.Location = New System.Drawing.Point(166, 36)
        Label575.Name = "Label575"
        Label575.Size = New System.Drawing.Size(27, 22)
        Label575.TabIndex = 6
        Label575.Tag = "17"
        Label575.Text = "31"
        Label575.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label576.BackColor = System.Drawing.Color.Orange
        Label576.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label576.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label576.ForeColor = System.Drawing.Color.Black
        Label576.Location = New System.Drawing.Point(139, 36)
        Label576.Name = "Label576"
        Label576.Size = New System.Drawing.Size(27, 22)
        Label576.TabIndex = 5
        Label576.Tag = "16"
        Label576.Text = "31"
        Label576.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label577.BackColor = System.Drawing.Color.Orange
        Label577.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label577.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label577.ForeColor = System.Drawing.Color.Black
        Label577.Location = New System.Drawing.Point(112, 36)
        Label577.Name = "Label577"
        Label577.Size = New System.Drawing.Size(27, 22)
        Label577.TabIndex = 4
        Label577.Tag = "15"
        Label577.Text = "31"
        Label577.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label578.BackColor = System.Drawing.Color.Orange
        Label578.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label578.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label578.ForeColor = System.Drawing.Color.Black
        Label578.Location = New System.Drawing.Point(85, 36)
        Label578.Name = "Label578"
        Label578.Size = New System.Drawing.Size(27, 22)
        Label578.TabIndex = 3
        Label578.Tag = "14"
        Label578.Text = "31"
        Label578.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label579.BackColor = System.Drawing.Color.Orange
        Label579.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label579.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label579.ForeColor = System.Drawing.Color.Black
        Label579.Location = New System.Drawing.Point(58, 36)
        Label579.Name = "Label579"
        Label579.Size = New System.Drawing.Size(27, 22)
        Label579.TabIndex = 2
        Label579.Tag = "13"
        Label579.Text = "31"
        Label579.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label580.BackColor = System.Drawing.Color.Orange
        Label580.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label580.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label580.ForeColor = System.Drawing.Color.Black
        Label580.Location = New System.Drawing.Point(31, 36)
        Label580.Name = "Label580"
        Label580.Size = New System.Drawing.Size(27, 22)
        Label580.TabIndex = 1
        Label580.Tag = "12"
        Label580.Text = "31"
        Label580.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label581.BackColor = System.Drawing.Color.Orange
        Label581.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label581.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label581.ForeColor = System.Drawing.Color.Black
        Label581.Location = New System.Drawing.Point(4, 36)
        Label581.Name = "Label581"
        Label581.Size = New System.Drawing.Size(27, 22)
        Label581.TabIndex = 0
        Label581.Tag = "11"
        Label581.Text = "31"
        Label581.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        Me.MenuItem1.Index = 0
        Me.MenuItem1.Shortcut = System.Windows.Forms.Shortcut.F1
        Me.MenuItem1.Text = "&Help"
        Me.MenuItem1.Visible = False
        Me.AllowDrop = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 18)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(794, 568)
        Me.ContextMenu = Me.ContextMenu1
        Me.Controls.Add(Me.grpDecember)
        Me.Controls.Add(Me.grpNovember)
        Me.Controls.Add(Me.grpOctober)
        Me.Controls.Add(Me.grpSeptember)
        Me.Controls.Add(Me.grpAugust)
        Me.Controls.Add(Me.grpJuly)
        Me.Controls.Add(Me.grpJune)
        Me.Controls.Add(Me.grpMay)
        Me.Controls.Add(Me.grpApril)
        Me.Controls.Add(Me.grpMarch)
        Me.Controls.Add(Me.grpFebruary)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.grpJanuary)
        Me.Font = New System.Drawing.Font("Maiandra GD", 11.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCalanderView"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calendar View"
        Me.grpJanuary.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.nudYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFebruary.ResumeLayout(False)
        Me.grpApril.ResumeLayout(False)
        Me.grpMarch.ResumeLayout(False)
        Me.grpAugust.ResumeLayout(False)
        Me.grpJuly.ResumeLayout(False)
        Me.grpJune.ResumeLayout(False)
        Me.grpMay.ResumeLayout(False)
        Me.grpDecember.ResumeLayout(False)
        Me.grpNovember.ResumeLayout(False)
        Me.grpOctober.ResumeLayout(False)
        Me.grpSeptember.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
