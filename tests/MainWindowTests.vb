Imports ParentalLockGuard

Public Class MainWindowTests

    <Fact>
    Public Sub MainWindowOpensEachScreenShowsTheTimerAndLogsItsRun()
        Dim strDir As String = NewWindowsDir()
        Dim frmMain As New frmPLGmain
        frmMain.Show()
        Assert.IsType(Of frmTimer)(Assert.Single(frmMain.OwnedForms))

        Dim screens As New Dictionary(Of Button, Type) From {
            {frmMain.btnInternetSpy, GetType(frmInternetSpy)}, {frmMain.btnFileLock, GetType(frmFileLock)},
            {frmMain.btnLog, GetType(frmLog)}, {frmMain.btnRegister, GetType(frmRegister)}, {frmMain.btnAbout, GetType(frmAbout)}}
        For Each screen As KeyValuePair(Of Button, Type) In screens
            Dim opened As List(Of Form) = Answering(AddressOf screen.Key.PerformClick, Sub(frm) frm.Close())
            Assert.IsType(screen.Value, Assert.Single(opened))
        Next

        frmMain.btnExit.PerformClick()
        Pump(500)
        Assert.Equal(2, File.ReadAllLines(Path.Combine(strDir, "PLG_Log.dat")).Length)
        Dim frmRuns As New frmLog
        frmRuns.Show()
        Assert.Equal(1, frmRuns.ListViewLog.Items.Count)
        Assert.Equal("1", frmRuns.lblAllTimesStarted.Text)
        frmRuns.Close()
    End Sub

    <Fact>
    Public Sub TimerCountsTheTimeSinceItOpened()
        Dim frm As New frmTimer
        frm.Show()
        Assert.Equal("00:00:00", frm.lblTime.Text)
        Dim dtUntil As DateTime = DateTime.Now.AddSeconds(5)
        Do While frm.lblTime.Text <> "00:00:02" AndAlso DateTime.Now < dtUntil
            Pump(50)
        Loop
        Assert.Equal("00:00:02", frm.lblTime.Text)
        frm.Close()
    End Sub

End Class
