''' <summary>
''' Base of the tests that drive the program's forms: a fresh database restored from the shipped
''' template (DataBase.bak) in a temporary folder, opened on the program's one connection, and the
''' template's first account (admin) signed in, as SignIn leaves it.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable
    Protected ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "zr" & Guid.NewGuid().ToString("N"))
    Protected ReadOnly Query As New ClssQyery
    ''' <summary>Modal windows the code opened while the test drove it, by name and text, as answered.</summary>
    Protected ReadOnly Answered As New List(Of String)
    Private WithEvents Answerer As Timer
    Private Answer As DialogResult

    Protected Sub New()
        Directory.CreateDirectory(Dir)
        AppDomain.CurrentDomain.SetData("DataDirectory", Dir)
        Dim template = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DataBase.bak")
        DataModule.Connection.ConnectionString = "Provider=SQLOLEDB.1;Data Source=.;Integrated Security=SSPI;Initial Catalog=master;"
        Assert.Equal("Record(s) Updated", Query.RunDml("RESTORE DATABASE [Aqar] FROM DISK = '" & template & "' WITH REPLACE", False))
        DataModule.Connection.ConnectionString = "Provider=SQLOLEDB.1;Data Source=.;Integrated Security=SSPI;Initial Catalog=Aqar;"
        DataModule.LoginUserNo = 1
        DataModule.LoginUser = "admin"
        SettForm.SignAqar = Query.TxtFn("SELECT PermissionTx FROM Usrs WHERE UserID = 1", False)
    End Sub

    ''' <summary>From now on every modal window the code shows (DialogMsg and the like) is answered with this result, as a user would click it.</summary>
    Protected Sub AnswerDialogs(result As DialogResult)
        Answer = result
        If Answerer Is Nothing Then Answerer = New Timer With {.Interval = 50}
        Answerer.Start()
    End Sub

    Private Sub Answerer_Tick(sender As Object, e As EventArgs) Handles Answerer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal AndAlso f.Visible Then
                Answered.Add(f.Name & ": " & f.Text)
                f.DialogResult = Answer
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Answerer IsNot Nothing Then Answerer.Dispose()
        ' The windows a test left open (and their timers) go with it, so none acts in the next test.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        DataModule.Connection.Close()
        Directory.Delete(Dir, True)
    End Sub
End Class
