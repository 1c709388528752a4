Imports ParentalLockGuard

Public Class RegisterAndAboutTests

    <Fact>
    Public Sub RegisterShowsTheUnlockCodeAndAWrongKeyFails()
        NewWindowsDir()
        Dim frmMain As New frmPLGmain
        Dim frm As New frmRegister
        frm.Show()
        Dim intSerial As Integer = Convert.ToInt32(File.ReadAllText("/etc/machine-id").Substring(0, 8), 16)
        Assert.Equal(Hex(intSerial), frm.txtUnlockCode.Text)

        frm.txtInputKey.Text = "not the key"
        Dim shown As List(Of Form) = Pressing(AddressOf frm.btnRegister.PerformClick, "btnOK")

        Dim frmMessage As frmMsgbox1 = DirectCast(Assert.Single(shown), frmMsgbox1)
        Assert.Equal("The activation key is not valid. " & vbCrLf & "Check the key and try again.", frmMessage.lblText.Text)
        Assert.Equal(1, frmMessage.lblImage.ImageIndex)
        Assert.False(frm.Visible)
        frmMain.Dispose()
    End Sub

    <Fact>
    Public Sub AboutShowsTheAssemblysTitleVersionAndCopyright()
        Dim frm As New frmAbout
        frm.Show()
        Assert.Equal("Parental Lock Guard", frm.lblTitle.Text)
        Assert.Equal("Version 1.0.0.0", frm.lblVersion.Text)
        Assert.Equal("Copyright © 2026", frm.lblCopyright.Text)
        Assert.Equal("This copy is registered.", frm.lblRegText2.Text)

        frm.btnClose.PerformClick()
        Assert.False(frm.Visible)
    End Sub

End Class
