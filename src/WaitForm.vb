''' <summary>
''' A small modal window that runs the work it is given off the UI thread and closes itself when the
''' work ends; ShowDialog returns only then, and raises what the work raised.
''' </summary>
Public Class WaitForm
    Inherits Form
    Private ReadOnly Work As Action
    Private Worker As Threading.Thread
    Private Failure As Exception

    Public Sub New(work As Action)
        Me.Work = work
        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.CenterParent
        ShowInTaskbar = False
        ClientSize = New Size(240, 24)
        Controls.Add(New ProgressBar With {.Dock = DockStyle.Fill, .Style = ProgressBarStyle.Marquee})
    End Sub

    Public Shadows Function ShowDialog(Optional owner As IWin32Window = Nothing) As DialogResult
        Dim result = MyBase.ShowDialog(owner)
        If Worker IsNot Nothing Then Worker.Join()
        If Failure IsNot Nothing Then Throw New InvalidOperationException(Failure.Message, Failure)
        Return result
    End Function

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        Worker = New Threading.Thread(AddressOf RunWork) With {.IsBackground = True}
        Worker.Start()
    End Sub

    Private Sub RunWork()
        Try
            Work()
        Catch ex As Exception
            Failure = ex
        End Try
        Try
            BeginInvoke(New Action(AddressOf Close))
        Catch ex As InvalidOperationException
            ' The window is already gone.
        End Try
    End Sub
End Class
