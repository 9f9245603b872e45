''' <summary>
''' The contract forms (Akod, Eshar, EsharDisc, Mstagreen, Mkhatat) can't open here: their binding sources name typed
''' tables whose names are decode calls. Mkhatat is built without its window and loaded through its own Load, so its
''' save, edit and delete run through their own handlers and SQL (New's AddNew fails on the unresolved table, so the
''' number is New's fallback, 1).
''' </summary>
Public Class ContractTests
    Inherits ProgramTest

    Private Function OpenMkhatat() As Mkhatat
        Dim f As New Mkhatat
        f.GetType().GetMethod("OnLoad", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {EventArgs.Empty})
        Return f
    End Function

    Private Sub SavePlan(f As Mkhatat, owner As String)
        f.BNew.PerformClick()
        f.NamArTx.Text = owner
        f.MesahTx.Text = "450"
        f.BSav.PerformClick()
    End Sub

    <Fact>
    Public Sub MkhatatAddsSavesAndEditsAPlan()
        AnswerDialogs(DialogResult.OK)
        Dim f = OpenMkhatat()
        SavePlan(f, "Plan owner")
        Dim row = Query.RunQuery("SELECT Mkhatat_Kod, ownerName, Mkhatat_inc6h1Kod, Mkhatat_upuid FROM Mkhatat", False)
        Assert.Equal(1, row.Rows.Count)
        Assert.Equal("1|Plan owner|450|1", String.Join("|", row.Rows(0).ItemArray))
        f.BEdt.PerformClick()
        f.NamArTx.Text = "Other owner"
        f.BSav.PerformClick()
        Assert.Equal("Other owner", Query.TxtFn("SELECT ownerName FROM Mkhatat", False))
        Assert.Empty(Answered.Where(Function(a) Not a.StartsWith("DialogMsg")))
    End Sub

    <Fact>
    Public Sub MkhatatRefusesASecondPlanUnderATakenNumber()
        AnswerDialogs(DialogResult.OK)
        Dim f = OpenMkhatat()
        SavePlan(f, "First owner")
        f.BNew.PerformClick()
        f.MkhtatNoTx.Text = "1"
        f.NamArTx.Text = "Second owner"
        f.BSav.PerformClick()
        Assert.Equal("First owner", Query.TxtFn("SELECT group_concat(ownerName) FROM Mkhatat", False))
    End Sub

    <Fact>
    Public Sub MkhatatDeletesAPlanAndRecordsTheActivity()
        AnswerDialogs(DialogResult.OK)
        Dim f = OpenMkhatat()
        SavePlan(f, "Plan owner")
        f.BDelt.PerformClick()
        Assert.Equal(0, Query.IntFn("SELECT COUNT(*) FROM Mkhatat", False))
        Assert.StartsWith("1,Plan owner", Query.TxtFn("SELECT Katag FROM userActivity", False))
    End Sub

    ''' <summary>DofatEgr's bill of a final contract (CreateContractBill) numbers the year's first bill 1, and DofatEgr stores that number.</summary>
    <Fact>
    Public Sub ContractBillIsNumberedOneWhenTheYearHasNoBill()
        CreateContractBill(1, "Final")
        ZenmeRix.My.MyProject.Forms.MainAqar = Nothing
        Assert.Equal("1", NextDocNo)
    End Sub
End Class
