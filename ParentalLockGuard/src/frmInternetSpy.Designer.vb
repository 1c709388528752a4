Partial Class frmInternetSpy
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmInternetSpy))
        Me.btnClose = New System.Windows.Forms.Button
        Me.chkEnable = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lstWhiteList = New System.Windows.Forms.ListBox
        Me.lstBlockedUrls = New System.Windows.Forms.ListBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnRemove = New System.Windows.Forms.Button
        Me.btnAddInBlackList = New System.Windows.Forms.Button
        Me.txtAddInBlackList = New System.Windows.Forms.TextBox
        Me.lstBlackList = New System.Windows.Forms.ListBox
        Me.txtBrowseUrl = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnEmptyAll = New System.Windows.Forms.Button
        Me.btnEmptyBlack = New System.Windows.Forms.Button
        Me.btnEmptyBlocked = New System.Windows.Forms.Button
        Me.btnEmptyViewed = New System.Windows.Forms.Button
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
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
        'chkEnable
        '
        Me.chkEnable.AccessibleDescription = CType(resources.GetObject("chkEnable.AccessibleDescription"), String)
        Me.chkEnable.AccessibleName = CType(resources.GetObject("chkEnable.AccessibleName"), String)
        Me.chkEnable.Anchor = CType(resources.GetObject("chkEnable.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkEnable.Appearance = CType(resources.GetObject("chkEnable.Appearance"), System.Windows.Forms.Appearance)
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
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = CType(resources.GetObject("GroupBox1.AccessibleDescription"), String)
        Me.GroupBox1.AccessibleName = CType(resources.GetObject("GroupBox1.AccessibleName"), String)
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.Label1, Me.lstWhiteList, Me.lstBlockedUrls})
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.GroupBox1.Font = CType(resources.GetObject("GroupBox1.Font"), System.Drawing.Font)
        Me.GroupBox1.ImeMode = CType(resources.GetObject("GroupBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox1.Location = CType(resources.GetObject("GroupBox1.Location"), System.Drawing.Point)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = CType(resources.GetObject("GroupBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox1.Size = CType(resources.GetObject("GroupBox1.Size"), System.Drawing.Size)
        Me.GroupBox1.TabIndex = CType(resources.GetObject("GroupBox1.TabIndex"), Integer)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = resources.GetString("GroupBox1.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = CType(resources.GetObject("Label2.AccessibleDescription"), String)
        Me.Label2.AccessibleName = CType(resources.GetObject("Label2.AccessibleName"), String)
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = CType(resources.GetObject("Label1.AccessibleDescription"), String)
        Me.Label1.AccessibleName = CType(resources.GetObject("Label1.AccessibleName"), String)
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'lstWhiteList
        '
        Me.lstWhiteList.AccessibleDescription = CType(resources.GetObject("lstWhiteList.AccessibleDescription"), String)
        Me.lstWhiteList.AccessibleName = CType(resources.GetObject("lstWhiteList.AccessibleName"), String)
        Me.lstWhiteList.Anchor = CType(resources.GetObject("lstWhiteList.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lstWhiteList.BackgroundImage = CType(resources.GetObject("lstWhiteList.BackgroundImage"), System.Drawing.Image)
        Me.lstWhiteList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstWhiteList.ColumnWidth = CType(resources.GetObject("lstWhiteList.ColumnWidth"), Integer)
        Me.lstWhiteList.Dock = CType(resources.GetObject("lstWhiteList.Dock"), System.Windows.Forms.DockStyle)
        Me.lstWhiteList.Enabled = CType(resources.GetObject("lstWhiteList.Enabled"), Boolean)
        Me.lstWhiteList.Font = CType(resources.GetObject("lstWhiteList.Font"), System.Drawing.Font)
        Me.lstWhiteList.HorizontalExtent = CType(resources.GetObject("lstWhiteList.HorizontalExtent"), Integer)
        Me.lstWhiteList.HorizontalScrollbar = CType(resources.GetObject("lstWhiteList.HorizontalScrollbar"), Boolean)
        Me.lstWhiteList.ImeMode = CType(resources.GetObject("lstWhiteList.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lstWhiteList.IntegralHeight = CType(resources.GetObject("lstWhiteList.IntegralHeight"), Boolean)
        Me.lstWhiteList.ItemHeight = CType(resources.GetObject("lstWhiteList.ItemHeight"), Integer)
        Me.lstWhiteList.Location = CType(resources.GetObject("lstWhiteList.Location"), System.Drawing.Point)
        Me.lstWhiteList.Name = "lstWhiteList"
        Me.lstWhiteList.RightToLeft = CType(resources.GetObject("lstWhiteList.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lstWhiteList.ScrollAlwaysVisible = CType(resources.GetObject("lstWhiteList.ScrollAlwaysVisible"), Boolean)
        Me.lstWhiteList.Size = CType(resources.GetObject("lstWhiteList.Size"), System.Drawing.Size)
        Me.lstWhiteList.TabIndex = CType(resources.GetObject("lstWhiteList.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.lstWhiteList, resources.GetString("lstWhiteList.ToolTip"))
        Me.lstWhiteList.Visible = CType(resources.GetObject("lstWhiteList.Visible"), Boolean)
        '
        'lstBlockedUrls
        '
        Me.lstBlockedUrls.AccessibleDescription = CType(resources.GetObject("lstBlockedUrls.AccessibleDescription"), String)
        Me.lstBlockedUrls.AccessibleName = CType(resources.GetObject("lstBlockedUrls.AccessibleName"), String)
        Me.lstBlockedUrls.Anchor = CType(resources.GetObject("lstBlockedUrls.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lstBlockedUrls.BackgroundImage = CType(resources.GetObject("lstBlockedUrls.BackgroundImage"), System.Drawing.Image)
        Me.lstBlockedUrls.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstBlockedUrls.ColumnWidth = CType(resources.GetObject("lstBlockedUrls.ColumnWidth"), Integer)
        Me.lstBlockedUrls.Dock = CType(resources.GetObject("lstBlockedUrls.Dock"), System.Windows.Forms.DockStyle)
        Me.lstBlockedUrls.Enabled = CType(resources.GetObject("lstBlockedUrls.Enabled"), Boolean)
        Me.lstBlockedUrls.Font = CType(resources.GetObject("lstBlockedUrls.Font"), System.Drawing.Font)
        Me.lstBlockedUrls.HorizontalExtent = CType(resources.GetObject("lstBlockedUrls.HorizontalExtent"), Integer)
        Me.lstBlockedUrls.HorizontalScrollbar = CType(resources.GetObject("lstBlockedUrls.HorizontalScrollbar"), Boolean)
        Me.lstBlockedUrls.ImeMode = CType(resources.GetObject("lstBlockedUrls.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lstBlockedUrls.IntegralHeight = CType(resources.GetObject("lstBlockedUrls.IntegralHeight"), Boolean)
        Me.lstBlockedUrls.ItemHeight = CType(resources.GetObject("lstBlockedUrls.ItemHeight"), Integer)
        Me.lstBlockedUrls.Location = CType(resources.GetObject("lstBlockedUrls.Location"), System.Drawing.Point)
        Me.lstBlockedUrls.Name = "lstBlockedUrls"
        Me.lstBlockedUrls.RightToLeft = CType(resources.GetObject("lstBlockedUrls.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lstBlockedUrls.ScrollAlwaysVisible = CType(resources.GetObject("lstBlockedUrls.ScrollAlwaysVisible"), Boolean)
        Me.lstBlockedUrls.Size = CType(resources.GetObject("lstBlockedUrls.Size"), System.Drawing.Size)
        Me.lstBlockedUrls.TabIndex = CType(resources.GetObject("lstBlockedUrls.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.lstBlockedUrls, resources.GetString("lstBlockedUrls.ToolTip"))
        Me.lstBlockedUrls.Visible = CType(resources.GetObject("lstBlockedUrls.Visible"), Boolean)
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = CType(resources.GetObject("GroupBox2.AccessibleDescription"), String)
        Me.GroupBox2.AccessibleName = CType(resources.GetObject("GroupBox2.AccessibleName"), String)
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnSave, Me.btnRemove, Me.btnAddInBlackList, Me.txtAddInBlackList, Me.lstBlackList})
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
        'btnAddInBlackList
        '
        Me.btnAddInBlackList.AccessibleDescription = CType(resources.GetObject("btnAddInBlackList.AccessibleDescription"), String)
        Me.btnAddInBlackList.AccessibleName = CType(resources.GetObject("btnAddInBlackList.AccessibleName"), String)
        Me.btnAddInBlackList.Anchor = CType(resources.GetObject("btnAddInBlackList.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnAddInBlackList.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnAddInBlackList.BackgroundImage = CType(resources.GetObject("btnAddInBlackList.BackgroundImage"), System.Drawing.Image)
        Me.btnAddInBlackList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddInBlackList.Dock = CType(resources.GetObject("btnAddInBlackList.Dock"), System.Windows.Forms.DockStyle)
        Me.btnAddInBlackList.Enabled = CType(resources.GetObject("btnAddInBlackList.Enabled"), Boolean)
        Me.btnAddInBlackList.FlatStyle = CType(resources.GetObject("btnAddInBlackList.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnAddInBlackList.Font = CType(resources.GetObject("btnAddInBlackList.Font"), System.Drawing.Font)
        Me.btnAddInBlackList.Image = CType(resources.GetObject("btnAddInBlackList.Image"), System.Drawing.Image)
        Me.btnAddInBlackList.ImageAlign = CType(resources.GetObject("btnAddInBlackList.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnAddInBlackList.ImageIndex = CType(resources.GetObject("btnAddInBlackList.ImageIndex"), Integer)
        Me.btnAddInBlackList.ImeMode = CType(resources.GetObject("btnAddInBlackList.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnAddInBlackList.Location = CType(resources.GetObject("btnAddInBlackList.Location"), System.Drawing.Point)
        Me.btnAddInBlackList.Name = "btnAddInBlackList"
        Me.btnAddInBlackList.RightToLeft = CType(resources.GetObject("btnAddInBlackList.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnAddInBlackList.Size = CType(resources.GetObject("btnAddInBlackList.Size"), System.Drawing.Size)
        Me.btnAddInBlackList.TabIndex = CType(resources.GetObject("btnAddInBlackList.TabIndex"), Integer)
        Me.btnAddInBlackList.Text = resources.GetString("btnAddInBlackList.Text")
        Me.btnAddInBlackList.TextAlign = CType(resources.GetObject("btnAddInBlackList.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnAddInBlackList, resources.GetString("btnAddInBlackList.ToolTip"))
        Me.btnAddInBlackList.Visible = CType(resources.GetObject("btnAddInBlackList.Visible"), Boolean)
        '
        'txtAddInBlackList
        '
        Me.txtAddInBlackList.AccessibleDescription = CType(resources.GetObject("txtAddInBlackList.AccessibleDescription"), String)
        Me.txtAddInBlackList.AccessibleName = CType(resources.GetObject("txtAddInBlackList.AccessibleName"), String)
        Me.txtAddInBlackList.Anchor = CType(resources.GetObject("txtAddInBlackList.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtAddInBlackList.AutoSize = CType(resources.GetObject("txtAddInBlackList.AutoSize"), Boolean)
        Me.txtAddInBlackList.BackgroundImage = CType(resources.GetObject("txtAddInBlackList.BackgroundImage"), System.Drawing.Image)
        Me.txtAddInBlackList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAddInBlackList.Dock = CType(resources.GetObject("txtAddInBlackList.Dock"), System.Windows.Forms.DockStyle)
        Me.txtAddInBlackList.Enabled = CType(resources.GetObject("txtAddInBlackList.Enabled"), Boolean)
        Me.txtAddInBlackList.Font = CType(resources.GetObject("txtAddInBlackList.Font"), System.Drawing.Font)
        Me.txtAddInBlackList.ImeMode = CType(resources.GetObject("txtAddInBlackList.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtAddInBlackList.Location = CType(resources.GetObject("txtAddInBlackList.Location"), System.Drawing.Point)
        Me.txtAddInBlackList.MaxLength = CType(resources.GetObject("txtAddInBlackList.MaxLength"), Integer)
        Me.txtAddInBlackList.Multiline = CType(resources.GetObject("txtAddInBlackList.Multiline"), Boolean)
        Me.txtAddInBlackList.Name = "txtAddInBlackList"
        Me.txtAddInBlackList.PasswordChar = CType(resources.GetObject("txtAddInBlackList.PasswordChar"), Char)
        Me.txtAddInBlackList.RightToLeft = CType(resources.GetObject("txtAddInBlackList.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtAddInBlackList.ScrollBars = CType(resources.GetObject("txtAddInBlackList.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtAddInBlackList.Size = CType(resources.GetObject("txtAddInBlackList.Size"), System.Drawing.Size)
        Me.txtAddInBlackList.TabIndex = CType(resources.GetObject("txtAddInBlackList.TabIndex"), Integer)
        Me.txtAddInBlackList.Text = resources.GetString("txtAddInBlackList.Text")
        Me.txtAddInBlackList.TextAlign = CType(resources.GetObject("txtAddInBlackList.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtAddInBlackList, resources.GetString("txtAddInBlackList.ToolTip"))
        Me.txtAddInBlackList.Visible = CType(resources.GetObject("txtAddInBlackList.Visible"), Boolean)
        Me.txtAddInBlackList.WordWrap = CType(resources.GetObject("txtAddInBlackList.WordWrap"), Boolean)
        '
        'lstBlackList
        '
        Me.lstBlackList.AccessibleDescription = CType(resources.GetObject("lstBlackList.AccessibleDescription"), String)
        Me.lstBlackList.AccessibleName = CType(resources.GetObject("lstBlackList.AccessibleName"), String)
        Me.lstBlackList.Anchor = CType(resources.GetObject("lstBlackList.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lstBlackList.BackgroundImage = CType(resources.GetObject("lstBlackList.BackgroundImage"), System.Drawing.Image)
        Me.lstBlackList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstBlackList.ColumnWidth = CType(resources.GetObject("lstBlackList.ColumnWidth"), Integer)
        Me.lstBlackList.Dock = CType(resources.GetObject("lstBlackList.Dock"), System.Windows.Forms.DockStyle)
        Me.lstBlackList.Enabled = CType(resources.GetObject("lstBlackList.Enabled"), Boolean)
        Me.lstBlackList.Font = CType(resources.GetObject("lstBlackList.Font"), System.Drawing.Font)
        Me.lstBlackList.HorizontalExtent = CType(resources.GetObject("lstBlackList.HorizontalExtent"), Integer)
        Me.lstBlackList.HorizontalScrollbar = CType(resources.GetObject("lstBlackList.HorizontalScrollbar"), Boolean)
        Me.lstBlackList.ImeMode = CType(resources.GetObject("lstBlackList.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lstBlackList.IntegralHeight = CType(resources.GetObject("lstBlackList.IntegralHeight"), Boolean)
        Me.lstBlackList.ItemHeight = CType(resources.GetObject("lstBlackList.ItemHeight"), Integer)
        Me.lstBlackList.Location = CType(resources.GetObject("lstBlackList.Location"), System.Drawing.Point)
        Me.lstBlackList.Name = "lstBlackList"
        Me.lstBlackList.RightToLeft = CType(resources.GetObject("lstBlackList.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lstBlackList.ScrollAlwaysVisible = CType(resources.GetObject("lstBlackList.ScrollAlwaysVisible"), Boolean)
        Me.lstBlackList.Size = CType(resources.GetObject("lstBlackList.Size"), System.Drawing.Size)
        Me.lstBlackList.TabIndex = CType(resources.GetObject("lstBlackList.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.lstBlackList, resources.GetString("lstBlackList.ToolTip"))
        Me.lstBlackList.Visible = CType(resources.GetObject("lstBlackList.Visible"), Boolean)
        '
        'txtBrowseUrl
        '
        Me.txtBrowseUrl.AccessibleDescription = CType(resources.GetObject("txtBrowseUrl.AccessibleDescription"), String)
        Me.txtBrowseUrl.AccessibleName = CType(resources.GetObject("txtBrowseUrl.AccessibleName"), String)
        Me.txtBrowseUrl.Anchor = CType(resources.GetObject("txtBrowseUrl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtBrowseUrl.AutoSize = CType(resources.GetObject("txtBrowseUrl.AutoSize"), Boolean)
        Me.txtBrowseUrl.BackgroundImage = CType(resources.GetObject("txtBrowseUrl.BackgroundImage"), System.Drawing.Image)
        Me.txtBrowseUrl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBrowseUrl.Dock = CType(resources.GetObject("txtBrowseUrl.Dock"), System.Windows.Forms.DockStyle)
        Me.txtBrowseUrl.Enabled = CType(resources.GetObject("txtBrowseUrl.Enabled"), Boolean)
        Me.txtBrowseUrl.Font = CType(resources.GetObject("txtBrowseUrl.Font"), System.Drawing.Font)
        Me.txtBrowseUrl.ImeMode = CType(resources.GetObject("txtBrowseUrl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtBrowseUrl.Location = CType(resources.GetObject("txtBrowseUrl.Location"), System.Drawing.Point)
        Me.txtBrowseUrl.MaxLength = CType(resources.GetObject("txtBrowseUrl.MaxLength"), Integer)
        Me.txtBrowseUrl.Multiline = CType(resources.GetObject("txtBrowseUrl.Multiline"), Boolean)
        Me.txtBrowseUrl.Name = "txtBrowseUrl"
        Me.txtBrowseUrl.PasswordChar = CType(resources.GetObject("txtBrowseUrl.PasswordChar"), Char)
        Me.txtBrowseUrl.RightToLeft = CType(resources.GetObject("txtBrowseUrl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtBrowseUrl.ScrollBars = CType(resources.GetObject("txtBrowseUrl.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtBrowseUrl.Size = CType(resources.GetObject("txtBrowseUrl.Size"), System.Drawing.Size)
        Me.txtBrowseUrl.TabIndex = CType(resources.GetObject("txtBrowseUrl.TabIndex"), Integer)
        Me.txtBrowseUrl.Text = resources.GetString("txtBrowseUrl.Text")
        Me.txtBrowseUrl.TextAlign = CType(resources.GetObject("txtBrowseUrl.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtBrowseUrl, resources.GetString("txtBrowseUrl.ToolTip"))
        Me.txtBrowseUrl.Visible = CType(resources.GetObject("txtBrowseUrl.Visible"), Boolean)
        Me.txtBrowseUrl.WordWrap = CType(resources.GetObject("txtBrowseUrl.WordWrap"), Boolean)
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = CType(resources.GetObject("GroupBox3.AccessibleDescription"), String)
        Me.GroupBox3.AccessibleName = CType(resources.GetObject("GroupBox3.AccessibleName"), String)
        Me.GroupBox3.Anchor = CType(resources.GetObject("GroupBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnEmptyAll, Me.btnEmptyBlack, Me.btnEmptyBlocked, Me.btnEmptyViewed})
        Me.GroupBox3.Dock = CType(resources.GetObject("GroupBox3.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox3.Enabled = CType(resources.GetObject("GroupBox3.Enabled"), Boolean)
        Me.GroupBox3.Font = CType(resources.GetObject("GroupBox3.Font"), System.Drawing.Font)
        Me.GroupBox3.ImeMode = CType(resources.GetObject("GroupBox3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox3.Location = CType(resources.GetObject("GroupBox3.Location"), System.Drawing.Point)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = CType(resources.GetObject("GroupBox3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox3.Size = CType(resources.GetObject("GroupBox3.Size"), System.Drawing.Size)
        Me.GroupBox3.TabIndex = CType(resources.GetObject("GroupBox3.TabIndex"), Integer)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = resources.GetString("GroupBox3.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox3, resources.GetString("GroupBox3.ToolTip"))
        Me.GroupBox3.Visible = CType(resources.GetObject("GroupBox3.Visible"), Boolean)
        '
        'btnEmptyAll
        '
        Me.btnEmptyAll.AccessibleDescription = CType(resources.GetObject("btnEmptyAll.AccessibleDescription"), String)
        Me.btnEmptyAll.AccessibleName = CType(resources.GetObject("btnEmptyAll.AccessibleName"), String)
        Me.btnEmptyAll.Anchor = CType(resources.GetObject("btnEmptyAll.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnEmptyAll.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnEmptyAll.BackgroundImage = CType(resources.GetObject("btnEmptyAll.BackgroundImage"), System.Drawing.Image)
        Me.btnEmptyAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEmptyAll.Dock = CType(resources.GetObject("btnEmptyAll.Dock"), System.Windows.Forms.DockStyle)
        Me.btnEmptyAll.Enabled = CType(resources.GetObject("btnEmptyAll.Enabled"), Boolean)
        Me.btnEmptyAll.FlatStyle = CType(resources.GetObject("btnEmptyAll.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnEmptyAll.Font = CType(resources.GetObject("btnEmptyAll.Font"), System.Drawing.Font)
        Me.btnEmptyAll.Image = CType(resources.GetObject("btnEmptyAll.Image"), System.Drawing.Image)
        Me.btnEmptyAll.ImageAlign = CType(resources.GetObject("btnEmptyAll.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnEmptyAll.ImageIndex = CType(resources.GetObject("btnEmptyAll.ImageIndex"), Integer)
        Me.btnEmptyAll.ImeMode = CType(resources.GetObject("btnEmptyAll.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnEmptyAll.Location = CType(resources.GetObject("btnEmptyAll.Location"), System.Drawing.Point)
        Me.btnEmptyAll.Name = "btnEmptyAll"
        Me.btnEmptyAll.RightToLeft = CType(resources.GetObject("btnEmptyAll.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnEmptyAll.Size = CType(resources.GetObject("btnEmptyAll.Size"), System.Drawing.Size)
        Me.btnEmptyAll.TabIndex = CType(resources.GetObject("btnEmptyAll.TabIndex"), Integer)
        Me.btnEmptyAll.Text = resources.GetString("btnEmptyAll.Text")
        Me.btnEmptyAll.TextAlign = CType(resources.GetObject("btnEmptyAll.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnEmptyAll, resources.GetString("btnEmptyAll.ToolTip"))
        Me.btnEmptyAll.Visible = CType(resources.GetObject("btnEmptyAll.Visible"), Boolean)
        '
        'btnEmptyBlack
        '
        Me.btnEmptyBlack.AccessibleDescription = CType(resources.GetObject("btnEmptyBlack.AccessibleDescription"), String)
        Me.btnEmptyBlack.AccessibleName = CType(resources.GetObject("btnEmptyBlack.AccessibleName"), String)
        Me.btnEmptyBlack.Anchor = CType(resources.GetObject("btnEmptyBlack.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnEmptyBlack.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnEmptyBlack.BackgroundImage = CType(resources.GetObject("btnEmptyBlack.BackgroundImage"), System.Drawing.Image)
        Me.btnEmptyBlack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEmptyBlack.Dock = CType(resources.GetObject("btnEmptyBlack.Dock"), System.Windows.Forms.DockStyle)
        Me.btnEmptyBlack.Enabled = CType(resources.GetObject("btnEmptyBlack.Enabled"), Boolean)
        Me.btnEmptyBlack.FlatStyle = CType(resources.GetObject("btnEmptyBlack.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnEmptyBlack.Font = CType(resources.GetObject("btnEmptyBlack.Font"), System.Drawing.Font)
        Me.btnEmptyBlack.Image = CType(resources.GetObject("btnEmptyBlack.Image"), System.Drawing.Image)
        Me.btnEmptyBlack.ImageAlign = CType(resources.GetObject("btnEmptyBlack.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnEmptyBlack.ImageIndex = CType(resources.GetObject("btnEmptyBlack.ImageIndex"), Integer)
        Me.btnEmptyBlack.ImeMode = CType(resources.GetObject("btnEmptyBlack.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnEmptyBlack.Location = CType(resources.GetObject("btnEmptyBlack.Location"), System.Drawing.Point)
        Me.btnEmptyBlack.Name = "btnEmptyBlack"
        Me.btnEmptyBlack.RightToLeft = CType(resources.GetObject("btnEmptyBlack.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnEmptyBlack.Size = CType(resources.GetObject("btnEmptyBlack.Size"), System.Drawing.Size)
        Me.btnEmptyBlack.TabIndex = CType(resources.GetObject("btnEmptyBlack.TabIndex"), Integer)
        Me.btnEmptyBlack.Text = resources.GetString("btnEmptyBlack.Text")
        Me.btnEmptyBlack.TextAlign = CType(resources.GetObject("btnEmptyBlack.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnEmptyBlack, resources.GetString("btnEmptyBlack.ToolTip"))
        Me.btnEmptyBlack.Visible = CType(resources.GetObject("btnEmptyBlack.Visible"), Boolean)
        '
        'btnEmptyBlocked
        '
        Me.btnEmptyBlocked.AccessibleDescription = CType(resources.GetObject("btnEmptyBlocked.AccessibleDescription"), String)
        Me.btnEmptyBlocked.AccessibleName = CType(resources.GetObject("btnEmptyBlocked.AccessibleName"), String)
        Me.btnEmptyBlocked.Anchor = CType(resources.GetObject("btnEmptyBlocked.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnEmptyBlocked.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnEmptyBlocked.BackgroundImage = CType(resources.GetObject("btnEmptyBlocked.BackgroundImage"), System.Drawing.Image)
        Me.btnEmptyBlocked.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEmptyBlocked.Dock = CType(resources.GetObject("btnEmptyBlocked.Dock"), System.Windows.Forms.DockStyle)
        Me.btnEmptyBlocked.Enabled = CType(resources.GetObject("btnEmptyBlocked.Enabled"), Boolean)
        Me.btnEmptyBlocked.FlatStyle = CType(resources.GetObject("btnEmptyBlocked.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnEmptyBlocked.Font = CType(resources.GetObject("btnEmptyBlocked.Font"), System.Drawing.Font)
        Me.btnEmptyBlocked.Image = CType(resources.GetObject("btnEmptyBlocked.Image"), System.Drawing.Image)
        Me.btnEmptyBlocked.ImageAlign = CType(resources.GetObject("btnEmptyBlocked.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnEmptyBlocked.ImageIndex = CType(resources.GetObject("btnEmptyBlocked.ImageIndex"), Integer)
        Me.btnEmptyBlocked.ImeMode = CType(resources.GetObject("btnEmptyBlocked.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnEmptyBlocked.Location = CType(resources.GetObject("btnEmptyBlocked.Location"), System.Drawing.Point)
        Me.btnEmptyBlocked.Name = "btnEmptyBlocked"
        Me.btnEmptyBlocked.RightToLeft = CType(resources.GetObject("btnEmptyBlocked.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnEmptyBlocked.Size = CType(resources.GetObject("btnEmptyBlocked.Size"), System.Drawing.Size)
        Me.btnEmptyBlocked.TabIndex = CType(resources.GetObject("btnEmptyBlocked.TabIndex"), Integer)
        Me.btnEmptyBlocked.Text = resources.GetString("btnEmptyBlocked.Text")
        Me.btnEmptyBlocked.TextAlign = CType(resources.GetObject("btnEmptyBlocked.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnEmptyBlocked, resources.GetString("btnEmptyBlocked.ToolTip"))
        Me.btnEmptyBlocked.Visible = CType(resources.GetObject("btnEmptyBlocked.Visible"), Boolean)
        '
        'btnEmptyViewed
        '
        Me.btnEmptyViewed.AccessibleDescription = CType(resources.GetObject("btnEmptyViewed.AccessibleDescription"), String)
        Me.btnEmptyViewed.AccessibleName = CType(resources.GetObject("btnEmptyViewed.AccessibleName"), String)
        Me.btnEmptyViewed.Anchor = CType(resources.GetObject("btnEmptyViewed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnEmptyViewed.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnEmptyViewed.BackgroundImage = CType(resources.GetObject("btnEmptyViewed.BackgroundImage"), System.Drawing.Image)
        Me.btnEmptyViewed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEmptyViewed.Dock = CType(resources.GetObject("btnEmptyViewed.Dock"), System.Windows.Forms.DockStyle)
        Me.btnEmptyViewed.Enabled = CType(resources.GetObject("btnEmptyViewed.Enabled"), Boolean)
        Me.btnEmptyViewed.FlatStyle = CType(resources.GetObject("btnEmptyViewed.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnEmptyViewed.Font = CType(resources.GetObject("btnEmptyViewed.Font"), System.Drawing.Font)
        Me.btnEmptyViewed.Image = CType(resources.GetObject("btnEmptyViewed.Image"), System.Drawing.Image)
        Me.btnEmptyViewed.ImageAlign = CType(resources.GetObject("btnEmptyViewed.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnEmptyViewed.ImageIndex = CType(resources.GetObject("btnEmptyViewed.ImageIndex"), Integer)
        Me.btnEmptyViewed.ImeMode = CType(resources.GetObject("btnEmptyViewed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnEmptyViewed.Location = CType(resources.GetObject("btnEmptyViewed.Location"), System.Drawing.Point)
        Me.btnEmptyViewed.Name = "btnEmptyViewed"
        Me.btnEmptyViewed.RightToLeft = CType(resources.GetObject("btnEmptyViewed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnEmptyViewed.Size = CType(resources.GetObject("btnEmptyViewed.Size"), System.Drawing.Size)
        Me.btnEmptyViewed.TabIndex = CType(resources.GetObject("btnEmptyViewed.TabIndex"), Integer)
        Me.btnEmptyViewed.Text = resources.GetString("btnEmptyViewed.Text")
        Me.btnEmptyViewed.TextAlign = CType(resources.GetObject("btnEmptyViewed.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnEmptyViewed, resources.GetString("btnEmptyViewed.ToolTip"))
        Me.btnEmptyViewed.Visible = CType(resources.GetObject("btnEmptyViewed.Visible"), Boolean)
        '
        'btnBrowse
        '
        Me.btnBrowse.AccessibleDescription = CType(resources.GetObject("btnBrowse.AccessibleDescription"), String)
        Me.btnBrowse.AccessibleName = CType(resources.GetObject("btnBrowse.AccessibleName"), String)
        Me.btnBrowse.Anchor = CType(resources.GetObject("btnBrowse.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnBrowse.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnBrowse.BackgroundImage = CType(resources.GetObject("btnBrowse.BackgroundImage"), System.Drawing.Image)
        Me.btnBrowse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBrowse.Dock = CType(resources.GetObject("btnBrowse.Dock"), System.Windows.Forms.DockStyle)
        Me.btnBrowse.Enabled = CType(resources.GetObject("btnBrowse.Enabled"), Boolean)
        Me.btnBrowse.FlatStyle = CType(resources.GetObject("btnBrowse.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnBrowse.Font = CType(resources.GetObject("btnBrowse.Font"), System.Drawing.Font)
        Me.btnBrowse.Image = CType(resources.GetObject("btnBrowse.Image"), System.Drawing.Image)
        Me.btnBrowse.ImageAlign = CType(resources.GetObject("btnBrowse.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnBrowse.ImageIndex = CType(resources.GetObject("btnBrowse.ImageIndex"), Integer)
        Me.btnBrowse.ImeMode = CType(resources.GetObject("btnBrowse.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnBrowse.Location = CType(resources.GetObject("btnBrowse.Location"), System.Drawing.Point)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.RightToLeft = CType(resources.GetObject("btnBrowse.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnBrowse.Size = CType(resources.GetObject("btnBrowse.Size"), System.Drawing.Size)
        Me.btnBrowse.TabIndex = CType(resources.GetObject("btnBrowse.TabIndex"), Integer)
        Me.btnBrowse.Text = resources.GetString("btnBrowse.Text")
        Me.btnBrowse.TextAlign = CType(resources.GetObject("btnBrowse.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnBrowse, resources.GetString("btnBrowse.ToolTip"))
        Me.btnBrowse.Visible = CType(resources.GetObject("btnBrowse.Visible"), Boolean)
        '
        'frmInternetSpy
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
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnBrowse, Me.GroupBox3, Me.txtBrowseUrl, Me.GroupBox2, Me.GroupBox1, Me.chkEnable, Me.btnClose})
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
        Me.Name = "frmInternetSpy"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstWhiteList As System.Windows.Forms.ListBox
    Friend WithEvents chkEnable As System.Windows.Forms.CheckBox
    Friend WithEvents lstBlockedUrls As System.Windows.Forms.ListBox
    Friend WithEvents txtAddInBlackList As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents lstBlackList As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnAddInBlackList As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents txtBrowseUrl As System.Windows.Forms.TextBox
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnEmptyViewed As System.Windows.Forms.Button
    Friend WithEvents btnEmptyBlocked As System.Windows.Forms.Button
    Friend WithEvents btnEmptyBlack As System.Windows.Forms.Button
    Friend WithEvents btnEmptyAll As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
