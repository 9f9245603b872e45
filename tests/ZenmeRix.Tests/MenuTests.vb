Imports System.Reflection
Imports System.Runtime.ExceptionServices

''' <summary>
''' The main window's sections as a signed-in user reaches them: each section button loads its menu into
''' Panel1, and each menu button opens its form (a modal dialog, answered as a user would) or its control
''' (ShowControl, in Panel2). MainAqar opens as after the sign-in: its Load is the start (StartForm, SignIn),
''' which StartTests drives, so it is detached here. Under Mono an exception while a form opens goes to
''' Application.ThreadException (with no handler, Mono ends the application); here it is kept in Thrown and
''' rethrown, so the click fails as it would on Windows.
''' </summary>
Public Class MenuTests
    Inherits ProgramTest

    Private ReadOnly Thrown As New List(Of Exception)
    Private Main As MainAqar

    Private Sub OpenMain()
        Main = ZenmeRix.My.MyProject.Forms.MainAqar
        Dim events = CType(GetType(ComponentModel.Component).GetProperty("Events", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Main), ComponentModel.EventHandlerList)
        Dim load = GetType(Form).GetField("LoadEvent", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        events.RemoveHandler(load, events(load))
        Main.Show()
        AddHandler Application.ThreadException, AddressOf Rethrow
        AnswerDialogs(DialogResult.OK)
    End Sub

    Private Sub Rethrow(sender As Object, e As Threading.ThreadExceptionEventArgs)
        Thrown.Add(e.Exception)
        ExceptionDispatchInfo.Capture(e.Exception).Throw()
    End Sub

    ''' <summary>Closes the main window; what it opened goes with the test (ProgramTest.Dispose).</summary>
    Private Sub CloseMain()
        RemoveHandler Application.ThreadException, AddressOf Rethrow
        ZenmeRix.My.MyProject.Forms.MainAqar = Nothing
    End Sub

    Private Shared Function Member(owner As Object, name As String) As Object
        Return owner.GetType().GetField("_" & name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner)
    End Function

    Private Function Section(button As String) As Control
        CType(Member(Main, button), ToolStripItem).PerformClick()
        Return Main.Panel1.Controls(0)
    End Function

    <Fact>
    Public Sub EachSectionButtonLoadsItsMenu()
        OpenMain()
        Try
            Assert.IsType(Of MnHom)(Section("MHom"))
            Assert.IsType(Of MnAqar)(Section("MAqar"))
            Assert.IsType(Of MnThsel)(Section("MEgar"))
            Assert.IsType(Of MnAccont)(Section("MSand"))
            Assert.IsType(Of MnSerch)(Section("MSerch"))
            Assert.IsType(Of MnSeting)(Section("MSeting"))
            Assert.IsType(Of MnReport)(Section("MReport"))
            Assert.Empty(Thrown)
            Assert.Empty(Answered)
        Finally
            CloseMain()
        End Try
    End Sub

    <Fact>
    Public Sub PropertyRegisterReportOpensOnTheJoinedShapeRows()
        Query.RunDml("INSERT INTO VillInfo (Number, NameArabic) VALUES ('V1', 'a')", False)
        Query.RunDml("INSERT INTO VillShapeShaqqs (ShapeNum, NumberV) VALUES (1, 'V1')", False)
        OpenMain()
        Try
            CType(Member(Main, "RB_MstagryShaqq"), ToolStripItem).PerformClick()
            Assert.Empty(Answered)
            Dim report = Application.OpenForms.Cast(Of Form).Last()
            Assert.Equal(1, CType(report.Controls.OfType(Of DataGridView)().Single().DataSource, DataTable).Rows.Count)
        Finally
            CloseMain()
        End Try
    End Sub

    ''' <summary>
    ''' Each menu button and what it opens: "Form:" the modal form's name (the first window answered),
    ''' "Control:" the control ShowControl puts in Panel2, "Bind:" the column a binding of the opened form
    ''' names and "Sort:" a BindingSource Sort in its designer, where the known limit stops the form (the
    ''' typed DataSet's tables and columns are named by decode keys at run time: the README's "What can't run here").
    ''' Skipped: the buttons whose form fails for another reason, given with each.
    ''' </summary>
    <Theory>
    <InlineData("MHom", "RB_AqaratRrent", "Control:AqarOfer")>
    <InlineData("MHom", "RB_AqaratSales", "Control:AqarOfer")>
    <InlineData("MHom", "RB_Aqaratinvist", "Control:AqarOfer")>
    <InlineData("MHom", "RB_Malak", "Bind:IDTyp")>
    <InlineData("MHom", "RB_SandKabd", "Bind:AKDNo")>
    <InlineData("MHom", "RB_SandSarf", "Bind:SheqDatTx")>
    <InlineData("MHom", "RB_GhatSarf", "Form:Syana")>
    <InlineData("MHom", "RB_TsgelTalbat", "Bind:DatTx")>
    <InlineData("MHom", "RB_Mokhatat", "Bind:Bldd_LL2")>
    <InlineData("MHom", "Button1", "Bind:Byan")>
    <InlineData("MHom", "RB_Eshare", "Sort:")>
    <InlineData("MHom", "RB_EgaratOkhra", "Sort:")>
    <InlineData("MHom", "RB_KhadmatOkhra", "Sort:")>
    <InlineData("MHom", "RB_Mstagren", "", Skip:="Customers: a NumericUpDown's bound value is out of its range")>
    <InlineData("MHom", "RB_Akd", "", Skip:="Akod: a NumericUpDown's bound value is out of its range")>
    <InlineData("MAqar", "RB_Amaer", "Bind:Akd_No")>
    <InlineData("MAqar", "RB_Vill", "Bind:alaaServiceNam")>
    <InlineData("MAqar", "RB_Warsh", "Bind:AkdNo")>
    <InlineData("MAqar", "RB_Mstoda", "Bind:Agod")>
    <InlineData("MAqar", "RB_Mathra", "Bind:AkdNo")>
    <InlineData("MAqar", "RB_Estrha", "Bind:AkdNo")>
    <InlineData("MAqar", "RB_Arady", "Bind:ContractNo")>
    <InlineData("MAqar", "RB_Shaqq", "Bind:العقد")>
    <InlineData("MAqar", "RB_Graf", "Bind:AqdNo")>
    <InlineData("MAqar", "RB_Mahlat", "Bind:Akd")>
    <InlineData("MAqar", "RB_Markz", "Bind:Akd_No")>
    <InlineData("MAqar", "RB_Mard", "Bind:AkdNo")>
    <InlineData("MEgar", "RB_BahsDofat", "Form:TahselSerch")>
    <InlineData("MEgar", "BStatMentAmel", "Control:HrktSndoq")>
    <InlineData("MEgar", "BStatMentMalk", "Control:HrktSndoq")>
    <InlineData("MEgar", "RB_ArdDofat", "", Skip:="DofatTahsel: its constructor throws (BindingSource.Sort)")>
    <InlineData("MEgar", "RB_ArdMostagry", "", Skip:="Mstagreen: its constructor throws (BindingSource.Sort)")>
    <InlineData("MEgar", "RB_AqwdMlgah", "", Skip:="Mstagreen: its constructor throws (BindingSource.Sort)")>
    <InlineData("MEgar", "Button3", "", Skip:="EsharDisc: its constructor throws (BindingSource.Sort)")>
    <InlineData("MEgar", "BStatMentBalnc", "", Skip:="MnThsel.BStatMentBalnc_Click: ComTA's UPDATE dbo.PR_SET_Table … WHERE LST_INST_DATE>'…'  0 (SqlCond, then WorkYear) is a syntax error near ""0""; ShowReport's own query, RepTitle, fails before it, so FrmRepV never opens")>
    <InlineData("MSand", "RB_ArdSandKabd", "Control:SndRep")>
    <InlineData("MSand", "RB_ArdSandS", "Control:SndRep")>
    <InlineData("MSand", "RB_BahsSandKabd", "Form:SndSerch")>
    <InlineData("MSand", "RB_BahsSandS", "Form:SndSerch")>
    <InlineData("MSand", "RB_ArdHarktSandoq", "Control:HrktSndoq")>
    <InlineData("MSand", "RB_BahsHarktSandoq", "Form:Viw_HarktSandoq")>
    <InlineData("MSeting", "RB_FileMang", "Form:FileMang")>
    <InlineData("MSeting", "RB_Backup", "Form:FileMang")>
    <InlineData("MSeting", "RB_Sms", "Form:")>
    <InlineData("MSeting", "RB_Emil", "Control:AppEmil")>
    <InlineData("MSeting", "RB_Import", "Control:Import_Exl")>
    <InlineData("MSeting", "RB_Map", "Control:MapsWB")>
    <InlineData("MSeting", "ButC", "Bind:Nation")>
    <InlineData("MSeting", "ButY", "Bind:CCode")>
    <InlineData("MSeting", "RB_Users", "Sort:")>
    <InlineData("MSeting", "RB_Brnch", "Sort:")>
    <InlineData("MSeting", "RB_SysOP", "", Skip:="OptionSys: binds IddB1, a table the DataSet does not hold")>
    <InlineData("MSeting", "RB_Akd", "", Skip:="Akod: a NumericUpDown's bound value is out of its range")>
    Public Sub EachMenuButtonOpensItsFormOrControl(sectionButton As String, button As String, opens As String)
        OpenMain()
        Try
            Dim menu = Section(sectionButton)
            Dim failure As Exception = Nothing
            Dim item = Member(menu, button)
            Try
                If TypeOf item Is Button Then CType(item, Button).PerformClick() Else CType(item, ToolStripItem).PerformClick()
            Catch ex As Exception
                failure = ex
            End Try
            If failure Is Nothing Then failure = Thrown.FirstOrDefault()
            Dim kind = opens.Split(":"c)(0), name = opens.Substring(kind.Length + 1)
            Select Case kind
                Case "Form"
                    Assert.Null(failure)
                    Assert.StartsWith(name & ":", Answered.First())
                Case "Control"
                    Assert.Null(failure)
                    Assert.Equal(name, Main.Panel2.Controls(0).GetType().Name)
                    Assert.True(Main.Panel2.Controls(0).Created)
                Case "Bind"
                    Dim ae = Assert.IsType(Of ArgumentException)(failure)
                    Assert.Equal("dataMember", ae.ParamName)
                    Assert.StartsWith("Cannot bind to property '" & name & "'", ae.Message)
                Case "Sort"
                    Dim ae = Assert.IsType(Of ArgumentException)(failure)
                    Assert.Equal("value", ae.Message)
                    Assert.Contains("BindingSource.set_Sort", ae.StackTrace)
            End Select
        Finally
            CloseMain()
        End Try
    End Sub

    ''' <summary>MnAccont: a cash search cancelled in SndSerch leaves the report shown last to its print button.</summary>
    <Theory>
    <InlineData("RB_ArdSandS", "RB_BahsSandKabd", "RB_PrentSandS", MnAccontStrings.repSandSarf)>
    <InlineData("RB_ArdSandKabd", "RB_BahsSandS", "RB_PrentSandKabd", MnAccontStrings.repSandKabd)>
    Public Sub ACancelledCashSearchLeavesTheShownReportToItsPrint(view As String, search As String, print As String, report As String)
        OpenMain()
        Try
            Dim menu = Section("MSand")
            CType(Member(menu, view), Button).PerformClick()
            Dim shown = RepSql
            AnswerDialogs(DialogResult.Cancel)
            CType(Member(menu, search), Button).PerformClick()
            CType(Member(menu, print), Button).PerformClick()
            Assert.Equal(shown, RepSql)
            Assert.Contains(report, ZenmeRix.My.MyProject.Forms.FrmRepV.ComTA.SelectCommand.CommandText)
        Finally
            ZenmeRix.My.MyProject.Forms.FrmRepV = Nothing
            CloseMain()
        End Try
    End Sub

    <Fact>
    Public Sub AnEmailRunOfPaymentNoticesIsCountedAsEmail()
        OpenMain()
        Try
            ' Shown by EsharViow when payments fall due (its count query does not run here).
            Main.PnlEsharShow.Visible = True
            CType(Member(Main, "DofEmil"), Button).PerformClick()
            Dim until = Now.AddSeconds(20)
            While Main.Timer2.Enabled AndAlso Now < until
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            End While
            Assert.False(Main.Timer2.Enabled)
            Assert.StartsWith("MLS:", Main.SendReslt.Text)
        Finally
            CloseMain()
        End Try
    End Sub
End Class
