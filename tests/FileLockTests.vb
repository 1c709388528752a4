Imports ParentalLockGuard

Public Class FileLockTests

    <Fact>
    Public Sub LockedProgramsAreAddedRemovedSavedAndReadBack()
        Dim strDir As String = NewWindowsDir()
        Dim strGame As String = Path.Combine(strDir, "game.exe")
        Dim strChess As String = Path.Combine(strDir, "chess.exe")
        File.WriteAllText(strGame, "x")
        File.WriteAllText(strChess, "x")
        Dim frmMain As New frmPLGmain
        Dim frm As New frmFileLock
        frm.Show()
        ' The dialog opens where the user last browsed, as Mono remembers it; the test starts it here.
        frm.OpenFileDialog1.InitialDirectory = strDir

        Answering(AddressOf frm.btnAdd.PerformClick, Sub(dlg) Press(dlg, "Cancel"))
        Assert.Empty(frm.ListBoxFiles.Items)
        Assert.False(frm.btnSave.Enabled)
        For Each strFile As String In {strGame, strChess, strGame}
            Answering(AddressOf frm.btnAdd.PerformClick, Sub(dlg) Choose(dlg, strFile))
        Next
        Assert.Equal({"game", "chess"}, frm.ListBoxFiles.Items.Cast(Of String)())
        frm.ListBoxFiles.SelectedIndex = 0
        frm.btnRemove.PerformClick()
        frm.btnSave.PerformClick()
        frm.Close()

        Assert.Equal({"chess"}, File.ReadAllLines(Path.Combine(strDir, "PLG_FileLockList.dat")))
        Dim frmAgain As New frmFileLock
        frmAgain.Show()
        Assert.Equal({"chess"}, frmAgain.ListBoxFiles.Items.Cast(Of String)())
        frmAgain.Close()
        frmMain.Dispose()
    End Sub

    <Fact>
    Public Sub EnableBoxIsKeptEncryptedAndIsOffWithoutAStoredValue()
        NewWindowsDir()
        Registry.LocalMachine.DeleteSubKeyTree("Software\PLG\FileLock", False)
        Dim frmMain As New frmPLGmain
        Dim frm As New frmFileLock
        frm.Show()
        Assert.False(frm.chkEnable.Checked)
        frm.chkEnable.Checked = True
        frm.btnClose.PerformClick()

        Assert.NotEqual("True", Registry.LocalMachine.OpenSubKey("Software\PLG\FileLock").GetValue("Enabled"))
        Dim frmAgain As New frmFileLock
        frmAgain.Show()
        Assert.True(frmAgain.chkEnable.Checked)
        frmAgain.Close()
        frmMain.Dispose()
    End Sub

End Class
