Partial Class frmLog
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmLog))
    Me.ListViewLog = New System.Windows.Forms.ListView
    Me.ColumnHeaderStart = New System.Windows.Forms.ColumnHeader
    Me.ColumnHeaderStop = New System.Windows.Forms.ColumnHeader
    Me.ColumnHeaderTime = New System.Windows.Forms.ColumnHeader
    Me.GroupBox2 = New System.Windows.Forms.GroupBox
    Me.lblTimeSpent = New System.Windows.Forms.Label
    Me.lblAllTimesStarted = New System.Windows.Forms.Label
    Me.Label7 = New System.Windows.Forms.Label
    Me.Label8 = New System.Windows.Forms.Label
    Me.btnClearLog = New System.Windows.Forms.Button
    Me.btnClose = New System.Windows.Forms.Button
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.GroupBox2.SuspendLayout()
    Me.SuspendLayout()
    '
    'ListViewLog
    '
    Me.ListViewLog.AccessibleDescription = resources.GetString("ListViewLog.AccessibleDescription")
    Me.ListViewLog.AccessibleName = resources.GetString("ListViewLog.AccessibleName")
    Me.ListViewLog.Alignment = CType(resources.GetObject("ListViewLog.Alignment"), System.Windows.Forms.ListViewAlignment)
    Me.ListViewLog.Anchor = CType(resources.GetObject("ListViewLog.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.ListViewLog.BackgroundImage = CType(resources.GetObject("ListViewLog.BackgroundImage"), System.Drawing.Image)
    Me.ListViewLog.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ListViewLog.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeaderStart, Me.ColumnHeaderStop, Me.ColumnHeaderTime})
    Me.ListViewLog.Dock = CType(resources.GetObject("ListViewLog.Dock"), System.Windows.Forms.DockStyle)
    Me.ListViewLog.Enabled = CType(resources.GetObject("ListViewLog.Enabled"), Boolean)
    Me.ListViewLog.Font = CType(resources.GetObject("ListViewLog.Font"), System.Drawing.Font)
    Me.ListViewLog.FullRowSelect = True
    Me.ListViewLog.GridLines = True
    Me.ListViewLog.ImeMode = CType(resources.GetObject("ListViewLog.ImeMode"), System.Windows.Forms.ImeMode)
    Me.ListViewLog.LabelWrap = CType(resources.GetObject("ListViewLog.LabelWrap"), Boolean)
    Me.ListViewLog.Location = CType(resources.GetObject("ListViewLog.Location"), System.Drawing.Point)
    Me.ListViewLog.MultiSelect = False
    Me.ListViewLog.Name = "ListViewLog"
    Me.ListViewLog.RightToLeft = CType(resources.GetObject("ListViewLog.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.ListViewLog.Size = CType(resources.GetObject("ListViewLog.Size"), System.Drawing.Size)
    Me.ListViewLog.TabIndex = CType(resources.GetObject("ListViewLog.TabIndex"), Integer)
    Me.ListViewLog.Text = resources.GetString("ListViewLog.Text")
    Me.ToolTip1.SetToolTip(Me.ListViewLog, resources.GetString("ListViewLog.ToolTip"))
    Me.ListViewLog.View = System.Windows.Forms.View.Details
    Me.ListViewLog.Visible = CType(resources.GetObject("ListViewLog.Visible"), Boolean)
    '
    'ColumnHeaderStart
    '
    Me.ColumnHeaderStart.Text = resources.GetString("ColumnHeaderStart.Text")
    Me.ColumnHeaderStart.TextAlign = CType(resources.GetObject("ColumnHeaderStart.TextAlign"), System.Windows.Forms.HorizontalAlignment)
    Me.ColumnHeaderStart.Width = CType(resources.GetObject("ColumnHeaderStart.Width"), Integer)
    '
    'ColumnHeaderStop
    '
    Me.ColumnHeaderStop.Text = resources.GetString("ColumnHeaderStop.Text")
    Me.ColumnHeaderStop.TextAlign = CType(resources.GetObject("ColumnHeaderStop.TextAlign"), System.Windows.Forms.HorizontalAlignment)
    Me.ColumnHeaderStop.Width = CType(resources.GetObject("ColumnHeaderStop.Width"), Integer)
    '
    'ColumnHeaderTime
    '
    Me.ColumnHeaderTime.Text = resources.GetString("ColumnHeaderTime.Text")
    Me.ColumnHeaderTime.TextAlign = CType(resources.GetObject("ColumnHeaderTime.TextAlign"), System.Windows.Forms.HorizontalAlignment)
    Me.ColumnHeaderTime.Width = CType(resources.GetObject("ColumnHeaderTime.Width"), Integer)
    '
    'GroupBox2
    '
    Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
    Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
    Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
    Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblTimeSpent, Me.lblAllTimesStarted, Me.Label7, Me.Label8})
    Me.GroupBox2.Dock = CType(resources.GetObject("GroupBox2.Dock"), System.Windows.Forms.DockStyle)
    Me.GroupBox2.Enabled = CType(resources.GetObject("GroupBox2.Enabled"), Boolean)
    Me.GroupBox2.Font = CType(resources.GetObject("GroupBox2.Font"), System.Drawing.Font)
    Me.GroupBox2.ImeMode = CType(resources.GetObject("GroupBox2.ImeMode"), System.Windows.Forms.ImeMode)
    Me.GroupBox2.Location = CType(resources.GetObject("GroupBox2.Location"), System.Drawing.Point)
    Me.GroupBox2.Name = "GroupBox2"
    Me.GroupBox2.RightToLeft = CType(resources.GetObject("GroupBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.GroupBox2.Size = CType(resources.GetObject("GroupBox2.Size"), System.Drawing.Size)
    Me.GroupBox2.TabIndex = CType(resources.GetObject("GroupBox2.TabIndex"), Integer)
    Me.GroupBox2.TabStop = False
    Me.GroupBox2.Text = resources.GetString("GroupBox2.Text")
    Me.ToolTip1.SetToolTip(Me.GroupBox2, resources.GetString("GroupBox2.ToolTip"))
    Me.GroupBox2.Visible = CType(resources.GetObject("GroupBox2.Visible"), Boolean)
    '
    'lblTimeSpent
    '
    Me.lblTimeSpent.AccessibleDescription = resources.GetString("lblTimeSpent.AccessibleDescription")
    Me.lblTimeSpent.AccessibleName = resources.GetString("lblTimeSpent.AccessibleName")
    Me.lblTimeSpent.Anchor = CType(resources.GetObject("lblTimeSpent.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.lblTimeSpent.AutoSize = CType(resources.GetObject("lblTimeSpent.AutoSize"), Boolean)
    Me.lblTimeSpent.BackColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.lblTimeSpent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblTimeSpent.Dock = CType(resources.GetObject("lblTimeSpent.Dock"), System.Windows.Forms.DockStyle)
    Me.lblTimeSpent.Enabled = CType(resources.GetObject("lblTimeSpent.Enabled"), Boolean)
    Me.lblTimeSpent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.lblTimeSpent.Font = CType(resources.GetObject("lblTimeSpent.Font"), System.Drawing.Font)
    Me.lblTimeSpent.Image = CType(resources.GetObject("lblTimeSpent.Image"), System.Drawing.Image)
    Me.lblTimeSpent.ImageAlign = CType(resources.GetObject("lblTimeSpent.ImageAlign"), System.Drawing.ContentAlignment)
    Me.lblTimeSpent.ImageIndex = CType(resources.GetObject("lblTimeSpent.ImageIndex"), Integer)
    Me.lblTimeSpent.ImeMode = CType(resources.GetObject("lblTimeSpent.ImeMode"), System.Windows.Forms.ImeMode)
    Me.lblTimeSpent.Location = CType(resources.GetObject("lblTimeSpent.Location"), System.Drawing.Point)
    Me.lblTimeSpent.Name = "lblTimeSpent"
    Me.lblTimeSpent.RightToLeft = CType(resources.GetObject("lblTimeSpent.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.lblTimeSpent.Size = CType(resources.GetObject("lblTimeSpent.Size"), System.Drawing.Size)
    Me.lblTimeSpent.TabIndex = CType(resources.GetObject("lblTimeSpent.TabIndex"), Integer)
    Me.lblTimeSpent.Text = resources.GetString("lblTimeSpent.Text")
    Me.lblTimeSpent.TextAlign = CType(resources.GetObject("lblTimeSpent.TextAlign"), System.Drawing.ContentAlignment)
    Me.ToolTip1.SetToolTip(Me.lblTimeSpent, resources.GetString("lblTimeSpent.ToolTip"))
    Me.lblTimeSpent.Visible = CType(resources.GetObject("lblTimeSpent.Visible"), Boolean)
    '
    'lblAllTimesStarted
    '
    Me.lblAllTimesStarted.AccessibleDescription = resources.GetString("lblAllTimesStarted.AccessibleDescription")
    Me.lblAllTimesStarted.AccessibleName = resources.GetString("lblAllTimesStarted.AccessibleName")
    Me.lblAllTimesStarted.Anchor = CType(resources.GetObject("lblAllTimesStarted.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.lblAllTimesStarted.AutoSize = CType(resources.GetObject("lblAllTimesStarted.AutoSize"), Boolean)
    Me.lblAllTimesStarted.BackColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.lblAllTimesStarted.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblAllTimesStarted.Dock = CType(resources.GetObject("lblAllTimesStarted.Dock"), System.Windows.Forms.DockStyle)
    Me.lblAllTimesStarted.Enabled = CType(resources.GetObject("lblAllTimesStarted.Enabled"), Boolean)
    Me.lblAllTimesStarted.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.lblAllTimesStarted.Font = CType(resources.GetObject("lblAllTimesStarted.Font"), System.Drawing.Font)
    Me.lblAllTimesStarted.Image = CType(resources.GetObject("lblAllTimesStarted.Image"), System.Drawing.Image)
    Me.lblAllTimesStarted.ImageAlign = CType(resources.GetObject("lblAllTimesStarted.ImageAlign"), System.Drawing.ContentAlignment)
    Me.lblAllTimesStarted.ImageIndex = CType(resources.GetObject("lblAllTimesStarted.ImageIndex"), Integer)
    Me.lblAllTimesStarted.ImeMode = CType(resources.GetObject("lblAllTimesStarted.ImeMode"), System.Windows.Forms.ImeMode)
    Me.lblAllTimesStarted.Location = CType(resources.GetObject("lblAllTimesStarted.Location"), System.Drawing.Point)
    Me.lblAllTimesStarted.Name = "lblAllTimesStarted"
    Me.lblAllTimesStarted.RightToLeft = CType(resources.GetObject("lblAllTimesStarted.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.lblAllTimesStarted.Size = CType(resources.GetObject("lblAllTimesStarted.Size"), System.Drawing.Size)
    Me.lblAllTimesStarted.TabIndex = CType(resources.GetObject("lblAllTimesStarted.TabIndex"), Integer)
    Me.lblAllTimesStarted.Text = resources.GetString("lblAllTimesStarted.Text")
    Me.lblAllTimesStarted.TextAlign = CType(resources.GetObject("lblAllTimesStarted.TextAlign"), System.Drawing.ContentAlignment)
    Me.ToolTip1.SetToolTip(Me.lblAllTimesStarted, resources.GetString("lblAllTimesStarted.ToolTip"))
    Me.lblAllTimesStarted.Visible = CType(resources.GetObject("lblAllTimesStarted.Visible"), Boolean)
    '
    'Label7
    '
    Me.Label7.AccessibleDescription = resources.GetString("Label7.AccessibleDescription")
    Me.Label7.AccessibleName = resources.GetString("Label7.AccessibleName")
    Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
    Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
    Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
    Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
    Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
    Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
    Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
    Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
    Me.Label7.Name = "Label7"
    Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
    Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
    Me.Label7.Text = resources.GetString("Label7.Text")
    Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
    Me.ToolTip1.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
    Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
    '
    'Label8
    '
    Me.Label8.AccessibleDescription = resources.GetString("Label8.AccessibleDescription")
    Me.Label8.AccessibleName = resources.GetString("Label8.AccessibleName")
    Me.Label8.Anchor = CType(resources.GetObject("Label8.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.Label8.AutoSize = CType(resources.GetObject("Label8.AutoSize"), Boolean)
    Me.Label8.Dock = CType(resources.GetObject("Label8.Dock"), System.Windows.Forms.DockStyle)
    Me.Label8.Enabled = CType(resources.GetObject("Label8.Enabled"), Boolean)
    Me.Label8.Font = CType(resources.GetObject("Label8.Font"), System.Drawing.Font)
    Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
    Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
    Me.Label8.ImageIndex = CType(resources.GetObject("Label8.ImageIndex"), Integer)
    Me.Label8.ImeMode = CType(resources.GetObject("Label8.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
    Me.Label8.Name = "Label8"
    Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
    Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
    Me.Label8.Text = resources.GetString("Label8.Text")
    Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
    Me.ToolTip1.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
    Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
    '
    'btnClearLog
    '
    Me.btnClearLog.AccessibleDescription = resources.GetString("btnClearLog.AccessibleDescription")
    Me.btnClearLog.AccessibleName = resources.GetString("btnClearLog.AccessibleName")
    Me.btnClearLog.Anchor = CType(resources.GetObject("btnClearLog.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.btnClearLog.BackColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.btnClearLog.BackgroundImage = CType(resources.GetObject("btnClearLog.BackgroundImage"), System.Drawing.Image)
    Me.btnClearLog.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnClearLog.Dock = CType(resources.GetObject("btnClearLog.Dock"), System.Windows.Forms.DockStyle)
    Me.btnClearLog.Enabled = CType(resources.GetObject("btnClearLog.Enabled"), Boolean)
    Me.btnClearLog.FlatStyle = CType(resources.GetObject("btnClearLog.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.btnClearLog.Font = CType(resources.GetObject("btnClearLog.Font"), System.Drawing.Font)
    Me.btnClearLog.Image = CType(resources.GetObject("btnClearLog.Image"), System.Drawing.Image)
    Me.btnClearLog.ImageAlign = CType(resources.GetObject("btnClearLog.ImageAlign"), System.Drawing.ContentAlignment)
    Me.btnClearLog.ImageIndex = CType(resources.GetObject("btnClearLog.ImageIndex"), Integer)
    Me.btnClearLog.ImeMode = CType(resources.GetObject("btnClearLog.ImeMode"), System.Windows.Forms.ImeMode)
    Me.btnClearLog.Location = CType(resources.GetObject("btnClearLog.Location"), System.Drawing.Point)
    Me.btnClearLog.Name = "btnClearLog"
    Me.btnClearLog.RightToLeft = CType(resources.GetObject("btnClearLog.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.btnClearLog.Size = CType(resources.GetObject("btnClearLog.Size"), System.Drawing.Size)
    Me.btnClearLog.TabIndex = CType(resources.GetObject("btnClearLog.TabIndex"), Integer)
    Me.btnClearLog.Text = resources.GetString("btnClearLog.Text")
    Me.btnClearLog.TextAlign = CType(resources.GetObject("btnClearLog.TextAlign"), System.Drawing.ContentAlignment)
    Me.ToolTip1.SetToolTip(Me.btnClearLog, resources.GetString("btnClearLog.ToolTip"))
    Me.btnClearLog.Visible = CType(resources.GetObject("btnClearLog.Visible"), Boolean)
    '
    'btnClose
    '
    Me.btnClose.AccessibleDescription = resources.GetString("btnClose.AccessibleDescription")
    Me.btnClose.AccessibleName = resources.GetString("btnClose.AccessibleName")
    Me.btnClose.Anchor = CType(resources.GetObject("btnClose.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.btnClose.BackColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
    Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnClose.Dock = CType(resources.GetObject("btnClose.Dock"), System.Windows.Forms.DockStyle)
    Me.btnClose.Enabled = CType(resources.GetObject("btnClose.Enabled"), Boolean)
    Me.btnClose.FlatStyle = CType(resources.GetObject("btnClose.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.btnClose.Font = CType(resources.GetObject("btnClose.Font"), System.Drawing.Font)
    Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
    Me.btnClose.ImageAlign = CType(resources.GetObject("btnClose.ImageAlign"), System.Drawing.ContentAlignment)
    Me.btnClose.ImageIndex = CType(resources.GetObject("btnClose.ImageIndex"), Integer)
    Me.btnClose.ImeMode = CType(resources.GetObject("btnClose.ImeMode"), System.Windows.Forms.ImeMode)
    Me.btnClose.Location = CType(resources.GetObject("btnClose.Location"), System.Drawing.Point)
    Me.btnClose.Name = "btnClose"
    Me.btnClose.RightToLeft = CType(resources.GetObject("btnClose.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.btnClose.Size = CType(resources.GetObject("btnClose.Size"), System.Drawing.Size)
    Me.btnClose.TabIndex = CType(resources.GetObject("btnClose.TabIndex"), Integer)
    Me.btnClose.Text = resources.GetString("btnClose.Text")
    Me.btnClose.TextAlign = CType(resources.GetObject("btnClose.TextAlign"), System.Drawing.ContentAlignment)
    Me.ToolTip1.SetToolTip(Me.btnClose, resources.GetString("btnClose.ToolTip"))
    Me.btnClose.Visible = CType(resources.GetObject("btnClose.Visible"), Boolean)
    '
    'frmLog
    '
    Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
    Me.AccessibleName = resources.GetString("$this.AccessibleName")
    Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
    Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
    Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
    Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
    Me.BackColor = System.Drawing.Color.SkyBlue
    Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
    Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
    Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnClose, Me.GroupBox2, Me.ListViewLog, Me.btnClearLog})
    Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
    Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
    Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
    Me.MaximizeBox = False
    Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
    Me.MinimizeBox = False
    Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
    Me.Name = "frmLog"
    Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.ShowInTaskbar = False
    Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
    Me.Text = resources.GetString("$this.Text")
    Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
    Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
    Me.GroupBox2.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
  Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
  Friend WithEvents lblTimeSpent As System.Windows.Forms.Label
  Friend WithEvents ListViewLog As System.Windows.Forms.ListView
  Friend WithEvents ColumnHeaderStart As System.Windows.Forms.ColumnHeader
  Friend WithEvents ColumnHeaderStop As System.Windows.Forms.ColumnHeader
  Friend WithEvents ColumnHeaderTime As System.Windows.Forms.ColumnHeader
  Friend WithEvents btnClose As System.Windows.Forms.Button
  Friend WithEvents btnClearLog As System.Windows.Forms.Button
  Friend WithEvents Label8 As System.Windows.Forms.Label
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents lblAllTimesStarted As System.Windows.Forms.Label
End Class
