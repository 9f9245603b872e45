''' <summary>
''' The typed DataSet ZenmeRixDataSet and its CustomersTableAdapter on a database restored from the
''' template the program ships (DataBase.bak, from src/DataBase.sql), through the database stand-in.
''' </summary>
Public Class DataSetTests
    Implements IDisposable
    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "zr" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Query As New ClssQyery

    ''' <summary>A new database from the template, as the program's restore makes one on the server.</summary>
    Public Sub New()
        Directory.CreateDirectory(Dir)
        AppDomain.CurrentDomain.SetData("DataDirectory", Dir)
        Dim template = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DataBase.bak")
        DataModule.Connection.ConnectionString = "Provider=SQLOLEDB.1;Data Source=.;Integrated Security=SSPI;Initial Catalog=master;"
        Assert.Equal("Record(s) Updated", Query.RunDml("RESTORE DATABASE [Aqar] FROM DISK = '" & template & "' WITH REPLACE", False))
        DataModule.Connection.ConnectionString = "Provider=SQLOLEDB.1;Data Source=.;Integrated Security=SSPI;Initial Catalog=Aqar;"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DataModule.Connection.Close()
        Directory.Delete(Dir, True)
    End Sub

    <Fact>
    Public Sub CustomersTableAdapterFillsAndUpdatesTheTypedTable()
        Assert.Equal("Record(s) Updated", Query.RunDml("INSERT INTO Customers (BranchID, AmelNo, AmelNamE, Comision) VALUES (1, 'C1', 'Ahmed', 2.5)", False))
        Dim ds As New ZenmeRixDataSet
        Dim adapter As New ZenmeRixDataSetTableAdapters.CustomersTableAdapter
        Assert.Equal(1, adapter.Fill(ds.Customers))
        Dim row As ZenmeRixDataSet.CustomersRow = ds.Customers(0)
        Assert.Equal("Ahmed", row.AmelNamE)
        Assert.Equal(2.5D, row(ds.Customers.ComisionColumn))
        row.AmelNamE = "Ahmad"
        row.Mobil = "0500"
        Assert.Equal(1, adapter.Update(ds.Customers))
        Assert.Equal("Ahmad", Query.TxtFn("SELECT AmelNamE FROM Customers WHERE AmelNo = 'C1'", False))
        ' The update matches the row by all its original values: a row changed meanwhile is not overwritten.
        Query.RunDml("UPDATE Customers SET Mobil = '0599' WHERE AmelNo = 'C1'", False)
        row.Nots = "late"
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(ds.Customers))
        Assert.Equal("0599", Query.TxtFn("SELECT Mobil FROM Customers WHERE AmelNo = 'C1'", False))
    End Sub

    <Fact>
    Public Sub TheTemplateHoldsTheFirstAccount()
        ' UsersPro lists the users from User_PW and writes them to Usrs.
        Assert.Equal("admin", Query.TxtFn("SELECT [UserNam] FROM [User_PW] order by [UserName]", False))
        Assert.Equal(1, Query.IntFn("SELECT count(*) FROM Usrs WHERE UsrNam = 'admin' AND NoActive = 0", False))
        ' It holds the rights that the forms test with SettForm.SignAqar.Contains, quoted ones included.
        Dim rights = Query.TxtFn("SELECT PermissionTx FROM Usrs WHERE UsrNam = 'admin'", False)
        For Each token In {"HOME:1", "Customers", "MKHATAT_OPEN", "USERS'EDIT"}
            Assert.Contains(token, rights)
        Next
    End Sub
    <Fact>
    Public Sub DofatEgrScheduleFillsTheTypedDofatTble()
        ' DofatEgr's Load fills DofatTble from DofatTbles with SELECT *; its grid and fields bind these columns.
        Assert.Equal("Record(s) Updated", Query.RunDml("INSERT INTO DofatTbles (DofatID, DofatNo, DatMn, DatMnTx, Monte, Msdd, SandNo) VALUES (7, 1, '2026-01-31', '2026/01/31', 1500.5, 1, 'S1')", False))
        Dim ds As New ZenmeRixDataSet
        ' The program's own OleDb adapter (the test also sees System.Data's type of that name).
        Dim adapterType = GetType(DataModule).Assembly.GetType("System.Data.OleDb.OleDbDataAdapter")
        Dim adapter = CType(Activator.CreateInstance(adapterType, "SELECT * FROM DofatTbles WHERE DofatID = 7", DataModule.Connection), Data.Common.DbDataAdapter)
        Assert.Equal(1, adapter.Fill(ds.DofatTble))
        Dim row As Data.DataRow = ds.DofatTble(0)
        Assert.Equal(1500.5D, row("Monte"))
        Assert.Equal(True, row("Msdd"))
        Assert.Equal(New Date(2026, 1, 31), row("DatMn"))
        Assert.Equal("S1", row("SandNo"))
        Assert.IsType(Of Integer)(row("TblID"))
    End Sub
End Class
