Imports Microsoft.Win32
Imports System.IO

''' <summary>
''' Form that removes the guard program as soon as it loads. It writes each step's label to
''' txtUninstallProcess, followed by OK or Failed.
''' </summary>
Public Class frmUninstall

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Declare Function GetWindowsDirectory Lib "kernel32" Alias "GetWindowsDirectoryA" (ByVal lpBuffer As String, ByVal nSize As Integer) As Integer

    Private Sub frmUninstall_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The guard is stopped first. A running ParentalLockGuard.exe cannot be deleted, so
        ' DeletePLG depends on this order.
        Call ShutDownPLG()
        Call AppUninstall()
        Me.Close()
    End Sub

    Private Sub ShutDownPLG()
        txtUninstallProcess.AppendText("Shuting down PLG...")

        Dim proclist() As Process

        proclist = Process.GetProcesses()

        ' Each process has its own Try, so one that has exited or denies access is reported as
        ' Failed and the remaining processes are still checked. OK is written once per killed
        ' process, and nothing follows the label when none match.
        Dim loopproc As Process
        For Each loopproc In proclist
            Try
                ' Only the first 12 characters of the process name are compared. Any process whose
                ' name starts with ParentalLock is killed, not just ParentalLockGuard.
                If (Mid(loopproc.ProcessName, 1, 12) = "ParentalLock") Then
                    loopproc.Kill()
                    txtUninstallProcess.AppendText("OK" & vbNewLine)
                End If
            Catch
                txtUninstallProcess.AppendText("Failed" & vbNewLine)
            End Try
        Next loopproc
    End Sub

    Private Function WindowsDir() As String
        Dim tmpBuf As String
        Dim rtnValue As Integer
        Dim bufSize As Integer

        'Initialize the buffer.
        tmpBuf = Space$(64)
        'Store its length.
        bufSize = 64

        'Call the function.
        rtnValue = GetWindowsDirectory(tmpBuf, bufSize)

        ' The API returns the path length without the terminator. For example, "C:\WINDOWS"
        ' returns 10, and the first 10 characters are kept. A return of 0 gives an empty string.
        WindowsDir = Mid$(tmpBuf, 1, rtnValue)
    End Function

    ''' <summary>
    ''' Every step has its own Try, so a failed step is reported and the later steps still run.
    ''' </summary>
    Private Sub AppUninstall()
        'Uninstall registries:
        Call DeleteRegKey1()
        Call DeleteRegKey2()
        Call DeleteRegKey3()
        Call DeleteRegKey4()
        Call DeleteRegKey5()

        'Uninstall dat files:
        Call DeleteDatFile1()
        Call DeleteDatFile2()
        Call DeleteDatFile3()
        Call DeleteDatFile4()
        Call DeleteDatFile5()
        Call DeleteDatFile6()

        'Uninstall Help files:
        Call DeleteHelpFile1()
        Call DeleteHelpFile2()
        Call DeleteHelpFile3()

        'Uninstall resource files:
        Call DeleteResourceFile1()
        Call DeleteResourceFile2()
        Call DeleteResourceFile3()

        'Uninstall PLG:
        Call DeletePLG()
    End Sub

#Region " Delete Registries "

    Private Sub DeleteRegKey1()
        txtUninstallProcess.AppendText("Deleting registry key 1...")
        Dim regkey1 As RegistryKey = Registry.LocalMachine

        Try
            ' DeleteSubKeyTree throws if the key is missing, so an absent key reports Failed.
            ' Writing under LocalMachine also needs administrator rights.
            regkey1.DeleteSubKeyTree("Software\PLG")
            txtUninstallProcess.AppendText("OK" & vbNewLine)
        Catch
            txtUninstallProcess.AppendText("Failed" & vbNewLine)
        End Try
    End Sub

    Private Sub DeleteRegKey2()
        txtUninstallProcess.AppendText("Deleting registry key 2...")
        Dim regkey2 As RegistryKey = Registry.CurrentUser

        Try
            regkey2.DeleteSubKeyTree("Software\PLG")
            txtUninstallProcess.AppendText("OK" & vbNewLine)
        Catch
            txtUninstallProcess.AppendText("Failed" & vbNewLine)
        End Try
    End Sub

    Private Sub DeleteRegKey3()
        txtUninstallProcess.AppendText("Deleting registry key 3...")
        ' OpenSubKey returns Nothing if the Run key is missing. DeleteValue then throws inside the
        ' Try and the step reports Failed. A missing Win32chk value also reports Failed.
        Dim regkey3 As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)

        Try
            regkey3.DeleteValue("Win32chk")
            regkey3.Close()
            txtUninstallProcess.AppendText("OK" & vbNewLine)
        Catch
            txtUninstallProcess.AppendText("Failed" & vbNewLine)
        End Try
    End Sub

    Private Sub DeleteRegKey4()
        txtUninstallProcess.AppendText("Deleting registry key 4...")
        Dim regkey4 As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)

        Try
            regkey4.DeleteValue("Win32chk")
            regkey4.Close()
            txtUninstallProcess.AppendText("OK" & vbNewLine)
        Catch
            txtUninstallProcess.AppendText("Failed" & vbNewLine)
        End Try
    End Sub

    Private Sub DeleteRegKey5()
        txtUninstallProcess.AppendText("Deleting registry key 5...")
        ' The value Pd is removed, but the PP key itself is left in place.
        Dim regkey5 As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\.NETFramework\PP", True)

        Try
            regkey5.DeleteValue("Pd")
            regkey5.Close()
            txtUninstallProcess.AppendText("OK" & vbNewLine)
        Catch
            txtUninstallProcess.AppendText("Failed" & vbNewLine)
        End Try
    End Sub

#End Region

#Region " Delete dat_cfg Files "

    Private Sub DeleteDatFile1()
        txtUninstallProcess.AppendText("Deleting dat file 1...")

        Try
            ' Attributes are cleared first because File.Delete throws on a read-only file. If the
            ' file is missing, SetAttributes throws and the step reports Failed.
            File.SetAttributes(WindowsDir() & "\PLG_BlackList.dat", FileAttributes.Normal)
            File.Delete(WindowsDir() & "\PLG_BlackList.dat")
            txtUninstallProcess.AppendText("OK" & vbNewLine)
        Catch
            txtUninstallProcess.AppendText("Failed" & vbNewLine)
        End Try
    End Sub

    Private Sub DeleteDatFile2()
        txtUninstallProcess.AppendText("Deleting dat file 2...")

        Try
            File.SetAttributes(WindowsDir() & "\PLG_BlockedList.dat", FileAttributes.Normal)
            File.Delete(WindowsDir() & "\PLG_BlockedList.dat")
            txtUninstallProcess.AppendText("OK" & vbNewLine)
        Catch
            txtUninstallProcess.AppendText("Failed" & vbNewLine)
        End Try
    End Sub

    Private Sub DeleteDatFile3()
        txtUninstallProcess.AppendText("Deleting dat file 3...")

        Try
            File.SetAttributes(WindowsDir() & "\PLG_FolderLockList.dat", FileAttributes.Normal)
            File.Delete(WindowsDir() & "\PLG_FolderLockList.dat")
            txtUninstallProcess.AppendText("OK" & vbNewLine)
        Catch
            txtUninstallProcess.AppendText("Failed" & vbNewLine)
        End Try
    End Sub

    Private Sub DeleteDatFile4()
        txtUninstallProcess.AppendText("Deleting dat file 4...")

        Try
            File.SetAttributes(WindowsDir() & "\PLG_Log.dat", FileAttributes.Normal)
            File.Delete(WindowsDir() & "\PLG_Log.dat")
            txtUninstallProcess.AppendText("OK" & vbNewLine)
        Catch
            txtUninstallProcess.AppendText("Failed" & vbNewLine)
        End Try
    End Sub

    Private Sub DeleteDatFile5()
        txtUninstallProcess.AppendText("Deleting dat file 5...")

        Try
            File.SetAttributes(WindowsDir() & "\PLG_WhiteList.dat", FileAttributes.Normal)
            File.Delete(WindowsDir() & "\PLG_WhiteList.dat")
            txtUninstallProcess.AppendText("OK" & vbNewLine)
        Catch
            txtUninstallProcess.AppendText("Failed" & vbNewLine)
        End Try
    End Sub

    Private Sub DeleteDatFile6()
        txtUninstallProcess.AppendText("Deleting dat file 6...")

        Try
            File.SetAttributes(WindowsDir() & "\PLG_FileLockList.dat", FileAttributes.Normal)
            File.Delete(WindowsDir() & "\PLG_FileLockList.dat")
            txtUninstallProcess.AppendText("OK" & vbNewLine)
        Catch
            txtUninstallProcess.AppendText("Failed" & vbNewLine)
        End Try
    End Sub

#End Region

#Region " Delete Help Files "

    ''' <summary>
    ''' No attributes are cleared here. A read-only help file makes this step report Failed.
    ''' </summary>
    Private Sub DeleteHelpFile1()
        txtUninstallProcess.AppendText("Deleting Help file 1...")

        Try
            File.Delete(WindowsDir() & "\PLG_Help_En.chm")
            txtUninstallProcess.AppendText("OK" & vbNewLine)
        Catch
            txtUninstallProcess.AppendText("Failed" & vbNewLine)
        End Try
    End Sub

    Private Sub DeleteHelpFile2()
        txtUninstallProcess.AppendText("Deleting Help file 2...")

        Try
            File.Delete(WindowsDir() & "\PLG_Help_sr-SP-Latn.chm")
            txtUninstallProcess.AppendText("OK" & vbNewLine)
        Catch
            txtUninstallProcess.AppendText("Failed" & vbNewLine)
        End Try
    End Sub

    Private Sub DeleteHelpFile3()
        txtUninstallProcess.AppendText("Deleting Help file 3...")

        Try
            File.Delete(WindowsDir() & "\PLG_Help_hu.chm")
            txtUninstallProcess.AppendText("OK" & vbNewLine)
        Catch
            txtUninstallProcess.AppendText("Failed" & vbNewLine)
        End Try
    End Sub

