Imports ParentalLockGuard

Public Class LogTests

    Private Function WriteLog(ByVal ParamArray lines() As String) As String
        Dim strFile As String = Path.Combine(NewWindowsDir(), "PLG_Log.dat")
        File.WriteAllLines(strFile, lines)
        Return strFile
    End Function

    Private Function Run(ByVal intHour As Integer, ByVal intMinute As Integer, ByVal intSecond As Integer) As String
        Return CStr(New DateTime(2026, 12, 16, intHour, intMinute, intSecond))
    End Function

    Private Function Column(ByVal frm As frmLog, ByVal intColumn As Integer) As String()
        Return frm.ListViewLog.Items.Cast(Of ListViewItem)().Select(Function(itm) itm.SubItems(intColumn).Text).ToArray()
    End Function

    <Fact>
    Public Sub LogListsEachRunWithItsLengthTheTotalAndTheNumberOfRuns()
        ' The last start has no stop yet: it makes no row and no error.
        WriteLog(Run(10, 0, 0), Run(10, 45, 30), Run(11, 0, 0), Run(12, 0, 0), Run(13, 0, 0))
        Dim frm As New frmLog
        Assert.Empty(Pressing(AddressOf frm.Show, "OK"))

        Assert.Equal({Run(10, 0, 0), Run(11, 0, 0)}, Column(frm, 0))
        Assert.Equal({"00:45:30", "01:00:00"}, Column(frm, 2))
        Assert.Equal("01:45:30", frm.lblTimeSpent.Text)
        Assert.Equal("2", frm.lblAllTimesStarted.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub ALineThatIsNotADateShowsTheErrorAndKeepsTheRowsRead()
        WriteLog(Run(10, 0, 0), Run(10, 45, 30), "not a date", Run(12, 0, 0))
        Dim frm As New frmLog
        Dim errors As List(Of Form) = Pressing(AddressOf frm.Show, "OK")

        Assert.Equal("Parental Lock Guard ERROR Detector", Assert.Single(errors).Text)
        Assert.Equal({"00:45:30"}, Column(frm, 2))
        frm.Close()
    End Sub

    <Fact>
    Public Sub ClearLogAsksAndClearsOnYesOnly()
        Dim strFile As String = WriteLog(Run(10, 0, 0), Run(10, 45, 30))
        Dim frm As New frmLog
        frm.Show()

        Dim asked As List(Of Form) = Pressing(AddressOf frm.btnClearLog.PerformClick, "btnNo")
        Assert.Equal("Do you want to clear the log?", DirectCast(Assert.Single(asked), frmMsgbox1).lblText.Text)
        Assert.True(File.Exists(strFile))
        Assert.Equal(1, frm.ListViewLog.Items.Count)

        Dim answered As List(Of Form) = Pressing(AddressOf frm.btnClearLog.PerformClick, "btnYes", "btnOK")
        Assert.Equal("The log has been cleared.", DirectCast(answered(1), frmMsgbox1).lblText.Text)
        Assert.False(File.Exists(strFile))
        Assert.Empty(frm.ListViewLog.Items)
        Assert.Equal("", frm.lblAllTimesStarted.Text)
        frm.Close()
    End Sub

End Class
