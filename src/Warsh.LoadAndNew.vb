' Runs an editing form for Warsh records. On load it points the adapters at the shared connection,
' fills countries, cities and the year's Warsh rows, disables the action buttons, then hands them
' to SetEditMode. SetEditMode switches between view and edit state within the user's permissions.
' BNew_Click opens a new row with a proposed AqarNo, and MalkBros_Click copies an owner chosen in
' a browse dialog into the owner fields. The buttons are locked before SetEditMode runs, so any
' button whose permission is missing stays disabled.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Security.Cryptography
Imports QRCoder
Imports System.Drawing.Printing

Partial Public Class Warsh
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Parameter e is view mode (navigation on, fields read-only) and n is edit mode (save and
    ''' pickers on); every caller here passes them as opposites. A user without AddMod has the form
    ''' closed. Any other permission that is missing leaves its button as it was.
    ''' </summary>
    Sub SetEditMode(e As Boolean, n As Boolean)
        Try
            If Not SettForm.SignAqar.Contains(MyPrmsn13150.MyPrmsn.AddMod) Then
                Me.Close()
            End If
            If SettForm.SignAqar.Contains(MyPrmsn13150.MyPrmsn.AddNew) Then BNew.Enabled = e
            If SettForm.SignAqar.Contains(MyPrmsn13150.MyPrmsn.EdtMod) Then BEdt.Enabled = e
            If SettForm.SignAqar.Contains(MyPrmsn13150.MyPrmsn.DelMod) Then BDelt.Enabled = e
            ' In a single-line If, every colon-separated statement belongs to the If, so Tnql also
            ' changes only when FindMod is present.
            If SettForm.SignAqar.Contains(MyPrmsn13150.MyPrmsn.FindMod) Then BFind.Enabled = e : Tnql.Enabled = e
            If SettForm.SignAqar.Contains(MyPrmsn13150.MyPrmsn.PrntMod) Then BPrnt.Enabled = e
            BSav.Enabled = n : BReport.Enabled = e
            MalkNew.Enabled = n : MalkBros.Enabled = n
            SakNoTx.ReadOnly = e : DatDP.Enabled = n : AqarAgeTx.ReadOnly = e : HamamatAddTx.Enabled = n : WaghhCB.Enabled = n : TashtebTypCB.Enabled = n : SomPricTx.ReadOnly = e : RomAddTx.Enabled = n : LoctionTx.ReadOnly = e : TakeefCB.Enabled = n : AqarStatCB.Enabled = n
            EgarNoTaxTx.ReadOnly = e : ShmalTolTx.ReadOnly = e : GnobTolTx.ReadOnly = e : ShrqTolTx.ReadOnly = e : GrbTolTx.ReadOnly = e : MesahTx.ReadOnly = e
            AqarNoTx.ReadOnly = e : AqarNamATx.ReadOnly = e
            AdresATx.ReadOnly = e : CountryCb.Enabled = n : CityCb.Enabled = n : LoctionTx.ReadOnly = e : NotsTx.ReadOnly = e : AqarGhrdTX.ReadOnly = e : VatTaxTx.ReadOnly = e : AqdEgar.Enabled = e
            Add_New.Text = ""
            DatDP.ShowCheckBox = n
            DatTx.Visible = e
            If BSav.Enabled Then
                BExt.Text = "إلغاء"
            Else
                BExt.Text = "خروج"
            End If
            ' The city is saved before the filter changes and restored afterwards, since
            ' refiltering the bound list may move the combo's selection. In edit mode the filter
            ' is the country id wrapped in asterisks: country 3 gives "*3*".
            Dim City As Integer = CityCb.SelectedValue
            If e Then
                CitiesBS.Filter = ""
            Else
                CitiesBS.Filter = "*" & ToInt(CStr(CountryCb.SelectedValue), 0) & "*"
            End If
            CityCb.SelectedValue = City
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub
    Sub LoadWarsh()
        AqareDS.Warsh.Rows.Clear()
        FormTA.SelectCommand.Connection = Conn
        ' WorkYear and idwrsh are joined as text directly after the equals sign, so the column is
        ' compared with their concatenation.
        FormTA.SelectCommand.CommandText = "SELECT * FROM " & PrintSelect(My_Sql_Connic13660.My_Sql.Warshe) & " WHERE DivsnNm1Id= " & WorkYear & idwrsh
        FormTA.Fill(AqareDS.Warsh)
    End Sub

    Private Sub Warsh_Load(e As Object, n As EventArgs) Handles MyBase.Load
        Try
            CountriesTA.SelectCommand.Connection = Conn
            CitiesTA.SelectCommand.Connection = Conn

            ' Both adapters run the same countries query, so the Cities table is filled with
            ' country rows.
            CitiesTA.SelectCommand.CommandText = "Select *,IIF(CountrySyid = 1,CountryNam,CountryNama) As CountryNams from Countris order by CountryNams"
            CountriesTA.SelectCommand.CommandText = "Select *,IIF(CountrySyid = 1,CountryNam,CountryNama) As CountryNams from Countris order by CountryNams"

            CountriesTA.Fill(AqareDS.Countries)
            CitiesTA.Fill(AqareDS.Cities)


            BNew.Enabled = False
            BEdt.Enabled = False
            BDelt.Enabled = False
            BFind.Enabled = False
            Tnql.Enabled = False
            BPrnt.Enabled = False


            ViowRowLbl.Text = PrintValue(My_Sql_Connic13660.My_Sql.Warshe)
            LoadWarsh()

            SetEditMode(True, False)

            If MoagrahCB.Checked = True Then
                UpdtWarshLbl(True)
            Else
                UpdtWarshLbl(False)
            End If

            ' An empty result starts a new record at once. Otherwise the position is set to Count,
            ' which BindingSource clamps to the last row.
            If FormBS.Count = 0 Then
                BNew.PerformClick()
            Else
                FormBS.Position = FormBS.Count
            End If
            TaxEgarLb.Text = "نسبة ضريبة العقار %" & VatPercent & " ضمن قيمة الأصل"
            ' The untaxed amount is the price minus the tax field: 1150 and 150 show 1,000.00.
            EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarPricTx.Text) - ToDbl(VatTaxTx.Text), 2)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub
    Private Sub BNew_Click(e As Object, n As EventArgs) Handles BNew.Click

        Try

            ' Reads the highest existing AqarNo for WorkYear, which becomes the base for the
            ' proposed number.
            Dim T As String = QueryHelper.TxtFn("select TOP(1) AqarNo from Warshe Where DivsnNm1Id= " & WorkYear & " order by AqarNo Desc", False)
            FormBS.AddNew()
            AqarStatCB.Text = "نشط"
            DatDP.Checked = False
            Nm = ""
            NameCust = ""
            AqarNamATx.Focus()
            SetEditMode(False, True)
            Add_New.Text = "جديد"
            ' Every occurrence of the extracted digits is replaced by that number plus one. For T
            ' = "A99" with "99" extracted, the result is "A100".
            AqarNoTx.Text = Replace(T, ExtractNumber(T), ToInt(ExtractNumber(T), 0) + 1, 1)
        Catch ex As Exception
            ' Any exception in the block, including one while reading or parsing the previous
            ' number, leaves the proposed number as 1.
            AqarNoTx.Text = 1
        End Try


    End Sub
    Private Sub MoagrahCB_CheckedChanged(e As Object, n As EventArgs) Handles MoagrahCB.CheckedChanged
        Try
            If MoagrahCB.Checked = True Then
                UpdtWarshLbl(True)
            Else
                UpdtWarshLbl(False)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try

    End Sub
    Private Sub MalkBros_Click(e As Object, n As EventArgs) Handles MalkBros.Click
        Try
            ' The browse is limited to owners with MalkLayOpen 0, a positive MalkPerc and the
            ' current WorkYear.
            ShowBrowse("WHERE MalkAqarView.MalkLayOpen= 0  AND   MalkAqar LIKE '%' + Malk + '%'  AND MalkPerc >0 AND DivsnNm1Id= " & WorkYear, "العملاء", "16")
            ' Fields are copied only on an OK result. The id comes from SelectedCustId, while the
            ' number and name come from the dialog's text boxes.
            If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                MalkIDTx.Text = SelectedCustId
                MalkNoTx.Text = CustBros.BrosNo.Text
                MalkNamATx.Text = CustBros.BrosNam.Text
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub
End Class