#End Region

#Region " Delete resource Files "

    Private Sub DeleteResourceFile1()
        txtUninstallProcess.AppendText("Deleting resource file 1...")

        Try
            ' The recursive Directory.Delete throws on read-only files, so the satellite assembly
            ' is made writable first. The whole culture folder is removed, including any other
            ' files in it.
            File.SetAttributes(WindowsDir() & "\en\ParentalLockGuard.resources.dll", FileAttributes.Normal)
            Directory.Delete(WindowsDir() & "\en", True)
            txtUninstallProcess.AppendText("OK" & vbNewLine)
        Catch
            txtUninstallProcess.AppendText("Failed" & vbNewLine)
        End Try
    End Sub

    Private Sub DeleteResourceFile2()
        txtUninstallProcess.AppendText("Deleting resource file 2...")

        Try
            File.SetAttributes(WindowsDir() & "\sr-SP-Latn\ParentalLockGuard.resources.dll", FileAttributes.Normal)
            Directory.Delete(WindowsDir() & "\sr-SP-Latn", True)
            txtUninstallProcess.AppendText("OK" & vbNewLine)
        Catch
            txtUninstallProcess.AppendText("Failed" & vbNewLine)
        End Try
    End Sub

    Private Sub DeleteResourceFile3()
        txtUninstallProcess.AppendText("Deleting resource file 3...")

        Try
            File.SetAttributes(WindowsDir() & "\hu\ParentalLockGuard.resources.dll", FileAttributes.Normal)
            Directory.Delete(WindowsDir() & "\hu", True)
            txtUninstallProcess.AppendText("OK" & vbNewLine)
        Catch
            txtUninstallProcess.AppendText("Failed" & vbNewLine)
        End Try
    End Sub

#End Region

#Region " Delete PLG "

    ''' <summary>
    ''' This runs last, after ShutDownPLG has killed the process holding the executable.
    ''' </summary>
    Private Sub DeletePLG()
        txtUninstallProcess.AppendText("Deleting PLG...")

        Try
            File.SetAttributes(WindowsDir() & "\ParentalLockGuard.exe", FileAttributes.Normal)
            File.Delete(WindowsDir() & "\ParentalLockGuard.exe")
            txtUninstallProcess.AppendText("OK" & vbNewLine)
        Catch
            txtUninstallProcess.AppendText("Failed" & vbNewLine)
        End Try
    End Sub

#End Region

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
