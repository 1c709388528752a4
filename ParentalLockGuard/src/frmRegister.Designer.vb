Partial Class frmRegister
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
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents txtUnlockCode As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtInputKey As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnRegister As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRegister))
        Me.btnClose = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtUnlockCode = New System.Windows.Forms.TextBox
        Me.txtInputKey = New System.Windows.Forms.TextBox
        Me.btnRegister = New System.Windows.Forms.Button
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
        Me.btnClose.Visible = CType(resources.GetObject("btnClose.Visible"), Boolean)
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
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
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
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'txtUnlockCode
        '
        Me.txtUnlockCode.AccessibleDescription = CType(resources.GetObject("txtUnlockCode.AccessibleDescription"), String)
        Me.txtUnlockCode.AccessibleName = CType(resources.GetObject("txtUnlockCode.AccessibleName"), String)
        Me.txtUnlockCode.Anchor = CType(resources.GetObject("txtUnlockCode.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtUnlockCode.AutoSize = CType(resources.GetObject("txtUnlockCode.AutoSize"), Boolean)
        Me.txtUnlockCode.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtUnlockCode.BackgroundImage = CType(resources.GetObject("txtUnlockCode.BackgroundImage"), System.Drawing.Image)
        Me.txtUnlockCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUnlockCode.Dock = CType(resources.GetObject("txtUnlockCode.Dock"), System.Windows.Forms.DockStyle)
        Me.txtUnlockCode.Enabled = CType(resources.GetObject("txtUnlockCode.Enabled"), Boolean)
        Me.txtUnlockCode.Font = CType(resources.GetObject("txtUnlockCode.Font"), System.Drawing.Font)
        Me.txtUnlockCode.ImeMode = CType(resources.GetObject("txtUnlockCode.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtUnlockCode.Location = CType(resources.GetObject("txtUnlockCode.Location"), System.Drawing.Point)
        Me.txtUnlockCode.MaxLength = CType(resources.GetObject("txtUnlockCode.MaxLength"), Integer)
        Me.txtUnlockCode.Multiline = CType(resources.GetObject("txtUnlockCode.Multiline"), Boolean)
        Me.txtUnlockCode.Name = "txtUnlockCode"
        Me.txtUnlockCode.PasswordChar = CType(resources.GetObject("txtUnlockCode.PasswordChar"), Char)
        Me.txtUnlockCode.ReadOnly = True
        Me.txtUnlockCode.RightToLeft = CType(resources.GetObject("txtUnlockCode.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtUnlockCode.ScrollBars = CType(resources.GetObject("txtUnlockCode.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtUnlockCode.Size = CType(resources.GetObject("txtUnlockCode.Size"), System.Drawing.Size)
        Me.txtUnlockCode.TabIndex = CType(resources.GetObject("txtUnlockCode.TabIndex"), Integer)
        Me.txtUnlockCode.Text = resources.GetString("txtUnlockCode.Text")
        Me.txtUnlockCode.TextAlign = CType(resources.GetObject("txtUnlockCode.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtUnlockCode.Visible = CType(resources.GetObject("txtUnlockCode.Visible"), Boolean)
        Me.txtUnlockCode.WordWrap = CType(resources.GetObject("txtUnlockCode.WordWrap"), Boolean)
        '
        'txtInputKey
        '
        Me.txtInputKey.AccessibleDescription = CType(resources.GetObject("txtInputKey.AccessibleDescription"), String)
        Me.txtInputKey.AccessibleName = CType(resources.GetObject("txtInputKey.AccessibleName"), String)
        Me.txtInputKey.Anchor = CType(resources.GetObject("txtInputKey.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtInputKey.AutoSize = CType(resources.GetObject("txtInputKey.AutoSize"), Boolean)
        Me.txtInputKey.BackgroundImage = CType(resources.GetObject("txtInputKey.BackgroundImage"), System.Drawing.Image)
        Me.txtInputKey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInputKey.Dock = CType(resources.GetObject("txtInputKey.Dock"), System.Windows.Forms.DockStyle)
        Me.txtInputKey.Enabled = CType(resources.GetObject("txtInputKey.Enabled"), Boolean)
        Me.txtInputKey.Font = CType(resources.GetObject("txtInputKey.Font"), System.Drawing.Font)
        Me.txtInputKey.ImeMode = CType(resources.GetObject("txtInputKey.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtInputKey.Location = CType(resources.GetObject("txtInputKey.Location"), System.Drawing.Point)
        Me.txtInputKey.MaxLength = CType(resources.GetObject("txtInputKey.MaxLength"), Integer)
        Me.txtInputKey.Multiline = CType(resources.GetObject("txtInputKey.Multiline"), Boolean)
        Me.txtInputKey.Name = "txtInputKey"
        Me.txtInputKey.PasswordChar = CType(resources.GetObject("txtInputKey.PasswordChar"), Char)
        Me.txtInputKey.RightToLeft = CType(resources.GetObject("txtInputKey.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtInputKey.ScrollBars = CType(resources.GetObject("txtInputKey.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtInputKey.Size = CType(resources.GetObject("txtInputKey.Size"), System.Drawing.Size)
        Me.txtInputKey.TabIndex = CType(resources.GetObject("txtInputKey.TabIndex"), Integer)
        Me.txtInputKey.Text = resources.GetString("txtInputKey.Text")
        Me.txtInputKey.TextAlign = CType(resources.GetObject("txtInputKey.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtInputKey.Visible = CType(resources.GetObject("txtInputKey.Visible"), Boolean)
        Me.txtInputKey.WordWrap = CType(resources.GetObject("txtInputKey.WordWrap"), Boolean)
        '
        'btnRegister
        '
        Me.btnRegister.AccessibleDescription = CType(resources.GetObject("btnRegister.AccessibleDescription"), String)
        Me.btnRegister.AccessibleName = CType(resources.GetObject("btnRegister.AccessibleName"), String)
        Me.btnRegister.Anchor = CType(resources.GetObject("btnRegister.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnRegister.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnRegister.BackgroundImage = CType(resources.GetObject("btnRegister.BackgroundImage"), System.Drawing.Image)
        Me.btnRegister.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRegister.Dock = CType(resources.GetObject("btnRegister.Dock"), System.Windows.Forms.DockStyle)
        Me.btnRegister.Enabled = CType(resources.GetObject("btnRegister.Enabled"), Boolean)
        Me.btnRegister.FlatStyle = CType(resources.GetObject("btnRegister.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnRegister.Font = CType(resources.GetObject("btnRegister.Font"), System.Drawing.Font)
        Me.btnRegister.Image = CType(resources.GetObject("btnRegister.Image"), System.Drawing.Image)
        Me.btnRegister.ImageAlign = CType(resources.GetObject("btnRegister.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnRegister.ImageIndex = CType(resources.GetObject("btnRegister.ImageIndex"), Integer)
        Me.btnRegister.ImeMode = CType(resources.GetObject("btnRegister.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnRegister.Location = CType(resources.GetObject("btnRegister.Location"), System.Drawing.Point)
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.RightToLeft = CType(resources.GetObject("btnRegister.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnRegister.Size = CType(resources.GetObject("btnRegister.Size"), System.Drawing.Size)
        Me.btnRegister.TabIndex = CType(resources.GetObject("btnRegister.TabIndex"), Integer)
        Me.btnRegister.Text = resources.GetString("btnRegister.Text")
        Me.btnRegister.TextAlign = CType(resources.GetObject("btnRegister.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnRegister.Visible = CType(resources.GetObject("btnRegister.Visible"), Boolean)
        '
        'frmRegister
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
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnRegister, Me.txtInputKey, Me.txtUnlockCode, Me.Label2, Me.Label1, Me.btnClose})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmRegister"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.ResumeLayout(False)

    End Sub

End Class
