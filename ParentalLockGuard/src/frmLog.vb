Imports System.Text
Imports System.Runtime.InteropServices 'interop með API
Imports System.IO

Public Class frmLog
  Inherits System.Windows.Forms.Form
  Dim LocRM As System.Resources.ResourceManager = New System.Resources.ResourceManager("ParentalLockGuard.WinFormStrings", GetType(frmLog).Assembly) 'Localisation
  ''' <summary>
  ''' Built once per form; both reading and clearing use this path.
  ''' </summary>
  Dim strFileName As String = WindowsDir() & "\PLG_Log.dat"

  Declare Function GetWindowsDirectory Lib "kernel32" Alias "GetWindowsDirectoryA" _
(ByVal lpBuffer As String, ByVal nSize As Integer) As Integer

  Private Function WindowsDir() As String 'API functions to find windows directory
    Dim Res As Integer, WinPath As String
    WinPath = Space$(64)
    ' Res is the count of characters written, so Mid drops the padding spaces.
    Res = GetWindowsDirectory(WinPath, 64)
    WindowsDir = Mid$(WinPath, 1, Res)
  End Function

  Public Sub New()
    MyBase.New()

    'This call is required by the Windows Form Designer.
    InitializeComponent()

  End Sub

  Private Sub ReadLog()
    If Not File.Exists(strFileName) Then Exit Sub
    Dim objReader As New StreamReader(strFileName)
    Dim line As String, line2 As String
    ' Starts at zero, so an empty file shows a 00:00:00 total and 0 runs.
    Dim tspTime, tspAllTimeSpent As TimeSpan
    ListViewLog.Items.Clear()
    Try
      Do
        ' The file holds pairs of lines, start then stop; each pair makes one row, so the row
        ' count is the number of runs.
        line = objReader.ReadLine()
        line2 = objReader.ReadLine()
        ' A start with no stop after it, as in a run not yet ended, makes no row.
        If Not line Is Nothing AndAlso Not line2 Is Nothing Then
          ' Stop minus start, e.g. 10:00:00 to 10:45:30 gives 00:45:30; a line that is not a date
          ' goes to the Catch.
          tspTime = CDate(line2).Subtract(CDate(line)) 'time witch program run
          Dim itm As ListViewItem = ListViewLog.Items.Add(line)
          itm.SubItems.Add(line2)
          itm.SubItems.Add(tspTime.ToString)
          itm = Nothing
          tspAllTimeSpent = tspAllTimeSpent.Add(tspTime) 'add time togeter
        End If
      Loop Until line Is Nothing
      ' Totals are set only after the whole file is read, so on an error the labels keep their old
      ' text while rows already read stay listed.
      lblTimeSpent.Text = tspAllTimeSpent.ToString
      lblAllTimesStarted.Text = CStr(ListViewLog.Items.Count)
    Catch
      MsgBox("There was an error:" & vbCrLf & Err.Number & vbCrLf & _
          Err.Description, MsgBoxStyle.Critical, "Parental Lock Guard ERROR Detector")
    Finally
      objReader.Close()
    End Try
  End Sub

  Private Sub frmLog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ReadLog() 'read log
  End Sub

  Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
    Me.Close()
  End Sub

  Private Sub btnClearLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearLog.Click
    If Not File.Exists(strFileName) Then Exit Sub
    Dim DR As DialogResult
    Dim frmMsgbox As New frmMsgbox1
    With frmMsgbox
      .Text = LocRM.GetString("strLog") 'Log
      .lblImage.ImageIndex = 1 'question
      .lblText.Text = LocRM.GetString("strClearLog") '"Do you want to clear Log?"
      .btnYes.Visible = True
      .btnNo.Visible = True
      .ShowDialog()
    End With
    ' Only Yes clears; any other way of closing the dialog keeps the file.
    DR = frmMsgbox.DialogResult 'First form DialogResult
    If DR = DialogResult.Yes Then
      File.Delete(strFileName) 'delate log
      ListViewLog.Items.Clear() 'clear log
      lblAllTimesStarted.Text = ""
      lblTimeSpent.Text = ""
      Dim frmMsgboxInfo As New frmMsgbox1
      With frmMsgboxInfo
        .Text = LocRM.GetString("strLog") 'Log
        .lblImage.ImageIndex = 3 'information
        .lblText.Text = LocRM.GetString("strLogClear") 'Log has been clear!
        .btnOK.Visible = True
        .ShowDialog()
      End With
    End If
  End Sub

End Class
