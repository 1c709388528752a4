Partial Class frmUninstall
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
    Friend WithEvents txtUninstallProcess As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmUninstall))
        Me.txtUninstallProcess = New System.Windows.Forms.TextBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtUninstallProcess
        '
        Me.txtUninstallProcess.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUninstallProcess.Multiline = True
        Me.txtUninstallProcess.Name = "txtUninstallProcess"
        Me.txtUninstallProcess.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtUninstallProcess.Size = New System.Drawing.Size(288, 192)
        Me.txtUninstallProcess.TabIndex = 0
        Me.txtUninstallProcess.Text = ""
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(107, 200)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        '
        'frmUninstall
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.SkyBlue
        Me.ClientSize = New System.Drawing.Size(288, 231)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnClose, Me.txtUninstallProcess})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUninstall"
        Me.Opacity = 0
        Me.ShowInTaskbar = False
        Me.Text = "Uninstall"
        Me.ResumeLayout(False)

    End Sub

End Class
