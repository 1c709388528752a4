Option Explicit On 
Option Strict On

Imports Microsoft.Win32
Imports System.ComponentModel
Imports System.IO

Partial Public Class frmFileLock
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Built once per form instance, before the constructor body runs.
    ''' </summary>
    Private strFileLockList As String = WindowsDir() & "\PLG_FileLockList.dat"

    Private Declare Function GetWindowsDirectory Lib "kernel32" Alias _
    "GetWindowsDirectoryA" (ByVal lpBuffer As String, ByVal nSize As Integer) As Integer

    Private Function WindowsDir() As String

        Dim strString As String = Space$(64)

        Dim iLen As Integer, iReturn As Integer

        iLen = 64

        iReturn = GetWindowsDirectory(strString, iLen)

        ' The API returns the number of characters it wrote, so Mid drops the space padding;
        ' "C:\Windows" returns 10.
        Return Mid$(strString, 1, iReturn)

    End Function

    Private Function isInList(ByVal lstObj As ListBox, ByVal strUrl As String) As Boolean
        Dim I As Integer
        isInList = False
        Try
            For I = 0 To lstObj.Items.Count - 1
                If strUrl = lstObj.Items(I).ToString Then
                    isInList = True
                    Exit For
                End If
            Next
        Catch
            isInList = False
        End Try
    End Function

    Private Sub ReadFileLockList()
        If Not File.Exists(strFileLockList) Then Exit Sub

        Dim FileNumber As Short
        Dim FileReaded As String

        Try
            FileNumber = CType(FreeFile(), Short)
            FileOpen(FileNumber, strFileLockList, OpenMode.Input)

            Do While Not EOF(FileNumber)
                ' LineInput reads back each name whole, as SaveFileLockList writes it, one per line.
                FileReaded = LineInput(FileNumber)
                If Not isInList(ListBoxFiles, FileReaded) Then
                    ListBoxFiles.Items.Add(FileReaded)
                End If
            Loop
        Catch
            MsgBox("There was an error:" & vbCrLf & Err.Number & vbCrLf & Err.Description, MsgBoxStyle.Critical, "Parental Lock Guard ERROR Detector")
        Finally
            FileClose(FileNumber)
        End Try
    End Sub

    Private Sub SaveFileLockList()
        ' The file is left hidden on close, so it is deleted first and then created fresh.
        If File.Exists(strFileLockList) Then File.Delete(strFileLockList)

        Try
            ' Using closes the file on the error path too.
            Using sw As StreamWriter = File.CreateText(strFileLockList)

                Dim I As Short
                For I = 0 To CType(ListBoxFiles.Items.Count - 1, Short)
                    sw.WriteLine(ListBoxFiles.Items(I).ToString)
                Next

                sw.Flush()
                sw.Close()
            End Using
        Catch
            MsgBox("There was an error:" & vbCrLf & Err.Number & vbCrLf & Err.Description, MsgBoxStyle.Critical, "Parental Lock Guard ERROR Detector")
        End Try
    End Sub

    Private Sub frmFileLock_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReadRegFileLockValue()
        ReadFileLockList()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        OpenFileDialog1.ShowDialog()
        ' A cancelled dialog or a missing file adds nothing.
        If Not File.Exists(OpenFileDialog1.FileName) Then Exit Sub


        ' Only the bare name is kept: "C:\Games\game.exe" is stored as "game".
        Dim strVal As String = Path.GetFileNameWithoutExtension(OpenFileDialog1.FileName)

        If Not isInList(ListBoxFiles, strVal) Then
            ListBoxFiles.Items.Add(strVal)
            btnSave.Enabled = True
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The setting is saved only here; closing the window any other way keeps the old stored
        ' value.
        WritteRegFileLockEnabled()
        Me.Close()
    End Sub

    Private Sub frmFileLock_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        If File.Exists(strFileLockList) Then
            ' This replaces all existing attributes with Hidden alone.
            File.SetAttributes(strFileLockList, FileAttributes.Hidden)
        End If
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If ListBoxFiles.SelectedItems.Count > 0 Then
            ' Only the item at SelectedIndex is removed.
            ListBoxFiles.Items.RemoveAt(ListBoxFiles.SelectedIndex)
            btnSave.Enabled = True
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveFileLockList()
        btnSave.Enabled = False
    End Sub

    Private Sub WritteRegFileLockEnabled()
        Dim reg As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\PLG\FileLock")

        ' Unchecked is stored as "False"; Checked and Indeterminate both become "True".
        reg.SetValue("Enabled", PrivateKey.Encrypt(CStr(CBool(chkEnable.CheckState))))
        reg.Close()
    End Sub

    Private Sub ReadRegFileLockValue()
        Dim RegLocalMachineKey As RegistryKey = Registry.LocalMachine
        Dim RegKey As RegistryKey
        Try
            RegKey = RegLocalMachineKey.OpenSubKey("Software\PLG\FileLock")
            ' A missing key, a failed decrypt or an unparsable value all fall to the Catch, which
            ' leaves the lock off.
            Dim boolEnabled As Boolean = CType(PrivateKey.Decrypt(CType(RegKey.GetValue("Enabled"), String)), Boolean)
            RegKey.Close()

            chkEnable.Checked = boolEnabled
        Catch
            chkEnable.Checked = False
        End Try
    End Sub
End Class
