''' <summary>
''' The start-up splash that Module2.ShowProgress(True) shows while ConnectThread tests the database
''' connection; it closes itself once that thread has ended.
''' </summary>
Public Class SplashForm
    Inherits Form
    Private WithEvents PollTimer As New Timer With {.Interval = 100}

    Public Sub New()
        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.CenterScreen
        ShowInTaskbar = False
        BackColor = Color.White
        ClientSize = New Size(260, 60)
        Controls.Add(New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter, .Text = "ZenmeRix"})
        Controls.Add(New ProgressBar With {.Dock = DockStyle.Bottom, .Style = ProgressBarStyle.Marquee})
    End Sub

    Private Sub SplashForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        PollTimer.Start()
    End Sub

    Private Sub PollTimer_Tick(sender As Object, e As EventArgs) Handles PollTimer.Tick
        If ConnectThread Is Nothing OrElse Not ConnectThread.IsAlive Then
            PollTimer.Stop()
            Close()
        End If
    End Sub
End Class
