' The forms share WINDIR, the registry and one message loop: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests need to drive the forms as a user would: a Windows directory of their own
''' and answers to the dialogs that the forms open.
''' </summary>
Friend Module FormDriver

    ''' <summary>A new, empty folder that the setting WINDIR names.</summary>
    Public Function NewWindowsDir() As String
        Dim strDir As String = "/tmp/plg-" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Directory.CreateDirectory(strDir)
        Environment.SetEnvironmentVariable("WINDIR", strDir)
        Return strDir
    End Function

    ''' <summary>
    ''' Runs action; each modal dialog that opens meanwhile is handed to answer, which must close it.
    ''' Returns the dialogs in the order they opened.
    ''' </summary>
    Public Function Answering(ByVal action As Action, ByVal answer As Action(Of Form)) As List(Of Form)
        Dim seen As New List(Of Form)
        Dim tmrAnswer As New Timer
        tmrAnswer.Interval = 50
        AddHandler tmrAnswer.Tick, Sub()
                                       For Each frm As Form In Application.OpenForms
                                           If frm.Modal AndAlso frm.Visible AndAlso Not seen.Contains(frm) Then
                                               seen.Add(frm)
                                               answer(frm)
                                               Exit For
                                           End If
                                       Next
                                   End Sub
        tmrAnswer.Start()
        Try
            action()
        Finally
            tmrAnswer.Stop()
        End Try
        Return seen
    End Function

    ''' <summary>Answers every dialog with the first of the buttons, by name or text, that it shows.</summary>
    Public Function Pressing(ByVal action As Action, ByVal ParamArray buttons() As String) As List(Of Form)
        Return Answering(action, Sub(frm) Press(frm, buttons))
    End Function

    Public Sub Press(ByVal parent As Control, ByVal ParamArray buttons() As String)
        For Each strButton As String In buttons
            Dim btnFound As Button = FindControl(Of Button)(parent, Function(btn) btn.Visible AndAlso (btn.Name = strButton OrElse btn.Text.Replace("&", "") = strButton))
            If btnFound IsNot Nothing Then
                btnFound.PerformClick()
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>Answers a file dialog with a path, as typed into its file name box.</summary>
    Public Sub Choose(ByVal dlg As Form, ByVal strFile As String)
        FindControl(Of ComboBox)(dlg, Function(cbo) cbo.GetType() Is GetType(ComboBox) AndAlso cbo.DropDownStyle = ComboBoxStyle.DropDown).Text = strFile
        Press(dlg, "Open")
    End Sub

    Public Function FindControl(Of T As Control)(ByVal parent As Control, ByVal match As Func(Of T, Boolean)) As T
        For Each ctl As Control In parent.Controls
            If TypeOf ctl Is T AndAlso match(DirectCast(ctl, T)) Then Return DirectCast(ctl, T)
            Dim found As T = FindControl(Of T)(ctl, match)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>Handles the messages of this thread for a while.</summary>
    Public Sub Pump(ByVal intMilliseconds As Integer)
        Dim dtUntil As DateTime = DateTime.Now.AddMilliseconds(intMilliseconds)
        Do While DateTime.Now < dtUntil
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

End Module
