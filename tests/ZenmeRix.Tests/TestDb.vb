Imports System.Reflection

''' <summary>
''' Base of the tests that drive the program's forms: a fresh database restored from the shipped
''' template (DataBase.bak) in a temporary folder, opened on the program's one connection; the program's
''' ini (AppIni) a new file in that folder and no server connection string yet (FileMang and the wizard
''' set it), as on a first start; the template's first account (admin) signed in, as SignIn leaves it.
''' Every modal window the code shows is answered (Cancel, until the test asks for another answer), and
''' what an earlier test left (its windows and their timers) is gone before the test starts, so no test
''' depends on another or waits for a window nobody answers.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable
    Protected ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "zr" & Guid.NewGuid().ToString("N"))
    Protected ReadOnly Query As New ClssQyery
    ''' <summary>Modal windows the code opened while the test drove it, by name and text, as answered.</summary>
    Protected ReadOnly Answered As New List(Of String)
    Private WithEvents Answerer As New Timer With {.Interval = 50}
    Private Answer As DialogResult = DialogResult.Cancel
    ''' <summary>The kinds of window a WhenShown waits for: they are left to it, not answered.</summary>
    Private ReadOnly Awaited As New List(Of Type)
    Private ReadOnly UserIni As IniFile = AppIni

    Protected Sub New()
        Sweep()
        Directory.CreateDirectory(Dir)
        AppDomain.CurrentDomain.SetData("DataDirectory", Dir)
        AppIni = New IniFile(Path.Combine(Dir, "RS1bn1.ini"))
        SqlConnString = ""
        Dim template = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DataBase.bak")
        DataModule.Connection.ConnectionString = "Provider=SQLOLEDB.1;Data Source=.;Integrated Security=SSPI;Initial Catalog=master;"
        Assert.Equal("Record(s) Updated", Query.RunDml("RESTORE DATABASE [Aqar] FROM DISK = '" & template & "' WITH REPLACE", False))
        DataModule.Connection.ConnectionString = "Provider=SQLOLEDB.1;Data Source=.;Integrated Security=SSPI;Initial Catalog=Aqar;"
        DataModule.LoginUserNo = 1
        DataModule.LoginUser = "admin"
        SettForm.SignAqar = Query.TxtFn("SELECT PermissionTx FROM Usrs WHERE UserID = 1", False)
        Answerer.Start()
    End Sub

    ''' <summary>From now on every modal window the code shows (DialogMsg and the like) is answered with this result, as a user would click it.</summary>
    Protected Sub AnswerDialogs(result As DialogResult)
        Answer = result
    End Sub

    ''' <summary>Acts on the window of type T once the code shows it, as the user would, in place of the answer.</summary>
    Protected Sub WhenShown(Of T As Form)(act As Action(Of T))
        Awaited.Add(GetType(T))
        Dim tm As New Timer With {.Interval = 50}
        AddHandler tm.Tick, Sub()
                                Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(w) w.Visible)
                                If f Is Nothing Then Return
                                tm.Dispose()
                                act(f)
                                Awaited.Remove(GetType(T))
                            End Sub
        tm.Start()
    End Sub

    Private Sub Answerer_Tick(sender As Object, e As EventArgs) Handles Answerer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal AndAlso f.Visible AndAlso Not Awaited.Any(Function(t) t.IsInstanceOfType(f)) Then
                Answered.Add(f.Name & ": " & f.Text)
                f.DialogResult = Answer
            End If
        Next
    End Sub

    ''' <summary>
    ''' Disposes the open windows, stops every timer left on this thread and lets the messages left for
    ''' them pass (what they throw, with nobody left to see it, is dropped). Under Mono a form whose
    ''' constructor threw (a binding the known limit stops) keeps its designer-started timers running with
    ''' nothing holding it: Mono's own table of timers lists them.
    ''' </summary>
    Private Shared Sub Sweep()
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Dim queues = CType(GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUIX11").GetField("MessageQueues", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), Hashtable)
        Dim queue = queues(Threading.Thread.CurrentThread)
        If queue IsNot Nothing Then
            Dim timers = CType(queue.GetType().GetField("timer_list", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(queue), ArrayList)
            For Each tm As Timer In timers.ToArray()
                tm.Stop()
            Next
        End If
        AddHandler Application.ThreadException, AddressOf Drop
        Application.DoEvents()
        RemoveHandler Application.ThreadException, AddressOf Drop
    End Sub

    Private Shared Sub Drop(sender As Object, e As Threading.ThreadExceptionEventArgs)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Sweep()
        AppIni = UserIni
        DataModule.Connection.Close()
        Directory.Delete(Dir, True)
    End Sub
End Class
