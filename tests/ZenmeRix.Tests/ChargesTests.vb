''' <summary>
''' The charge and service forms as MnHom and SandS open them. Motakhrat, ServcFil, ReqAqar, Mydany and DofatTahsel
''' bind to the typed DataSet's tables by their plain names, which are decode calls at run time, so
''' they can't open here (the README's "What can't run here").
''' </summary>
Public Class ChargesTests
    Inherits ProgramTest

    ''' <summary>MnHom's RB_GhatSarf and SandS's AmelNew open a new Syana.</summary>
    Private Function OpenSyana() As Syana
        Dim f As New Syana
        f.Show()
        ' Messages posted during Show are handled before the test starts clicking.
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub SyanaOpensAnEmptyListInAddModeAndSavesANewPayee()
        Using f = OpenSyana()
            ' A new Syana over an empty table opens in add mode, so Save is enabled.
            Assert.True(f.BSav.Enabled)
            f.ANameTx.Text = "مؤسسة الصيانة"
            f.BSav.PerformClick()
            Assert.Equal(1, Query.IntFn("SELECT COUNT(*) FROM Syana WHERE Name = 'مؤسسة الصيانة'", False))
            Assert.False(f.BSav.Enabled)
            ' After saving, the form leaves add mode and shows the new row's ID, the only row in
            ' the table.
            Assert.Equal(Query.TxtFn("SELECT ID FROM Syana", False), f.IDTx.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SyanaEditsAndDeletesTheCurrentPayee()
        Query.RunDml("INSERT INTO Syana (Name, BranchID) VALUES ('شركة أ', 1)", False)
        AnswerDialogs(DialogResult.OK)
        Using f = OpenSyana()
            Assert.Equal("شركة أ", f.ANameTx.Text)
            f.BEdt.PerformClick()
            f.ANameTx.Text = "شركة ب"
            f.BSav.PerformClick()
            Assert.Equal("شركة ب", Query.TxtFn("SELECT Name FROM Syana", False))
            ' Cancel at the delete confirmation keeps the row; OK deletes it.
            AnswerDialogs(DialogResult.Cancel)
            f.BDelt.PerformClick()
            Assert.Equal(1, Query.IntFn("SELECT COUNT(*) FROM Syana", False))
            AnswerDialogs(DialogResult.OK)
            f.BDelt.PerformClick()
            Assert.Equal(0, Query.IntFn("SELECT COUNT(*) FROM Syana", False))
        End Using
    End Sub

    <Fact>
    Public Sub SyanaRefusesANameShorterThanThreeAndCancelDropsThePendingRow()
        AnswerDialogs(DialogResult.OK)
        Using f = OpenSyana()
            ' Two characters, one fewer than the three required; the refusal shows a single
            ' message and writes nothing.
            f.ANameTx.Text = "ab"
            f.BSav.PerformClick()
            Assert.Single(Answered)
            Assert.Equal(0, Query.IntFn("SELECT COUNT(*) FROM Syana", False))
            ' Leaving with an unsaved row cancels it, so the binding source is empty, but the form
            ' stays open.
            f.BExt.PerformClick()
            Assert.Equal(0, f.FormBS.Count)
            Assert.True(f.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AqarOferShowsEachKindsGridInItsPanel()
        AnswerDialogs(DialogResult.OK)
        FormTitle = "Ag"
        Dim offers As New AqarOfer
        Using host As New Form
            host.Controls.Add(offers)
            host.Show()
            ' Each radio button is paired with the grid type its click should place in Panel3.
            For Each kind In {(offers.RB_Amaer, GetType(AmaerDGV)), (offers.RB_Shaqa, GetType(ShaqaqeDGV)), (offers.RB_Rom, GetType(RoomDGV)),
                              (offers.RB_Mahl, GetType(MahalDGV)), (offers.RB_Mrakez, GetType(MrakezDGV)), (offers.RB_Mard, GetType(MardDGV)),
                              (offers.RB_Vilge, GetType(VailgeDGV)), (offers.RB_Estrha, GetType(EstrhaDGV)), (offers.RB_Mzra, GetType(MathraDGV)),
                              (offers.RB_Arady, GetType(AradyDGV)), (offers.RB_Warsh, GetType(WarshDGV)), (offers.RB_Mstodat, GetType(MostodatDGV))}
                kind.Item1.PerformClick()
                ' Exactly one control must be present after every click, so each choice replaces
                ' the grid shown before it.
                Assert.Equal(kind.Item2, Assert.Single(offers.Panel3.Controls.Cast(Of Control)).GetType())
            Next
        End Using
    End Sub
End Class
