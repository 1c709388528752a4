''' <summary>
''' Main window of the guard. It opens each settings screen and the timer window and, when it
''' closes, adds the start and stop time of this run to PLG_Log.dat, which frmLog reads back.
''' </summary>
Public Class frmPLGmain

    Private dtStart As DateTime = DateTime.Now

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' PrivateKey.Encrypt and Decrypt derive the key of the stored settings from this passphrase.
        PrivateKey.strKey24 = "ParentalLockGuardKey2026"
    End Sub

    Private Sub frmPLGmain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myTimer As New frmTimer
        ' An owned window, so it closes with the main window.
        myTimer.Show(Me)
    End Sub

    Private Sub frmPLGmain_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Dim strBuffer As String = Space$(64)
        Dim intLength As Integer = frmLog.GetWindowsDirectory(strBuffer, 64)
        Dim strLogFile As String = Mid$(strBuffer, 1, intLength) & "\PLG_Log.dat"

        ' One line for the start and one for the stop, the pair that frmLog shows as one run.
        File.AppendAllText(strLogFile, CStr(dtStart) & vbCrLf & CStr(DateTime.Now) & vbCrLf)
    End Sub

    Private Sub btnInternetSpy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInternetSpy.Click
        Dim myForm As New frmInternetSpy
        myForm.ShowDialog()
    End Sub

    Private Sub btnFileLock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileLock.Click
        Dim myForm As New frmFileLock
        myForm.ShowDialog()
    End Sub

    Private Sub btnLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLog.Click
        Dim myForm As New frmLog
        myForm.ShowDialog()
    End Sub

    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click
        Dim myForm As New frmRegister
        myForm.ShowDialog()
    End Sub

    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        Dim myForm As New frmAbout
        myForm.ShowDialog()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
