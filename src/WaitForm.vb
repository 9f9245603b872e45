''' <summary>
''' A small modal window that runs the work it is given off the UI thread and closes itself when the
''' work ends, so the caller's ShowDialog returns only then.
''' </summary>
Public Class WaitForm
    Inherits Form
    Private ReadOnly Work As Action
    Private Failure As Exception

    Public Sub New(work As Action)
        Me.Work = work
        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.CenterParent
        ShowInTaskbar = False
        ClientSize = New Size(240, 24)
        Controls.Add(New ProgressBar With {.Dock = DockStyle.Fill, .Style = ProgressBarStyle.Marquee})
    End Sub

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        Dim worker As New Threading.Thread(AddressOf RunWork) With {.IsBackground = True}
        worker.Start()
    End Sub

    Private Sub RunWork()
        Try
            Work()
        Catch ex As Exception
            Failure = ex
        Finally
            BeginInvoke(New Action(AddressOf Finish))
        End Try
    End Sub

    Private Sub Finish()
        Close()
        If Failure IsNot Nothing Then Throw New InvalidOperationException(Failure.Message, Failure)
    End Sub
End Class
