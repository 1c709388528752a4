Imports Microsoft.Win32

Public Class frmRegister

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Dim LocRM As New System.Resources.ResourceManager("ParentalLockGuard.WinFormStrings", GetType(frmRegister).Assembly)

    Private fso As Scripting.FileSystemObject = New Scripting.FileSystemObjectClass

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Hex gives uppercase digits without leading zeros, so serial 305441741 shows as
            ' "1234ABCD".
            Me.txtUnlockCode.Text = Hex(fso.Drives.Item("C:\").SerialNumber)
        Catch 'If there is no Hard Drive
            Me.txtUnlockCode.Text = "11111111"
        End Try

    End Sub

    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click
        Dim Pass As String, InputPass As String

        Try

            ' Encrypt user's activation code to make the activation key
            Pass = PrivateKey.Encrypt(Hex(fso.Drives.Item("C:\").SerialNumber))

            ' Get the activation key that the user supplied
            InputPass = txtInputKey.Text

            ' Compare them together to see if they match
            If Pass = InputPass Then
                ' Register the user
                WritteRegKey()

                Dim frmMessage As New frmMsgbox1

                frmMessage.Text = LocRM.GetString("strRegister")
                frmMessage.lblImage.ImageIndex = 4
                frmMessage.lblText.Text = LocRM.GetString("strRegSuccess")
                frmMessage.btnOK.Visible = True

                frmMessage.ShowDialog()
                ' The form closes after either result, so a failed attempt means reopening it.
                Me.Close()
            Else
                ' Wrong information was given
                Dim frmMessage As New frmMsgbox1

                frmMessage.Text = LocRM.GetString("strRegister")
                frmMessage.lblImage.ImageIndex = 1
                frmMessage.lblText.Text = LocRM.GetString("strRegFailure1") & " " & vbCrLf & LocRM.GetString("strRegFailure2")
                frmMessage.btnOK.Visible = True
                frmMessage.ShowDialog()
                Me.Close()
            End If
        Catch
            MsgBox("There was an error:" & vbCrLf & Err.Number & vbCrLf & Err.Description, MsgBoxStyle.Critical, "Parental Lock Guard ERROR Detector")
        End Try
    End Sub

    Private Sub WritteRegKey()
        Dim regkey As Microsoft.Win32.RegistryKey = Registry.LocalMachine

        ' Writing under LocalMachine needs admin rights. A failure here jumps to Catch before any
        ' success message.
        regkey = Registry.LocalMachine.CreateSubKey("Software\Microsoft\.NETFramework\PP")
        ' CDate and CStr follow the current culture, so the stored text varies by locale.
        regkey.SetValue("Cr", PrivateKey.Encrypt(CStr(CDate("12.03.2001"))))
    End Sub
End Class
