Imports ParentalLockGuard

Public Class InternetSpyTests

    Private Function Items(ByVal lst As ListBox) As String()
        Return lst.Items.Cast(Of String)().ToArray()
    End Function

    Private Function OpenSpy() As frmInternetSpy
        Dim frm As New frmInternetSpy
        frm.Show()
        Return frm
    End Function

    <Fact>
    Public Sub BlackListIsEditedSavedAndReadBack()
        Dim strDir As String = NewWindowsDir()
        Dim frmMain As New frmPLGmain
        Dim frm As frmInternetSpy = OpenSpy()

        frm.btnAddInBlackList.PerformClick()
        Assert.Empty(frm.lstBlackList.Items)
        frm.txtAddInBlackList.Text = "games.example"
        frm.btnAddInBlackList.PerformClick()
        frm.txtAddInBlackList.Text = "chat.example/?q=a,b"
        GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.txtAddInBlackList, {New KeyEventArgs(Keys.Enter)})
        Assert.Equal({"games.example", "chat.example/?q=a,b"}, Items(frm.lstBlackList))
        Assert.Equal("", frm.txtAddInBlackList.Text)
        frm.lstBlackList.SelectedIndex = 0
        Assert.Equal("games.example", frm.txtBrowseUrl.Text)
        frm.btnRemove.PerformClick()
        frm.btnSave.PerformClick()
        Assert.Empty(Pressing(AddressOf frm.Close, "btnNo"))

        Assert.Equal({"chat.example/?q=a,b"}, File.ReadAllLines(Path.Combine(strDir, "PLG_BlackList.dat")))
        Assert.Equal({"chat.example/?q=a,b"}, Items(OpenSpy().lstBlackList))
        frmMain.Dispose()
    End Sub

    <Fact>
    Public Sub ViewedAndBlockedPagesAreShownAndPutTheirAddressInTheBrowseBox()
        Dim strDir As String = NewWindowsDir()
        File.WriteAllLines(Path.Combine(strDir, "PLG_WhiteList.dat"), {"10:00@ http://news.example", "10:05@ http://school.example"})
        File.WriteAllLines(Path.Combine(strDir, "PLG_BlockedList.dat"), {"10:10@ http://games.example"})
        Dim frmMain As New frmPLGmain
        Dim frm As frmInternetSpy = OpenSpy()

        Assert.Equal({"10:00@ http://news.example", "10:05@ http://school.example"}, Items(frm.lstWhiteList))
        frm.lstWhiteList.SelectedIndex = 1
        Assert.Equal("http://school.example", frm.txtBrowseUrl.Text)
        frm.lstBlockedUrls.SelectedIndex = 0
        Assert.Equal("http://games.example", frm.txtBrowseUrl.Text)
        frm.Close()
        frmMain.Dispose()
    End Sub

    <Fact>
    Public Sub EachEmptyButtonAsksAndEmptiesOnYesOnly()
        Dim strDir As String = NewWindowsDir()
        Dim lists() As String = {"PLG_BlackList.dat", "PLG_WhiteList.dat", "PLG_BlockedList.dat"}
        For Each strList As String In lists
            File.WriteAllLines(Path.Combine(strDir, strList), {"x.example"})
        Next
        Dim frmMain As New frmPLGmain
        Dim frm As frmInternetSpy = OpenSpy()
        Dim buttons() As Button = {frm.btnEmptyBlack, frm.btnEmptyViewed, frm.btnEmptyBlocked}
        Dim boxes() As ListBox = {frm.lstBlackList, frm.lstWhiteList, frm.lstBlockedUrls}

        For i As Integer = 0 To 2
            Assert.Single(Pressing(AddressOf buttons(i).PerformClick, "btnNo"))
            Assert.True(File.Exists(Path.Combine(strDir, lists(i))))
            Assert.Single(boxes(i).Items)
        Next
        Dim answered As List(Of Form) = Pressing(AddressOf frm.btnEmptyViewed.PerformClick, "btnYes", "btnOK")
        Assert.Equal("The list has been emptied.", DirectCast(answered(1), frmMsgbox1).lblText.Text)
        Assert.False(File.Exists(Path.Combine(strDir, lists(1))))
        Assert.Empty(frm.lstWhiteList.Items)
        Assert.Single(frm.lstBlackList.Items)

        answered = Pressing(AddressOf frm.btnEmptyAll.PerformClick, "btnYes", "btnOK")
        Assert.Equal("Do you want to empty all lists?", DirectCast(answered(0), frmMsgbox1).lblText.Text)
        Assert.Empty(Directory.GetFiles(strDir))
        Assert.All(boxes, Sub(lst) Assert.Empty(lst.Items))
        frm.Close()
        frmMain.Dispose()
    End Sub

    <Fact>
    Public Sub ClosingKeepsTheEnableBoxEncryptedAndAsksToSaveUnsavedEdits()
        Dim strDir As String = NewWindowsDir()
        Registry.LocalMachine.DeleteSubKeyTree("Software\PLG\Ispy", False)
        Dim frmMain As New frmPLGmain
        Dim frm As frmInternetSpy = OpenSpy()
        Assert.False(frm.chkEnable.Checked)
        frm.chkEnable.Checked = True
        frm.txtAddInBlackList.Text = "games.example"
        frm.btnAddInBlackList.PerformClick()

        Dim answered As List(Of Form) = Pressing(AddressOf frm.btnClose.PerformClick, "btnYes", "btnOK")
        Assert.Equal({"The black list has changed. Do you want to save it?", "The black list has been saved."}, answered.Select(Function(dlg) DirectCast(dlg, frmMsgbox1).lblText.Text))
        Assert.NotEqual("True", Registry.LocalMachine.OpenSubKey("Software\PLG\Ispy").GetValue("Enabled"))

        frm = OpenSpy()
        Assert.True(frm.chkEnable.Checked)
        Assert.Equal({"games.example"}, Items(frm.lstBlackList))
        frm.txtAddInBlackList.Text = "chat.example"
        frm.btnAddInBlackList.PerformClick()
        Assert.Single(Pressing(AddressOf frm.Close, "btnNo"))
        Assert.Equal({"games.example"}, File.ReadAllLines(Path.Combine(strDir, "PLG_BlackList.dat")))
        frmMain.Dispose()
    End Sub

End Class
