Partial Public Class frmFileLock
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
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents chkEnable As System.Windows.Forms.CheckBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents ListBoxFiles As System.Windows.Forms.ListBox
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmFileLock))
        Me.ListBoxFiles = New System.Windows.Forms.ListBox
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnRemove = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.chkEnable = New System.Windows.Forms.CheckBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'ListBoxFiles
        '
        Me.ListBoxFiles.AccessibleDescription = CType(resources.GetObject("ListBoxFiles.AccessibleDescription"), String)
        Me.ListBoxFiles.AccessibleName = CType(resources.GetObject("ListBoxFiles.AccessibleName"), String)
        Me.ListBoxFiles.Anchor = CType(resources.GetObject("ListBoxFiles.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListBoxFiles.BackgroundImage = CType(resources.GetObject("ListBoxFiles.BackgroundImage"), System.Drawing.Image)
        Me.ListBoxFiles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxFiles.ColumnWidth = CType(resources.GetObject("ListBoxFiles.ColumnWidth"), Integer)
        Me.ListBoxFiles.Dock = CType(resources.GetObject("ListBoxFiles.Dock"), System.Windows.Forms.DockStyle)
        Me.ListBoxFiles.Enabled = CType(resources.GetObject("ListBoxFiles.Enabled"), Boolean)
        Me.ListBoxFiles.Font = CType(resources.GetObject("ListBoxFiles.Font"), System.Drawing.Font)
        Me.ListBoxFiles.HorizontalExtent = CType(resources.GetObject("ListBoxFiles.HorizontalExtent"), Integer)
        Me.ListBoxFiles.HorizontalScrollbar = CType(resources.GetObject("ListBoxFiles.HorizontalScrollbar"), Boolean)
        Me.ListBoxFiles.ImeMode = CType(resources.GetObject("ListBoxFiles.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListBoxFiles.IntegralHeight = CType(resources.GetObject("ListBoxFiles.IntegralHeight"), Boolean)
        Me.ListBoxFiles.ItemHeight = CType(resources.GetObject("ListBoxFiles.ItemHeight"), Integer)
        Me.ListBoxFiles.Location = CType(resources.GetObject("ListBoxFiles.Location"), System.Drawing.Point)
        Me.ListBoxFiles.Name = "ListBoxFiles"
        Me.ListBoxFiles.RightToLeft = CType(resources.GetObject("ListBoxFiles.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListBoxFiles.ScrollAlwaysVisible = CType(resources.GetObject("ListBoxFiles.ScrollAlwaysVisible"), Boolean)
        Me.ListBoxFiles.Size = CType(resources.GetObject("ListBoxFiles.Size"), System.Drawing.Size)
        Me.ListBoxFiles.TabIndex = CType(resources.GetObject("ListBoxFiles.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.ListBoxFiles, resources.GetString("ListBoxFiles.ToolTip"))
        Me.ListBoxFiles.Visible = CType(resources.GetObject("ListBoxFiles.Visible"), Boolean)
        '
        'btnAdd
        '
        Me.btnAdd.AccessibleDescription = CType(resources.GetObject("btnAdd.AccessibleDescription"), String)
        Me.btnAdd.AccessibleName = CType(resources.GetObject("btnAdd.AccessibleName"), String)
        Me.btnAdd.Anchor = CType(resources.GetObject("btnAdd.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnAdd.BackgroundImage = CType(resources.GetObject("btnAdd.BackgroundImage"), System.Drawing.Image)
        Me.btnAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdd.Dock = CType(resources.GetObject("btnAdd.Dock"), System.Windows.Forms.DockStyle)
        Me.btnAdd.Enabled = CType(resources.GetObject("btnAdd.Enabled"), Boolean)
        Me.btnAdd.FlatStyle = CType(resources.GetObject("btnAdd.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnAdd.Font = CType(resources.GetObject("btnAdd.Font"), System.Drawing.Font)
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageAlign = CType(resources.GetObject("btnAdd.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnAdd.ImageIndex = CType(resources.GetObject("btnAdd.ImageIndex"), Integer)
        Me.btnAdd.ImeMode = CType(resources.GetObject("btnAdd.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnAdd.Location = CType(resources.GetObject("btnAdd.Location"), System.Drawing.Point)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.RightToLeft = CType(resources.GetObject("btnAdd.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnAdd.Size = CType(resources.GetObject("btnAdd.Size"), System.Drawing.Size)
        Me.btnAdd.TabIndex = CType(resources.GetObject("btnAdd.TabIndex"), Integer)
        Me.btnAdd.Text = resources.GetString("btnAdd.Text")
        Me.btnAdd.TextAlign = CType(resources.GetObject("btnAdd.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnAdd, resources.GetString("btnAdd.ToolTip"))
        Me.btnAdd.Visible = CType(resources.GetObject("btnAdd.Visible"), Boolean)
        '
        'btnRemove
        '
        Me.btnRemove.AccessibleDescription = CType(resources.GetObject("btnRemove.AccessibleDescription"), String)
        Me.btnRemove.AccessibleName = CType(resources.GetObject("btnRemove.AccessibleName"), String)
        Me.btnRemove.Anchor = CType(resources.GetObject("btnRemove.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnRemove.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnRemove.BackgroundImage = CType(resources.GetObject("btnRemove.BackgroundImage"), System.Drawing.Image)
        Me.btnRemove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRemove.Dock = CType(resources.GetObject("btnRemove.Dock"), System.Windows.Forms.DockStyle)
        Me.btnRemove.Enabled = CType(resources.GetObject("btnRemove.Enabled"), Boolean)
        Me.btnRemove.FlatStyle = CType(resources.GetObject("btnRemove.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnRemove.Font = CType(resources.GetObject("btnRemove.Font"), System.Drawing.Font)
        Me.btnRemove.Image = CType(resources.GetObject("btnRemove.Image"), System.Drawing.Image)
        Me.btnRemove.ImageAlign = CType(resources.GetObject("btnRemove.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnRemove.ImageIndex = CType(resources.GetObject("btnRemove.ImageIndex"), Integer)
        Me.btnRemove.ImeMode = CType(resources.GetObject("btnRemove.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnRemove.Location = CType(resources.GetObject("btnRemove.Location"), System.Drawing.Point)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.RightToLeft = CType(resources.GetObject("btnRemove.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnRemove.Size = CType(resources.GetObject("btnRemove.Size"), System.Drawing.Size)
        Me.btnRemove.TabIndex = CType(resources.GetObject("btnRemove.TabIndex"), Integer)
        Me.btnRemove.Text = resources.GetString("btnRemove.Text")
        Me.btnRemove.TextAlign = CType(resources.GetObject("btnRemove.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnRemove, resources.GetString("btnRemove.ToolTip"))
        Me.btnRemove.Visible = CType(resources.GetObject("btnRemove.Visible"), Boolean)
        '
        'btnClose
        '
        Me.btnClose.AccessibleDescription = CType(resources.GetObject("btnClose.AccessibleDescription"), String)
        Me.btnClose.AccessibleName = CType(resources.GetObject("btnClose.AccessibleName"), String)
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
        'btnSave
        '
        Me.btnSave.AccessibleDescription = CType(resources.GetObject("btnSave.AccessibleDescription"), String)
        Me.btnSave.AccessibleName = CType(resources.GetObject("btnSave.AccessibleName"), String)
        Me.btnSave.Anchor = CType(resources.GetObject("btnSave.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnSave.BackgroundImage = CType(resources.GetObject("btnSave.BackgroundImage"), System.Drawing.Image)
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.Dock = CType(resources.GetObject("btnSave.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSave.Enabled = CType(resources.GetObject("btnSave.Enabled"), Boolean)
        Me.btnSave.FlatStyle = CType(resources.GetObject("btnSave.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSave.Font = CType(resources.GetObject("btnSave.Font"), System.Drawing.Font)
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageAlign = CType(resources.GetObject("btnSave.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSave.ImageIndex = CType(resources.GetObject("btnSave.ImageIndex"), Integer)
        Me.btnSave.ImeMode = CType(resources.GetObject("btnSave.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSave.Location = CType(resources.GetObject("btnSave.Location"), System.Drawing.Point)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.RightToLeft = CType(resources.GetObject("btnSave.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSave.Size = CType(resources.GetObject("btnSave.Size"), System.Drawing.Size)
        Me.btnSave.TabIndex = CType(resources.GetObject("btnSave.TabIndex"), Integer)
        Me.btnSave.Text = resources.GetString("btnSave.Text")
        Me.btnSave.TextAlign = CType(resources.GetObject("btnSave.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnSave, resources.GetString("btnSave.ToolTip"))
        Me.btnSave.Visible = CType(resources.GetObject("btnSave.Visible"), Boolean)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "exe"
        Me.OpenFileDialog1.Filter = resources.GetString("OpenFileDialog1.Filter")
        Me.OpenFileDialog1.Title = resources.GetString("OpenFileDialog1.Title")
        '
        'chkEnable
        '
        Me.chkEnable.AccessibleDescription = CType(resources.GetObject("chkEnable.AccessibleDescription"), String)
        Me.chkEnable.AccessibleName = CType(resources.GetObject("chkEnable.AccessibleName"), String)
        Me.chkEnable.Anchor = CType(resources.GetObject("chkEnable.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkEnable.Appearance = CType(resources.GetObject("chkEnable.Appearance"), System.Windows.Forms.Appearance)
        Me.chkEnable.BackColor = System.Drawing.Color.SkyBlue
        Me.chkEnable.BackgroundImage = CType(resources.GetObject("chkEnable.BackgroundImage"), System.Drawing.Image)
        Me.chkEnable.CheckAlign = CType(resources.GetObject("chkEnable.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkEnable.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkEnable.Dock = CType(resources.GetObject("chkEnable.Dock"), System.Windows.Forms.DockStyle)
        Me.chkEnable.Enabled = CType(resources.GetObject("chkEnable.Enabled"), Boolean)
        Me.chkEnable.FlatStyle = CType(resources.GetObject("chkEnable.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkEnable.Font = CType(resources.GetObject("chkEnable.Font"), System.Drawing.Font)
        Me.chkEnable.Image = CType(resources.GetObject("chkEnable.Image"), System.Drawing.Image)
        Me.chkEnable.ImageAlign = CType(resources.GetObject("chkEnable.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkEnable.ImageIndex = CType(resources.GetObject("chkEnable.ImageIndex"), Integer)
        Me.chkEnable.ImeMode = CType(resources.GetObject("chkEnable.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkEnable.Location = CType(resources.GetObject("chkEnable.Location"), System.Drawing.Point)
        Me.chkEnable.Name = "chkEnable"
        Me.chkEnable.RightToLeft = CType(resources.GetObject("chkEnable.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkEnable.Size = CType(resources.GetObject("chkEnable.Size"), System.Drawing.Size)
        Me.chkEnable.TabIndex = CType(resources.GetObject("chkEnable.TabIndex"), Integer)
        Me.chkEnable.Text = resources.GetString("chkEnable.Text")
        Me.chkEnable.TextAlign = CType(resources.GetObject("chkEnable.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkEnable, resources.GetString("chkEnable.ToolTip"))
        Me.chkEnable.Visible = CType(resources.GetObject("chkEnable.Visible"), Boolean)
        '
        'frmFileLock
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackColor = System.Drawing.Color.SkyBlue
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkEnable, Me.btnSave, Me.btnClose, Me.btnRemove, Me.btnAdd, Me.ListBoxFiles})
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
        Me.Name = "frmFileLock"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
