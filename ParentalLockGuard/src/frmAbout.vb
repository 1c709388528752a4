Option Strict On
Option Explicit On 

#Region " Imports "

Imports System
Imports Microsoft.Win32
Imports Microsoft.Win32.Registry

#End Region

''' <summary>
''' About box that always shows the product as registered; the register and buy controls are hidden
''' on load.
''' </summary>
Public Class frmAbout
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' GetString returns Nothing for a key missing from WinFormStrings, which leaves the label
    ''' blank.
    ''' </summary>
    Private LocRM As New System.Resources.ResourceManager("ParentalLockGuard.WinFormStrings", GetType(frmRegister).Assembly)

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()


        'Add any initialization after the InitializeComponent() call
    End Sub

#End Region

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myAssemblyInfo As New AssemblyInfo

        lblTitle.Text = myAssemblyInfo.Title
        lblVersion.Text = String.Format("Version {0}", myAssemblyInfo.Version)
        lblCopyright.Text = myAssemblyInfo.Copyright

        btnRegister.Visible = False
        btnBuyOnline.Visible = False
        lblRegText3.Visible = False
        lblRegText2.Text = LocRM.GetString("strRegTextSuccess")
    End Sub
    Private Function intDaysLeft() As Integer

        Dim dtCreate As DateTime
        Dim dtExpire As DateTime
        Dim daysLeft As Integer
        Dim regKey As RegistryKey

        regKey = LocalMachine

        Try
            regKey = regKey.OpenSubKey("Software\Microsoft\.NETFramework\PP")
            dtCreate = CType(PrivateKey.Decrypt(CStr(regKey.GetValue("Cr"))), DateTime)
        Catch Buga As Exception
            dtCreate = DateTime.Today
        End Try

        dtExpire = dtCreate.AddDays(30)
        daysLeft = CInt(DateDiff(DateInterval.Day, DateTime.Today, dtExpire))
        Return daysLeft
    End Function

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub LinkPLGwww_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkPLGwww.LinkClicked
        System.Diagnostics.Process.Start("http://" + LinkPLGwww.Text + ".htm")
    End Sub

    Private Sub LinkRajawww_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkRajawww.LinkClicked
        System.Diagnostics.Process.Start("http://" + LinkRajawww.Text)
    End Sub

    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click
        Dim myForm As New frmRegister
        myForm.ShowDialog()
        ' ShowDialog blocks until the register form closes, then this box closes too.
        Me.Close()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ' Help opens through F1 sent to the active window, so the form's own F1 handling applies.
        System.Windows.Forms.SendKeys.Send("{F1}")
    End Sub

    Private Sub LinkEmail_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkEmail.LinkClicked
        System.Diagnostics.Process.Start("mailto:info@vendor.example")
    End Sub

    Private Sub LinkEmail2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkEmail2.LinkClicked
        System.Diagnostics.Process.Start("mailto:author@mail.example")
    End Sub

    Private Sub btnBuyOnline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuyOnline.Click
        System.Diagnostics.Process.Start("http://www.vendor.example/order.htm")
    End Sub

End Class
