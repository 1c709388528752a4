Public Class frmTimer

    Private dtOpened As DateTime
    Private WithEvents tmrClock As New System.Windows.Forms.Timer

    Private Sub frmTimer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono draws no text in a label lower than the text's line, so the label takes the height it needs.
        lblTime.Height = Math.Max(lblTime.Height, lblTime.PreferredHeight)
        dtOpened = DateTime.Now
        tmrClock.Interval = 1000
        tmrClock.Start()
    End Sub

    ''' <summary>
    ''' Shows the time since the window opened as hh:mm:ss; the hours go on past 24.
    ''' </summary>
    Private Sub tmrClock_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrClock.Tick
        Dim tspOpen As TimeSpan = DateTime.Now.Subtract(dtOpened)
        lblTime.Text = String.Format("{0:00}:{1:00}:{2:00}", Math.Floor(tspOpen.TotalHours), tspOpen.Minutes, tspOpen.Seconds)
    End Sub

    Private Sub frmTimer_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        tmrClock.Stop()
    End Sub
End Class
