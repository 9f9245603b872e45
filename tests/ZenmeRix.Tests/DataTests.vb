' The program shares one connection (DataModule.Connection), so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's own WorkTable/ClssQyery over the database stand-in, on a fresh database in a
''' temporary folder.
''' </summary>
Public Class DataTests
    Implements IDisposable
    ''' <summary>
    ''' Each test instance gets its own temporary folder, named "zr" plus a 32-digit hexadecimal
    ''' GUID with no hyphens, so database files and backups from one test never meet those of
    ''' another; xUnit builds a new instance for every test.
    ''' </summary>
    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "zr" & Guid.NewGuid().ToString("N"))

    ''' <summary>
    ''' The folder must exist before NewJetQuery writes its file into it or a restore sets it as
    ''' DataDirectory.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(Dir)
    End Sub

    ''' <summary>
    ''' Deletes the folder recursively, taking with it whatever database files or backups the test
    ''' left there.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Dir, True)
    End Sub

    ''' <summary>A new empty Access-style database file, opened the way Module2 builds its string.</summary>
    Private Function NewJetQuery() As ClssQyery
        ' The file is created empty, and each test then builds its own tables in it through
        ' RunDml.
        Dim file = Path.Combine(Dir, "Aqar.mdb")
        IO.File.WriteAllBytes(file, New Byte() {})
        ' DataModule.Connection is one shared connection, so this string decides where every
        ' helper created afterwards sends its statements, until another test replaces it.
        DataModule.Connection.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Mode=Share Deny None;Data Source = " & file & "; Jet OLEDB:Database Password=x"
        Return New ClssQyery
    End Function

    <Fact>
    Public Sub RunDmlWritesRowsThatIntFnTxtFnAndRunQueryReadBack()
        ' Query is the helper on the new empty file, so no table exists yet.
        Dim Query = NewJetQuery()
        ' StartForm's own schema upgrade: the count fails on a missing table, so IntFn answers 0.
        Assert.Equal(0, Query.IntFn("select count(ID) from Product", False))
        ' RunDml answers with the text "Record(s) Updated" on success, and the test compares that
        ' text rather than a row count.
        Assert.Equal("Record(s) Updated", Query.RunDml("create table Product (ID Integer,Name Memo,RenteYear Integer)", False))
        ' The N'' literal carries Arabic text, which TxtFn must read back unchanged.
        Assert.Equal("Record(s) Updated", Query.RunDml("insert into Product(ID,Name,RenteYear) values (7, N'دار', 2024)", False))
        Assert.Equal(1, Query.IntFn("select count(ID) from Product", False))
        Assert.Equal("دار", Query.TxtFn("select TOP 1 Name from Product where RenteYear = 2024", False))
        ' RunQuery returns a DataTable holding every row; CInt is needed because the cell comes
        ' back as Object.
        Dim t = Query.RunQuery("select * from Product", False)
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal(7, CInt(t.Rows(0)("ID")))
    End Sub

    <Fact>
    Public Sub RunQueryOnTheSameHelperReturnsOnlyTheNewQuerysColumns()
        Dim Query = NewJetQuery()
        Query.RunDml("create table Product (ID Integer,Name Memo)", False)
        Query.RunDml("insert into Product(ID,Name) values (7, 'a')", False)
        ' Fills the helper with a first result that has only the ID column, so the next call can
        ' show that this column is not carried over.
        Query.RunQuery("select ID from Product", False)
        Dim t = Query.RunQuery("select Name from Product", False)
        Assert.Equal({"Name"}, t.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray())
        Assert.Equal("a", t.Rows(0)("Name"))
    End Sub

    <Fact>
    Public Sub MissingJetFileComesBackAsWorkTablesError()
        ' Points at a file that does not exist, with the Jet provider.
        DataModule.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path.Combine(Dir, "none.mdb") & ";Jet OLEDB:Database Password=x;"
        Dim Query As New ClssQyery
        ' A failure comes back as text beginning with "Error" and carrying the provider's message,
        ' not as an exception, and the file is not created.
        Dim reply = Query.RunDml("create table Product (ID Integer)", False)
        Assert.StartsWith("Error", reply)
        Assert.Contains("Could not find file", reply)
        Assert.False(IO.File.Exists(Path.Combine(Dir, "none.mdb")))
        ' After a failure, IntFn answers 0 and TxtFn answers an empty string, as they would for a
        ' missing value.
        Assert.Equal(0, Query.IntFn("select 5", False))
        Assert.Equal("", Query.TxtFn("select 'a'", False))
    End Sub

    <Fact>
    Public Sub BackupAndRestoreThroughFileMangsStatements()
        AppDomain.CurrentDomain.SetData("DataDirectory", Dir)
        Dim template = Path.Combine(Dir, "DataBase.bak")
        ' The template here is a plain text file of statements.
        IO.File.WriteAllText(template, "CREATE TABLE Client (ID INTEGER PRIMARY KEY, Name TEXT); INSERT INTO Client (ID, Name) VALUES (1, 'a');")
        ' A new database from the template, as FileMang.gGenerBase restores it on the server.
        DataModule.Connection.ConnectionString = "Provider=SQLOLEDB.1;Data Source=.;Integrated Security=SSPI;Initial Catalog=master;"
        Dim Query As New ClssQyery
        ' Two statements in one call with no separator: the check of the template, then the
        ' restore with its files moved.
        Assert.Equal("Record(s) Updated", Query.RunDml("RESTORE VERIFYONLY FROM DISK = '" & template & "' RESTORE DATABASE [Shop] FROM DISK = '" & template & "' WITH REPLACE, MOVE N'DataBase' TO N'x.mdf', MOVE N'DataBase_log' TO N'x_log.ldf'", False))
        DataModule.Connection.ConnectionString = "Provider=SQLOLEDB.1;Data Source=.;Integrated Security=SSPI;Initial Catalog=Shop;"
        ' The catalog is switched on the same helper, so the helper reads the shared connection
        ' each time it runs.
        Assert.Equal(1, Query.IntFn("select count(*) from Client", False))
        ' FileMang.gAddBaseloadImg's backup, then a change, then FileMang.gSendHigr's restore.
        Dim backup = Dir & "\Shop." & Now.ToString("ddMMyyyyHHmmss") & ".bak"
        ' The backup is named Shop.<ddMMyyyyHHmmss>.bak inside the test folder, so Dispose removes
        ' it.
        Assert.Equal("Record(s) Updated", Query.RunDml("BACKUP DATABASE [Shop] TO DISK = '" & backup & "'", False))
        Query.RunDml("DELETE FROM Client", False)
        Assert.Equal(0, Query.IntFn("select count(*) from Client", False))
        ' Single-user mode and the restore run together in one call, and the restore brings back
        ' the row deleted just before.
        Assert.Equal("Record(s) Updated", Query.RunDml("ALTER DATABASE [Shop] SET SINGLE_USER WITH ROLLBACK IMMEDIATE  RESTORE DATABASE [Shop] FROM DISK = '" & backup & "'  With CheckSum ", False))
        Assert.Equal("a", Query.TxtFn("select Name from Client where ID = 1", False))
    End Sub

    <Fact>
    Public Sub WizardRestoresTheTemplateThatFileMangListsOpensAndDrops()
        AppDomain.CurrentDomain.SetData("DataDirectory", Dir)
        ' A trailing "/" is removed because the restore paths join the folder with "\".
        Dim program = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)
        ' WizrdCretDB.Reterve_DB's restore of the program's template, on the server without a catalog.
        DataModule.Connection.ConnectionString = "Provider=SQLOLEDB.1;Data Source=" & Environment.MachineName & "\;Integrated Security=SSPI;"
        Dim Query As New ClssQyery
        ' The MOVE clauses name the template's logical files, and each is placed in the program
        ' folder.
        Assert.Equal("Record(s) Updated", Query.RunDml("Restore Database [Shop] From  Disk='" & program & "\DataBase.bak' WITH  REPLACE, MOVE N'Shop' TO N'" & program & "\Shop.MDF', MOVE N'Shop_Log'  TO  N'" & program & "\Shop_Log.LDF'", False))
        ' FileMang.InstRestr lists the user databases alone; OpenFil opens one with no provider named.
        Assert.Equal("Shop", Query.TxtFn("SELECT name FROM sys.databases WHERE database_id > 4 ORDER BY name", False))
        DataModule.Connection.ConnectionString = "Data Source=" & Environment.MachineName & "\;Integrated Security=SSPI;Initial Catalog=Shop;"
        Assert.Equal("admin", Query.TxtFn("SELECT [UserNam] FROM [User_PW]", False))
        ' FileMang.gDeleteCreat drops it from master.
        DataModule.Connection.ConnectionString = "Data Source=" & Environment.MachineName & "\;Integrated Security=SSPI;Initial Catalog=master;"
        ' The drop runs from master, because the database being dropped can't be the current
        ' catalog.
        Assert.Equal("Record(s) Updated", Query.RunDml("DROP DATABASE [Shop];", False))
        Assert.False(IO.File.Exists(Path.Combine(Dir, "Shop")))
        ' Afterwards no user database is left.
        Assert.Equal(0, Query.RunQuery("SELECT name FROM sys.databases WHERE database_id > 4 ORDER BY name", False).Rows.Count)
    End Sub

    <Fact>
    Public Sub TsqlAndJetFormsTheFormsSendRunAsWritten()
        Dim Query = NewJetQuery()
        Query.RunDml("create table Usrs (UserID Integer, UsrNam Text, MalkNo Text, Code Integer)", False)
        Query.RunDml("create table ActionsMv (UserID Integer, DataTxt Text)", False)
        ' Two statements joined by ";" run in one call.
        Query.RunDml("insert into Usrs values (1, 'a', '9', 2); insert into Usrs values (2, 'b', '10', 1)", False)
        ' UsersPro's save and delete: two statements with no ";" between; a quoted "insert" stays text.
        Assert.Equal("Record(s) Updated", Query.RunDml("Update Usrs Set UsrNam = N'c' Where UserID = 1 Insert Into ActionsMv(UserID,DataTxt) values (1,'x insert, y')", False))
        Assert.Equal("c", Query.TxtFn("select UsrNam from Usrs where UserID = 1", False))
        Assert.Equal("x insert, y", Query.TxtFn("select DataTxt from ActionsMv", False))
        Query.RunDml("Delete from Usrs Where UserID = 1 Insert Into ActionsMv(UserID,DataTxt) values (1,'d')", False)
        ' An INSERT ... SELECT and a subquery stay one statement.
        Query.RunDml("insert into ActionsMv (UserID, DataTxt) select UserID, UsrNam from Usrs where UserID in (select max(UserID) from Usrs)", False)
        ' Three rows: 'x insert, y', 'd', and user 2's name copied by the INSERT ... SELECT, since
        ' user 1 was deleted.
        Assert.Equal(3, Query.IntFn("select count(*) from ActionsMv", False))
        Query.RunDml("insert into Usrs values (3, 'e', '9', 3)", False)
        ' Malak's new number counts the numbers, not their text; UsersPro.FillTree orders by Jet's [Table.Field].
        Assert.Equal("10", Query.TxtFn("Select Max(Convert(int,MalkNo)) From Usrs Where UserID > 0", False))
        ' Of users 2 (Code 1) and 3 (Code 3), ordering by Code puts 'b' first, and TxtFn returns
        ' that first value.
        Assert.Equal("b", Query.TxtFn("SELECT [UsrNam] FROM [Usrs] where ([UserID] > 0) order by [Usrs.Code]", False))
    End Sub
End Class
