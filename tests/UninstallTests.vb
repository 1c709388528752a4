Imports Uninstall

Public Class UninstallTests

    Private ReadOnly datFiles() As String = {"PLG_BlackList.dat", "PLG_BlockedList.dat", "PLG_FolderLockList.dat", "PLG_Log.dat", "PLG_WhiteList.dat", "PLG_FileLockList.dat"}
    Private ReadOnly helpFiles() As String = {"PLG_Help_En.chm", "PLG_Help_sr-SP-Latn.chm", "PLG_Help_hu.chm"}
    Private ReadOnly cultures() As String = {"en", "sr-SP-Latn", "hu"}

    ''' <summary>Lays out an installed guard in a new Windows directory and in the registry.</summary>
    Private Function InstallGuard() As String
        Dim strDir As String = NewWindowsDir()
        For Each strFile As String In datFiles.Concat(helpFiles).Concat({"ParentalLockGuard.exe"})
            File.WriteAllText(Path.Combine(strDir, strFile), "x")
        Next
        File.SetAttributes(Path.Combine(strDir, "PLG_Log.dat"), FileAttributes.ReadOnly)
        For Each strCulture As String In cultures
            Directory.CreateDirectory(Path.Combine(strDir, strCulture))
            File.WriteAllText(Path.Combine(strDir, strCulture, "ParentalLockGuard.resources.dll"), "x")
        Next
        For Each hive As RegistryKey In {Registry.LocalMachine, Registry.CurrentUser}
            hive.CreateSubKey("Software\PLG\Ispy").SetValue("Enabled", "x")
            hive.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run").SetValue("Win32chk", "x")
        Next
        Registry.LocalMachine.CreateSubKey("Software\Microsoft\.NETFramework\PP").SetValue("Pd", "x")
        Return strDir
    End Function

    Private Function RunUninstall() As String()
        Dim frm As New frmUninstall
        Dim strText As String = ""
        AddHandler frm.txtUninstallProcess.TextChanged, Sub() strText = frm.txtUninstallProcess.Text
        frm.Show()
        Assert.False(frm.Visible)
        Return strText.Split({vbNewLine}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Fact>
    Public Sub UninstallStopsTheGuardAndRemovesItsFilesAndKeys()
        Dim strDir As String = InstallGuard()
        Dim strGuard As String = Path.Combine(strDir, "ParentalLockGuard")
        File.Copy("/bin/sleep", strGuard)
        Process.Start("chmod", "+x " & strGuard).WaitForExit()
        Dim guard As Process = Process.Start(strGuard, "60")

        Dim lines() As String = RunUninstall()

        Assert.True(guard.WaitForExit(5000))
        Assert.Equal(19, lines.Length)
        Assert.Equal("Shuting down PLG...OK", lines(0))
        Assert.All(lines, Sub(strLine) Assert.EndsWith("...OK", strLine))
        Assert.Equal({"ParentalLockGuard"}, Directory.GetFileSystemEntries(strDir).Select(Function(s) Path.GetFileName(s)))
        For Each hive As RegistryKey In {Registry.LocalMachine, Registry.CurrentUser}
            Assert.Null(hive.OpenSubKey("Software\PLG"))
            Assert.Null(hive.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run").GetValue("Win32chk"))
        Next
        Assert.Null(Registry.LocalMachine.OpenSubKey("Software\Microsoft\.NETFramework\PP").GetValue("Pd"))
    End Sub

    <Fact>
    Public Sub AFailedStepIsReportedAndTheLaterStepsStillRun()
        Dim strDir As String = InstallGuard()
        File.Delete(Path.Combine(strDir, "PLG_BlockedList.dat"))
        Registry.CurrentUser.DeleteSubKeyTree("Software\PLG")

        Dim lines() As String = RunUninstall()

        Assert.Contains("Deleting registry key 2...Failed", lines)
        Assert.Contains("Deleting dat file 2...Failed", lines)
        Assert.Equal("Deleting PLG...OK", lines.Last())
        Assert.Empty(Directory.GetFileSystemEntries(strDir))
    End Sub

End Class
