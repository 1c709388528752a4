Partial Class frmPLGmain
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
    Friend WithEvents btnInternetSpy As System.Windows.Forms.Button
    Friend WithEvents btnFileLock As System.Windows.Forms.Button
    Friend WithEvents btnLog As System.Windows.Forms.Button
    Friend WithEvents btnRegister As System.Windows.Forms.Button
    Friend WithEvents btnAbout As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.btnInternetSpy = New System.Windows.Forms.Button
        Me.btnFileLock = New System.Windows.Forms.Button
        Me.btnLog = New System.Windows.Forms.Button
        Me.btnRegister = New System.Windows.Forms.Button
        Me.btnAbout = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnInternetSpy
        '
        Me.btnInternetSpy.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnInternetSpy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInternetSpy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInternetSpy.Location = New System.Drawing.Point(24, 12)
        Me.btnInternetSpy.Name = "btnInternetSpy"
        Me.btnInternetSpy.Size = New System.Drawing.Size(160, 24)
        Me.btnInternetSpy.TabIndex = 0
        Me.btnInternetSpy.Text = "Internet spy"
        '
        'btnFileLock
        '
        Me.btnFileLock.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnFileLock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFileLock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFileLock.Location = New System.Drawing.Point(24, 44)
        Me.btnFileLock.Name = "btnFileLock"
        Me.btnFileLock.Size = New System.Drawing.Size(160, 24)
        Me.btnFileLock.TabIndex = 1
        Me.btnFileLock.Text = "File lock"
        '
        'btnLog
        '
        Me.btnLog.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnLog.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLog.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLog.Location = New System.Drawing.Point(24, 76)
        Me.btnLog.Name = "btnLog"
        Me.btnLog.Size = New System.Drawing.Size(160, 24)
        Me.btnLog.TabIndex = 2
        Me.btnLog.Text = "Log"
        '
        'btnRegister
        '
        Me.btnRegister.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnRegister.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRegister.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRegister.Location = New System.Drawing.Point(24, 108)
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.Size = New System.Drawing.Size(160, 24)
        Me.btnRegister.TabIndex = 3
        Me.btnRegister.Text = "Register"
        '
        'btnAbout
        '
        Me.btnAbout.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnAbout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAbout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAbout.Location = New System.Drawing.Point(24, 140)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(160, 24)
        Me.btnAbout.TabIndex = 4
        Me.btnAbout.Text = "About"
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Location = New System.Drawing.Point(24, 180)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(160, 24)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "Exit"
        '
        'frmPLGmain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.SkyBlue
        Me.ClientSize = New System.Drawing.Size(208, 212)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnExit, Me.btnAbout, Me.btnRegister, Me.btnLog, Me.btnFileLock, Me.btnInternetSpy})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmPLGmain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Parental Lock Guard"
        Me.ResumeLayout(False)

    End Sub

End Class
