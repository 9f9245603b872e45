Imports System.Reflection

''' <summary>
''' The twelve property registers. None of them can be shown here: each form's main
''' BindingSource names its typed table by its plain name, while the table's name is a decode call, so
''' its bindings throw "Cannot bind to property" when the form opens. These tests drive the shared rules
''' that run on the form as the menu (MnAqar) creates it, through the form's own handlers.
''' </summary>
Public Class PropertyTests
    Inherits ProgramTest

    ''' <summary>
    ''' Builds a register by its type name, ZenmeRix.&lt;name&gt;, through its parameterless
    ''' constructor, as the menu creates it.
    ''' </summary>
    Private Shared Function Make(name As String) As Form
        Return CType(Activator.CreateInstance(GetType(DataModule).Assembly.GetType("ZenmeRix." & name)), Form)
    End Function

    ''' <summary>
    ''' Reads a property, not a field, public or not, since the forms expose their controls as
    ''' properties, and casts it to T.
    ''' </summary>
    Private Shared Function Field(Of T)(f As Form, name As String) As T
        Return CType(f.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(f), T)
    End Function

    ''' <summary>
    ''' The same rule is checked on all twelve registers.
    ''' </summary>
    <Theory>
    <InlineData("Amaer")> <InlineData("Arady")> <InlineData("Estrha")> <InlineData("Mahal")> <InlineData("Mard")> <InlineData("Mathra")>
    <InlineData("Mrakez")> <InlineData("Mostodat")> <InlineData("Room")> <InlineData("Shaqaqe")> <InlineData("Vailge")> <InlineData("Warsh")>
    Public Sub RentNetAndVatAreKeptInStepWhileEditing(name As String)
        Using f = Make(name)
            Dim net = Field(Of TextBox)(f, "EgarNoTaxTx")
            Dim sav = Field(Of Object)(f, "BSav")
            ' BSav being enabled marks the form as editing, and that is what makes the text change
            ' recompute the other amounts.
            sav.Enabled = True
            net.Text = "1000"
            ' The expected VAT is net × VatPercent / 100; with VatPercent at 15 this gives 150,
            ' and the price with VAT gives 1150.
            Dim vat = 1000 * VatPercent / 100
            Assert.Equal(FormatNumber(vat, 2), Field(Of TextBox)(f, "VatTaxTx").Text)
            Assert.Equal(FormatNumber(1000 + vat, 2), Field(Of TextBox)(f, "EgarPricTx").Text)
            ' Shown, not edited: the net amount is only reformatted.
            sav.Enabled = False
            net.Text = "2500"
            Assert.Equal(FormatNumber(2500, 2), net.Text)
            ' The price keeps the value from the edit, because showing a record does not recompute
            ' it.
            Assert.Equal(FormatNumber(1000 + vat, 2), Field(Of TextBox)(f, "EgarPricTx").Text)
        End Using
    End Sub

    ''' <summary>
    ''' The ten registers that carry the rented tick.
    ''' </summary>
    <Theory>
    <InlineData("Estrha")> <InlineData("Mahal")> <InlineData("Mard")> <InlineData("Mathra")> <InlineData("Mrakez")>
    <InlineData("Mostodat")> <InlineData("Room")> <InlineData("Shaqaqe")> <InlineData("Vailge")> <InlineData("Warsh")>
    Public Sub TheRentedTickColoursTheState(name As String)
        Using f = Make(name)
            ' Checking colours the box PaleGreen and unchecking colours it LightCoral, each
            ' through the form's own handler.
            Dim cb = Field(Of CheckBox)(f, "MoagrahCB")
            cb.Checked = True
            Assert.Equal(Color.PaleGreen, cb.BackColor)
            cb.Checked = False
            Assert.Equal(Color.LightCoral, cb.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingHowManyRowsToShowReloadsThatManyShowrooms()
        ' Seven showrooms in the work year, numbered '1' to '7'.
        For i = 1 To 7
            Query.RunDml("INSERT INTO Mard (AqarTypCod, AqarNo) VALUES (" & WorkYear & ", '" & i & "')", False)
        Next
        ' Any dialog the load raises is answered OK.
        AnswerDialogs(DialogResult.OK)
        Using f As New Mard
            Try
                ' TSM5 reloads only five rows, shows "5" in the label, and makes PrintSelect give
                ' the "TOP 5 " prefix for Mard's printing.
                f.TSM5.PerformClick()
                Assert.Equal(5, f.AqarElecDataSet.Mard.Rows.Count)
                Assert.Equal("5", f.ViowRowLbl.Text)
                Assert.Equal("TOP 5 ", PrintSelect("Mard"))
                ' TSMAll reloads all seven rows.
                f.TSMAll.PerformClick()
                Assert.Equal(7, f.AqarElecDataSet.Mard.Rows.Count)
            Finally
                ' The choice is kept in the program's ini under Printing/Mard, and resetting it to
                ' "0" keeps it out of later tests.
                AppIni.WriteString("Printing", "Mard", "0")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SavingANewShopInsertsItAndShowsItsNewId()
        AnswerDialogs(DialogResult.OK)
        Using f As New Mahal
            ' BNew clears the form for a new record, and BSav is then enabled by hand, as editing
            ' would do.
            f.BNew.PerformClick()
            f.BSav.Enabled = True
            f.AmaerIDTx.Text = "4"
            f.AqarNoTx.Text = "M1"
            f.EgarPricTx.Text = "1150"
            ' The save inserts the row into elec_conn for building 4 with number M1.
            f.BSav.PerformClick()
            Dim id = Query.IntFn("SELECT id FROM elec_conn WHERE amar_id = 4 AND aqar_no = 'M1'", False)
            Assert.True(id > 0)
            ' The new id is read back from the database and must match what the form shows.
            Assert.Equal(CStr(id), f.AqarIDTx.Text)
            Assert.Equal(1150.0, ToDbl(Query.TxtFn("SELECT egar_price FROM elec_conn WHERE id = " & id, False)))
            ' A successful save disables BSav and raises no dialog.
            Assert.False(f.BSav.Enabled)
            Assert.Empty(Answered)
        End Using
    End Sub

    <Fact>
    Public Sub SavingAShopIsRefusedWithoutBuildingOrNumberOrWithATakenNumber()
        ' An existing shop M1 in building 4 for the work year, which makes that number taken.
        Query.RunDml("INSERT INTO elec_conn (amar_id, aqar_no, sec_no) VALUES (4, 'M1', '" & WorkYear & "')", False)
        ' Each refusal's message is answered Cancel and counted in Answered.
        AnswerDialogs(DialogResult.Cancel)
        Using f As New Mahal
            f.BNew.PerformClick()
            f.BSav.Enabled = True
            f.AqarNoTx.Text = "M2"
            ' The first save has no building, the second a blank number, and the third the taken
            ' number.
            f.BSav.PerformClick()
            f.AmaerIDTx.Text = "4"
            f.AqarNoTx.Text = " "
            f.BSav.PerformClick()
            f.AqarNoTx.Text = "M1"
            f.BSav.PerformClick()
            ' None of the three saves inserts a row, so only the seeded one remains and no id is
            ' shown.
            Assert.Equal(1, Query.IntFn("SELECT COUNT(*) FROM elec_conn", False))
            Assert.Equal("", f.AqarIDTx.Text)
            Assert.True(Answered.Count >= 3)
        End Using
    End Sub

    <Fact>
    Public Sub DeletingAnApartmentAsksFirstAndRemovesOnlyThatOne()
        ' Two apartments of this branch, so the delete can be shown to remove only the one shown.
        Query.RunDml("INSERT INTO Shaqaqe (Shaqa_ID, Company_ID, AqarNo) VALUES (5, " & BranchId & ", 'S5')", False)
        Query.RunDml("INSERT INTO Shaqaqe (Shaqa_ID, Company_ID, AqarNo) VALUES (6, " & BranchId & ", 'S6')", False)
        Using f As New Shaqaqe
            f.AqarIDTx.Text = "5"
            f.BDelt.Enabled = True
            ' Cancel on the confirmation leaves both rows, and OK deletes only the apartment whose
            ' id is in AqarIDTx.
            AnswerDialogs(DialogResult.Cancel)
            f.BDelt.PerformClick()
            Assert.Equal(2, Query.IntFn("SELECT COUNT(*) FROM Shaqaqe", False))
            AnswerDialogs(DialogResult.OK)
            f.BDelt.PerformClick()
            Assert.Equal(1, Query.IntFn("SELECT COUNT(*) FROM Shaqaqe", False))
            Assert.Equal("6", Query.TxtFn("SELECT Shaqa_ID FROM Shaqaqe", False))
        End Using
    End Sub

    <Fact>
    Public Sub SwitchingAnApartmentToEditingKeepsTheRowBeingAdded()
        Query.RunDml("INSERT INTO Shaqaqe (Shaqa_ID, Company_ID, AqarNo) VALUES (5, " & BranchId & ", 'S5')", False)
        Using f As New Shaqaqe
            ' The second adapter is pointed at the test connection with a plain SELECT, so BEdt's
            ' reload can fill its DataSet.
            f.OleDbDataAdapter2.SelectCommand.Connection = Conn
            f.OleDbDataAdapter2.SelectCommand.CommandText = "SELECT * FROM Shaqaqe"
            ' The unsaved row that New's AddNew adds (AddNew itself fails here on the table's decoded name).
            Dim added = f.ZenmeRixDataSet.Shaqaqe.NewRow()
            f.ZenmeRixDataSet.Shaqaqe.Rows.Add(added)
            f.BEdt.Enabled = True
            f.BEdt.PerformClick()
            ' After BEdt, the added row is still Added in the first DataSet, and the second
            ' DataSet holds the one stored apartment.
            Assert.Equal(DataRowState.Added, added.RowState)
            Assert.Equal(1, f.ZenmeRixDataSet1.Shaqaqe.Rows.Count)
        End Using
    End Sub

    <Theory>
    <InlineData("New Land", False)>
    <InlineData("O'Neil Land", True)>
    Public Sub RenamingALandIsPassedOnToTheTablesThatCarryItsName(newName As String, dated As Boolean)
        ' Land 3 and five tables that carry its name as plain text.
        Query.RunDml("INSERT INTO Aqar (Aqar_ID, Aqar_Serial, Natlyat_ID, Aqar_Name) VALUES (3, 7, " & WorkYear & ", 'Old Land')", False)
        For Each t In {"SbkaDtil", "Tard", "Tmdu", "InvVaues", "FaradyatLog"}
            Query.RunDml("INSERT INTO " & t & " (Aqar_Name) VALUES ('Old Land')", False)
        Next
        ' Any dialog is answered OK, and the empty Answered afterwards shows the save raised none.
        AnswerDialogs(DialogResult.OK)
        Using f As New Arady
            f.AqarIDTx.Text = "3"
            f.AqarNoTx.Text = "7"
            f.MalkIDTx.Text = "2"
            f.AqarNamATx.Text = "Old Land"
            f.BEdt.Enabled = True
            f.BEdt.PerformClick()
            f.AqarNamATx.Text = newName
            ' The quoted name also carries a date, so the apostrophe has to reach the database
            ' intact.
            If dated Then
                f.DatDP.Value = New Date(2024, 3, 25)
                f.DatDP.Checked = True
            End If
            f.BSav.PerformClick()
            Assert.Empty(Answered)
            Assert.Equal(newName, Query.TxtFn("SELECT Aqar_Name FROM Aqar WHERE Aqar_ID = 3", False))
            ' The chosen date is stored as yyyy/MM/dd text in EgarDateH.
            If dated Then Assert.Equal(1, Query.IntFn("SELECT COUNT(*) FROM Aqar WHERE Aqar_ID = 3 AND EgarDateH = '2024/03/25'", False))
            ' Every table that carried the old name now carries the new one.
            For Each t In {"SbkaDtil", "Tard", "Tmdu", "InvVaues", "FaradyatLog"}
                Assert.Equal(newName, Query.TxtFn("SELECT Aqar_Name FROM " & t, False))
            Next
        End Using
    End Sub
End Class
