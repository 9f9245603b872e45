''' <summary>
''' The start on a clean machine, as the program joins it: the database wizard restores the shipped
''' template and stores where it lies, the start (StartForm) opens that database, the sign-in takes the
''' template's first account and refuses a wrong password, and the home section loads.
''' </summary>
Public Class StartTests
    Inherits ProgramTest

    ''' <summary>Runs the message loop until the form's timers and threads have brought it to the state asked for.</summary>
    Private Shared Sub WaitFor(state As Func(Of Boolean))
        Dim until = Now.AddSeconds(20)
        Do Until state() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Assert.True(state())
    End Sub

    <Fact>
    Public Sub TheWizardMakesTheDatabaseTheStartFindsItAndTheFirstAccountSignsIn()
        ' A first start: the program has listed no database yet (the wizard offers what ResultList holds).
        ResultList.Items.Clear()
        ' The template lies beside the program; the test runner may run a shadow copy of it.
        Dim programDir = ZenmeRix.My.MyProject.Application.Info.DirectoryPath
        If Not File.Exists(Path.Combine(programDir, "DataBase.bak")) Then File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DataBase.bak"), Path.Combine(programDir, "DataBase.bak"))
        AnswerDialogs(DialogResult.Cancel)
        Dim wizard As New WizrdCretDB
        wizard.Show()
        wizard.CheckBox_Type.Checked = True
        wizard.But_Sql_Local.PerformClick()
        WaitFor(Function() wizard.ButNext.Enabled)
        wizard.ServerNamCB.Text = "localhost"
        wizard.ButNext.PerformClick()
        WaitFor(Function() wizard.PanelDBNam.Visible)
        wizard.Example_CB.Checked = False
        wizard.db_Com_Box.Text = "Aqar"
        wizard.ButNext.PerformClick()
        WaitFor(Function() wizard.ButNext.Enabled AndAlso Not wizard.Timer1.Enabled)
        Assert.Equal("قاعدة البيانات موجوده بالفعل", ZenmeRix.My.MyProject.Forms.DialogMsg.TextBox1.Text)
        wizard.db_Com_Box.Text = "AqarNew"
        wizard.ButNext.PerformClick()
        WaitFor(Function() wizard.IsDisposed)
        Assert.Equal(Path.Combine(Dir, "AqarNew"), AppIni.GetString("DataBase", "IniPath", ""))

        Dim start = ZenmeRix.My.MyProject.Forms.StartForm
        start.Show()
        WaitFor(Function() start.IsDisposed)
        Assert.Equal(DialogResult.OK, start.DialogResult)

        DataModule.LoginUserNo = 0
        Dim signIn As New SignIn
        signIn.Show()
        signIn.UserNamTx.Text = "admin"
        signIn.PassWrdTx.Text = "wrong"
        signIn.OK_Button.PerformClick()
        Assert.Equal(0, DataModule.LoginUserNo)
        signIn.PassWrdTx.Text = "admin"
        signIn.OK_Button.PerformClick()
        Assert.Equal(DialogResult.OK, signIn.DialogResult)
        Assert.Equal(1, DataModule.LoginUserNo)

        Dim main = ZenmeRix.My.MyProject.Forms.MainAqar
        main.MHom.PerformClick()
        Assert.IsType(Of MnHom)(main.Panel1.Controls(0))
    End Sub
End Class
