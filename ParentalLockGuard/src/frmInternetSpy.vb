' Runs a parental web-monitoring window. Three ListBoxes mirror three files in the Windows
' directory, and a checkbox mirrors an "Enabled" value under HKLM\Software\PLG\Ispy. On Load the
' registry value and all three files are read into the controls. The black list is the only list
' that gains or loses single entries here, and each change marks the form dirty until Save writes
' it back one entry per line. The Empty buttons confirm through frmMsgbox1 dialogs, then delete a
' file and clear its ListBox. Closing hides the existing files and, if the black list is dirty,
' offers to save it.
Imports Microsoft.Win32
Imports System.IO
Imports System.ComponentModel

Public Class frmInternetSpy
    Inherits System.Windows.Forms.Form

    'Windows API
    Private Declare Function GetWindowsDirectory Lib "kernel32" Alias "GetWindowsDirectoryA" (ByVal lpBuffer As String, ByVal nSize As Integer) As Integer

    'Windows Object
    Dim SWs As New SHDocVw.ShellWindows
    Dim Doc As SHDocVw.WebBrowser
    ''' <summary>
    ''' Looks up, by key, the localized captions and messages shown in every frmMsgbox1 dialog on
    ''' this form.
    ''' </summary>
    Dim LocRM As New Resources.ResourceManager("ParentalLockGuard.WinFormStrings", GetType(frmInternetSpy).Assembly)

    'Blacklist names and paths
    Dim strPathBlackList As String = WindowsDir() & "\" & "PLG_BlackList.dat"
    ''' <summary>
    ''' Like the black-list path, these are built once, when the form is constructed, from
    ''' WindowsDir plus a fixed file name, and used unchanged for the form's lifetime.
    ''' </summary>
    Dim strPathWhiteList As String = WindowsDir() & "\" & "PLG_WhiteList.dat"
    Dim strPathBlockedList As String = WindowsDir() & "\" & "PLG_BlockedList.dat"

    ''' <summary>
    ''' Set when an entry is added to or removed from lstBlackList, and cleared on Load and Save.
    ''' Closing reads it to decide whether to offer a save.
    ''' </summary>
    Dim boolDirty As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Fills a 64-character buffer through the ANSI GetWindowsDirectory call, which returns the
    ''' number of characters it wrote. Mid keeps just those: a return of 10 keeps the first 10
    ''' characters and drops the padding spaces. A return of 0 gives an empty string, so the list
    ''' paths then start with "\".
    ''' </summary>
    Private Function WindowsDir() As String
        ' Purpose   : Returns the path to the Windows Directory
        Dim lpBuffer As String
        Dim nSize As Integer
        Dim r As Integer

        lpBuffer = Space(64)
        nSize = 64
        r = GetWindowsDirectory(lpBuffer, nSize)
        Return Mid(lpBuffer, 1, r)
    End Function

    ''' <summary>
    ''' Compares strUrl with each item's text using the = operator and stops at the first match. Any
    ''' exception while reading the items gives False, the same as no match.
    ''' </summary>
    Private Function isInList(ByVal lstObj As ListBox, ByVal strUrl As String) As Boolean
        Dim i As Integer
        isInList = False
        Try
            For i = 0 To (lstObj.Items.Count - 1)
                If strUrl = lstObj.Items.Item(i).ToString Then
                    isInList = True
                    Exit For
                End If
            Next
        Catch
            isInList = False
        End Try
    End Function

    ''' <summary>
    ''' Appends each line of the black-list file to lstBlackList, skipping lines already present, so
    ''' repeated lines in the file load as one entry. A missing file leaves the list as it is. A
    ''' read error shows the error number and text, and Finally closes the file number either way.
    ''' </summary>
    Private Sub ReadBlackList()
        'Variables
        Dim FileNumber As Short

        If File.Exists(strPathBlackList) Then
            'Reading in the header file
            Try
                FileNumber = FreeFile()
                FileOpen(FileNumber, strPathBlackList, OpenMode.Input)
                Dim tmp As String

                While EOF(FileNumber) = False
                    ' LineInput reads each line whole, as SaveBlackList writes it, so an entry
                    ' with a comma or quotes in it reads back as it was saved.
                    tmp = LineInput(FileNumber)
                    If isInList(lstBlackList, tmp) = False Then
                        lstBlackList.Items.Add(tmp)
                    End If
                End While
            Catch
                MsgBox("There was an error:" + vbNewLine + CStr(Err.Number) + vbNewLine + Err.Description, MsgBoxStyle.Critical, "Parental Lock Guard ERROR Detector")
            Finally
                FileClose(FileNumber)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Replaces the file: the old one is deleted, then each item is written on its own line in list
    ''' order, the format ReadBlackList reads back. An empty list leaves an empty file. Errors only
    ''' show a message, so btnSave_Click still clears the dirty flag afterwards.
    ''' </summary>
    Private Sub SaveBlackList()
        If File.Exists(strPathBlackList) Then
            File.Delete(strPathBlackList)
        End If

        'Variables
        Dim I As Int16
        Try
            ' Using closes the file on the error path too, so a later save or delete can reach it.
            Using sw As StreamWriter = File.CreateText(strPathBlackList)
                For I = 0 To lstBlackList.Items.Count - 1
                    sw.WriteLine(lstBlackList.Items.Item(I).ToString)
                Next
                sw.Flush()
                sw.Close()
            End Using
        Catch
            MsgBox("There was an error:" + vbNewLine + CStr(Err.Number) + vbNewLine + Err.Description, MsgBoxStyle.Critical, "Parental Lock Guard ERROR Detector")
        End Try
    End Sub

    ''' <summary>
    ''' Unlike ReadBlackList, this uses Input, which reads one delimited field per call, and adds
    ''' every field with no duplicate check.
    ''' </summary>
    Private Sub ReadWhiteList()
        'Variables
        Dim FileNumber As Short

        If File.Exists(strPathWhiteList) Then
            'Reading in the header file
            Try
                FileNumber = FreeFile()
                FileOpen(FileNumber, strPathWhiteList, OpenMode.Input)
                Dim tmp As String

                While EOF(FileNumber) = False
                    Input(FileNumber, tmp)
                    lstWhiteList.Items.Add(tmp)
                End While
            Catch
                MsgBox("There was an error:" + vbNewLine + CStr(Err.Number) + vbNewLine + Err.Description, MsgBoxStyle.Critical, "Parental Lock Guard ERROR Detector")
            Finally
                FileClose(FileNumber)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same shape as ReadWhiteList, feeding lstBlockedUrls from the blocked-list file.
    ''' </summary>
    Private Sub ReadBlockedList()
        'Variables
        Dim FileNumber As Short

        If File.Exists(strPathBlockedList) Then
            'Reading in the header file
            Try
                FileNumber = FreeFile()
                FileOpen(FileNumber, strPathBlockedList, OpenMode.Input)
                Dim tmp As String

                While EOF(FileNumber) = False
                    Input(FileNumber, tmp)
                    lstBlockedUrls.Items.Add(tmp)
                End While
            Catch
                MsgBox("There was an error:" + vbNewLine + CStr(Err.Number) + vbNewLine + Err.Description, MsgBoxStyle.Critical, "Parental Lock Guard ERROR Detector")
            Finally
                FileClose(FileNumber)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Stores the checkbox as Boolean text. CheckState Unchecked (0) gives "False", while Checked
    ''' (1) or Indeterminate (2) gives "True". That text passes through PrivateKey.Encrypt before
    ''' being written as Enabled. CreateSubKey opens the key or makes it if absent.
    ''' </summary>
    Private Sub WritteRegInternetSpyEnabled()
        Dim RegKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\PLG\Ispy")
        RegKey.SetValue("Enabled", PrivateKey.Encrypt(CStr(CBool(chkEnable.CheckState))))
        RegKey.Close()
    End Sub

    ''' <summary>
    ''' Reverses WritteRegInternetSpyEnabled. The decrypted text, "True" or "False", is converted to
    ''' Boolean when assigned to Checked. If the key is missing, OpenSubKey returns Nothing, and the
    ''' resulting exception lands in Catch, so the box starts unchecked.
    ''' </summary>
    Private Sub ReadRegInternetSpyValue()
        Dim strValue As String
        Dim RegKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine

        Try
            'Open Registry Key
            RegKey = RegKey.OpenSubKey("Software\PLG\Ispy")
            'Set tweaks details
            strValue = PrivateKey.Decrypt(RegKey.GetValue("Enabled"))
            RegKey.Close()
            chkEnable.Checked = strValue
        Catch
            chkEnable.Checked = False
        End Try
    End Sub

    ''' <summary>
    ''' This handler is the only place the checkbox is written to the registry; closing the form
    ''' another way leaves the stored value as it was. Me.Close then raises Closing, which may still
    ''' offer to save the black list.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        WritteRegInternetSpyEnabled()

        Me.Close()
    End Sub

    Private Sub btnAddInBlackList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddInBlackList.Click
        AddInBlackList()
    End Sub

    ''' <summary>
    ''' Adds the typed text as it stands, then clears the box and marks the list dirty; empty text
    ''' does nothing. Duplicates typed here stay until a save and reload, when ReadBlackList drops
    ''' them.
    ''' </summary>
    Private Sub AddInBlackList()
        If txtAddInBlackList.Text = "" Then
            Exit Sub
        End If

        lstBlackList.Items.Add(txtAddInBlackList.Text)

        txtAddInBlackList.Text = ""
        btnSave.Enabled = True
        boolDirty = True
    End Sub

    ''' <summary>
    ''' Fills the checkbox and all three lists, then disables Save and clears the dirty flag, since
    ''' what was just loaded matches the files.
    ''' </summary>
    Private Sub frmInternetSpy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReadRegInternetSpyValue()

        ReadBlackList()

        ReadWhiteList()

        ReadBlockedList()

        btnSave.Enabled = False
        boolDirty = False
    End Sub

    ''' <summary>
    ''' RemoveAt uses SelectedIndex, so only the lowest selected item is removed even when several
    ''' are selected.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If lstBlackList.SelectedItems.Count > 0 Then
            lstBlackList.Items.RemoveAt(lstBlackList.SelectedIndex)

            btnSave.Enabled = True
            boolDirty = True
        End If
    End Sub

    ''' <summary>
    ''' Pressing Enter in the text box does the same as the Add button.
    ''' </summary>
    Private Sub txtAddInBlackList_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAddInBlackList.KeyUp
        If e.KeyCode = Keys.Enter Then
            AddInBlackList()
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveBlackList()

        btnSave.Enabled = False
        boolDirty = False
    End Sub

    ''' <summary>
    ''' The confirmation dialog is modal, and its DialogResult is read after ShowDialog returns.
    ''' Only Yes empties the list and shows the success dialog; closing the dialog any other way
    ''' counts as no.
    ''' </summary>
    Private Sub btnEmptyBlack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmptyBlack.Click
        Dim msgBox1 As New frmMsgbox1
        Dim response As New System.Windows.Forms.DialogResult

        msgBox1.Text = LocRM.GetString("strInternetSpy")
        msgBox1.lblImage.ImageIndex = 1
        msgBox1.lblText.Text = LocRM.GetString("strEmptyBlackList")
        msgBox1.btnYes.Visible = True
        msgBox1.btnNo.Visible = True
        msgBox1.ShowDialog()

        response = msgBox1.DialogResult
        If (response = DialogResult.Yes) Then
            EmptyBlackList()
            Dim msgBox2 As New frmMsgbox1
            msgBox2.Text = LocRM.GetString("strInternetSpy")
            msgBox2.lblImage.ImageIndex = 3
            msgBox2.lblText.Text = LocRM.GetString("strEmptyListSuccess")
            msgBox2.btnOK.Visible = True
            msgBox2.ShowDialog()
        End If
    End Sub

    Private Sub EmptyBlackList()
        ' The ListBox is cleared even when no file is saved yet, so unsaved additions go too.
        lstBlackList.Items.Clear()
        If Not (File.Exists(strPathBlackList)) Then
            Exit Sub
        End If

        File.Delete(strPathBlackList)
    End Sub

    ''' <summary>
    ''' Clears lstWhiteList and its file after the same Yes/No confirmation as btnEmptyBlack_Click.
    ''' </summary>
    Private Sub btnEmptyViewed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmptyViewed.Click
        Dim msgBox1 As New frmMsgbox1
        Dim response As New System.Windows.Forms.DialogResult

        msgBox1.Text = LocRM.GetString("strInternetSpy")
        msgBox1.lblImage.ImageIndex = 1
        msgBox1.lblText.Text = LocRM.GetString("strEmptyViewedList")
        msgBox1.btnYes.Visible = True
        msgBox1.btnNo.Visible = True
        msgBox1.ShowDialog()

        response = msgBox1.DialogResult
        If (response = DialogResult.Yes) Then
            EmptyWhiteList()
            Dim msgBox2 As New frmMsgbox1
            msgBox2.Text = LocRM.GetString("strInternetSpy")
            msgBox2.lblImage.ImageIndex = 3
            msgBox2.lblText.Text = LocRM.GetString("strEmptyListSuccess")
            msgBox2.btnOK.Visible = True
            msgBox2.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the file before clearing, so if File.Delete throws, the ListBox keeps its items.
    ''' </summary>
    Private Sub EmptyWhiteList()
        If Not (File.Exists(strPathWhiteList)) Then
            Exit Sub
        End If

        File.Delete(strPathWhiteList)
        lstWhiteList.Items.Clear()
    End Sub

    Private Sub EmptyBlockedList()
        If Not (File.Exists(strPathBlockedList)) Then
            Exit Sub
        End If

        File.Delete(strPathBlockedList)
        lstBlockedUrls.Items.Clear()
    End Sub

    ''' <summary>
    ''' One confirmation empties all three lists in a row, followed by a single success dialog with
    ''' its own message.
    ''' </summary>
    Private Sub btnEmptyAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmptyAll.Click
        Dim msgBox1 As New frmMsgbox1
        Dim response As New System.Windows.Forms.DialogResult

        msgBox1.Text = LocRM.GetString("strInternetSpy")
        msgBox1.lblImage.ImageIndex = 1
        msgBox1.lblText.Text = LocRM.GetString("strEmptyAllLists")
        msgBox1.btnYes.Visible = True
        msgBox1.btnNo.Visible = True
        msgBox1.ShowDialog()

        response = msgBox1.DialogResult
        If (response = DialogResult.Yes) Then
            EmptyBlackList()
            ' Each Empty call deletes its file and clears its ListBox. The viewed and blocked ones
            ' skip both when their own file is missing.
            EmptyWhiteList()
            EmptyBlockedList()
            Dim msgBox2 As New frmMsgbox1
            msgBox2.Text = LocRM.GetString("strInternetSpy")
            msgBox2.lblImage.ImageIndex = 3
            msgBox2.lblText.Text = LocRM.GetString("strEmptyAllListSuccess")
            msgBox2.btnOK.Visible = True
            msgBox2.ShowDialog()
        End If
    End Sub

    Private Sub btnEmptyBlocked_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmptyBlocked.Click
        Dim msgBox1 As New frmMsgbox1
        Dim response As New System.Windows.Forms.DialogResult

        msgBox1.Text = LocRM.GetString("strInternetSpy")
        msgBox1.lblImage.ImageIndex = 1
        msgBox1.lblText.Text = LocRM.GetString("strEmptyBlockedList")
        msgBox1.btnYes.Visible = True
        msgBox1.btnNo.Visible = True
        msgBox1.ShowDialog()

        response = msgBox1.DialogResult
        If (response = DialogResult.Yes) Then
            EmptyBlockedList()
            Dim msgBox2 As New frmMsgbox1
            msgBox2.Text = LocRM.GetString("strInternetSpy")
            msgBox2.lblImage.ImageIndex = 3
            msgBox2.lblText.Text = LocRM.GetString("strEmptyListSuccess")
            msgBox2.btnOK.Visible = True
            msgBox2.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected entry whole into txtBrowseUrl for btnBrowse. Items in the other two
    ''' lists are cut at "@" first.
    ''' </summary>
    Private Sub lstBlackList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBlackList.SelectedIndexChanged
        If lstBlackList.SelectedItems.Count > 0 Then
            txtBrowseUrl.Text = lstBlackList.SelectedItem.ToString
        End If
    End Sub

    ''' <summary>
    ''' Process.Start hands the text to the shell, which opens it with the registered handler, such
    ''' as the default browser for a web address.
    ''' </summary>
    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        If Not (txtBrowseUrl.Text = "") Then
            System.Diagnostics.Process.Start(txtBrowseUrl.Text)
        End If
    End Sub

    Private Sub lstWhiteList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstWhiteList.SelectedIndexChanged
        If lstWhiteList.SelectedItems.Count > 0 Then
            Dim start As Integer
            Dim url As String

            ' InStr is 1-based, while Substring is 0-based. For "a @ b", InStr gives 3, so start
            ' is 4, and Substring(4) returns "b", dropping the "@" and the character after it.
            ' With no "@", InStr gives 0, so start is 1 and only the first character is dropped.
            start = InStr(lstWhiteList.SelectedItem.ToString, "@", CompareMethod.Text) + 1
            url = lstWhiteList.SelectedItem.ToString.Substring(start)

            txtBrowseUrl.Text = url
        End If
    End Sub

    ''' <summary>
    ''' Uses the same "@" cut as lstWhiteList_SelectedIndexChanged to fill txtBrowseUrl.
    ''' </summary>
    Private Sub lstBlockedUrls_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBlockedUrls.SelectedIndexChanged
        If lstBlockedUrls.SelectedItems.Count > 0 Then
            Dim start As Integer
            Dim url As String

            start = InStr(lstBlockedUrls.SelectedItem.ToString, "@", CompareMethod.Text) + 1
            url = lstBlockedUrls.SelectedItem.ToString.Substring(start)

            txtBrowseUrl.Text = url
        End If
    End Sub

    ''' <summary>
    ''' SetAttributes replaces each existing file's attributes with Hidden alone. After that, if the
    ''' black list changed since the last load or save, the user is asked whether to save; No
    ''' discards the edits. The form closes either way, since e.Cancel is never set.
    ''' </summary>
    Private Sub frmInternetSpy_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        If System.IO.File.Exists(strPathBlackList) = True Then
            System.IO.File.SetAttributes(strPathBlackList, FileAttributes.Hidden)
        End If
        If System.IO.File.Exists(strPathWhiteList) = True Then
            System.IO.File.SetAttributes(strPathWhiteList, FileAttributes.Hidden)
        End If
        If System.IO.File.Exists(strPathBlockedList) = True Then
            System.IO.File.SetAttributes(strPathBlockedList, FileAttributes.Hidden)
        End If
        If boolDirty Then
            Dim msgBox1 As New frmMsgbox1
            Dim response As New System.Windows.Forms.DialogResult
            msgBox1.Text = LocRM.GetString("strInternetSpy")
            msgBox1.lblImage.ImageIndex = 1
            msgBox1.lblText.Text = LocRM.GetString("strSaveBlackList")
            msgBox1.btnYes.Visible = True
            msgBox1.btnNo.Visible = True
            msgBox1.ShowDialog()

            response = msgBox1.DialogResult
            If (response = DialogResult.Yes) Then
                SaveBlackList()
                Dim msgBox2 As New frmMsgbox1
                msgBox2.Text = LocRM.GetString("strInternetSpy")
                msgBox2.lblImage.ImageIndex = 3
                msgBox2.lblText.Text = LocRM.GetString("strBlackListSaved")
                msgBox2.btnOK.Visible = True
                msgBox2.ShowDialog()
            End If
        End If
    End Sub
End Class
