' Drives a record-editing form that shows one set of records at a time and switches between
' browsing and editing. On load it fills the country and city lookup tables and then the form's
' own records through OleDb adapters on the shared connection `Conn`. After that it puts the
' controls into browse mode. `GobtnsEgr` is the single switch between the modes. The load handler
' calls it with (True, False) to browse, and the new-record handler calls it with (False, True) to
' edit. Buttons tied to permissions change only when `SettForm.SignAqar` holds the matching entry.
' A new record's number is the current largest number plus one, read through `Qyery`.
Partial Public Class Mrakez
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Used by the new-record handler to read the current largest record number.
    ''' </summary>
    Private ReadOnly Qyery As New ClssQyery
    ''' <summary>
    ''' Both are set to empty when a new record starts.
    ''' </summary>
    Dim BackUpBindListNewOrNot, BackUpValueNewOrNot As String


    ''' <summary>
    ''' The callers here always pass opposite flags. With FNewOrSrch True the form browses:
    ''' navigation buttons are on and text boxes are read-only. With FSav True the form edits: save,
    ''' combo boxes and the date picker are on.
    ''' </summary>
    Private Sub GobtnsEgr(ByVal FNewOrSrch As Boolean, ByVal FSav As Boolean)
        Try
            ' Without the close permission the form closes itself.
            If Not SettForm.SignAqar.Contains(Language.EOnum(EFormsNme.Mrakez, EBtnsNme.Close)) Then Close()
            ' A button without its permission keeps whatever state it had. Load disables these
            ' buttons first, so they stay off.
            If SettForm.SignAqar.Contains(Language.EOnum(EFormsNme.Mrakez, EBtnsNme.AddNew)) Then BNew.Enabled = FNewOrSrch
            If SettForm.SignAqar.Contains(Language.EOnum(EFormsNme.Mrakez, EBtnsNme.Modify)) Then BEdt.Enabled = FNewOrSrch
            If SettForm.SignAqar.Contains(Language.EOnum(EFormsNme.Mrakez, EBtnsNme.Delete)) Then BDelt.Enabled = FNewOrSrch
            If SettForm.SignAqar.Contains(Language.EOnum(EFormsNme.Mrakez, EBtnsNme.Search)) Then
                BFind.Enabled = FNewOrSrch
                Tnql.Enabled = FNewOrSrch
            End If
            If SettForm.SignAqar.Contains(Language.EOnum(EFormsNme.Mrakez, EBtnsNme.Print)) Then BPrnt.Enabled = FNewOrSrch
            BSav.Enabled = FSav
            BReport.Enabled = FNewOrSrch
            MalkNew.Enabled = FSav
            MalkBros.Enabled = FSav
            SakNoTx.ReadOnly = FNewOrSrch
            DatDP.Enabled = FSav
            AqarAgeTx.ReadOnly = FNewOrSrch
            LoctionTx.ReadOnly = FNewOrSrch
            WaghhCB.Enabled = FSav : TashtebTypCB.Enabled = FSav : CarStopCB.Enabled = FSav
            SomPricTx.ReadOnly = FNewOrSrch
            MardAddTx.Enabled = FSav : MoolAddTx.Enabled = FSav : TawbkAddTx.Enabled = FSav
            MasadCB.Enabled = FSav : TakeefCB.Enabled = FSav
            AqarStatCB.Enabled = FSav
            EgarNoTaxTx.ReadOnly = FNewOrSrch
            ShmalTolTx.ReadOnly = FNewOrSrch : GnobTolTx.ReadOnly = FNewOrSrch : ShrqTolTx.ReadOnly = FNewOrSrch : GrbTolTx.ReadOnly = FNewOrSrch
            MesahTx.ReadOnly = FNewOrSrch
            AqarNoTx.ReadOnly = FNewOrSrch
            AqarNamATx.ReadOnly = FNewOrSrch : AdresATx.ReadOnly = FNewOrSrch
            CountryCb.Enabled = FSav : CityCb.Enabled = FSav
            LoctionTx.ReadOnly = FNewOrSrch
            NotsTx.ReadOnly = FNewOrSrch
            AqarGhrdTX.ReadOnly = FNewOrSrch
            EgarNoTaxTx.ReadOnly = FNewOrSrch
            AqdEgar.Enabled = FNewOrSrch
            Add_New.Text = ""
            DatDP.ShowCheckBox = FSav

            DatTx.Visible = FNewOrSrch

            If BSav.Enabled Then BExt.Text = Language.EOnum(ESwtchTxt.Sav) Else BExt.Text = Language.EOnum(ESwtchTxt.XT)
            ' The city choice is saved here and put back after the filter changes below.
            Dim intCIty As Integer = CInt(CityCb.SelectedValue)

            ' Browsing shows every city. Editing limits the list to the selected country, and a
            ' missing country id becomes 0.
            If FNewOrSrch Then Mrakez_CityBindingSource.Filter = "" Else Mrakez_CityBindingSource.Filter = Language.EOnum(EImgFil.jpg) & ToInt(CStr(CountryCb.SelectedValue), 0) & Language.EOnum(EImgFil.Png)
            CityCb.SelectedValue = intCIty

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub SrcMrakez()
        Dim SQLFndMRkz As String

        ' Rows are cleared first so the fill replaces the old rows instead of adding to them.
        AqarElecDataSet.Mrakez.Rows.Clear()

        OleDbDataAdapter1.SelectCommand.Connection = Conn

        ' The query is built from fixed text plus `BranchId` and `idmrkz`.
        SQLFndMRkz = Language.EOnum(ETable.Mrakez) & PrintSelect(Language.EOnum(EStados.Mrakez)) & Language.EOnum(EHaderSlct.WhereSakn) & BranchId & idmrkz
        OleDbDataAdapter1.SelectCommand.CommandText = SQLFndMRkz
        OleDbDataAdapter1.Fill(AqarElecDataSet.Mrakez)

    End Sub
    Private Sub LDeMrakez(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Countries and cities are loaded before the records so the combo boxes can resolve
            ' their values.
            OleDbDataAdapter2.SelectCommand.Connection = Conn
            OleDbDataAdapter3.SelectCommand.Connection = Conn
            OleDbDataAdapter3.SelectCommand.CommandText = Language.EOnum(EStados.Cities2)
            OleDbDataAdapter2.SelectCommand.CommandText = Language.EOnum(EStados.CountriesAll)
            OleDbDataAdapter2.Fill(AqarElecDataSet.Countries)
            OleDbDataAdapter3.Fill(AqarElecDataSet.Cities)
            BNew.Enabled = False : BEdt.Enabled = False
            BDelt.Enabled = False : BFind.Enabled = False
            Tnql.Enabled = False : BPrnt.Enabled = False

            ViowRowLbl.Text = PrintValue(Language.EOnum(EStados.Mrakez))
            SrcMrakez()
            GobtnsEgr(True, False)
            If MoagrahCB.Checked Then SetAqdStat(True) Else SetAqdStat(False)

            ' An empty list starts a new record straight away. Otherwise the position is set to
            ' the row count.
            If MrakezBindingSource.Count = 0 Then BNew.PerformClick() Else MrakezBindingSource.Position = MrakezBindingSource.Count
            TaxEgarLb.Text = Language.EOnum(EHeaderText.EawdEgr) & VatPercent & Language.EOnum(EHeaderText.PrYab)
            ' The amount without tax is the rent minus VAT, kept to two decimals. For example,
            ' 1150 minus 150 gives 1000.00.
            EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarPricTx.Text) - ToDbl(VatTaxTx.Text), 2)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub LnwMrakez(ByVal sender As Object, e As EventArgs) Handles BNew.Click
        Try
            ' The largest existing number for this branch is read before the blank row is added.
            Dim XSaknNum As String = Qyery.TxtFn(Language.EOnum(EHeaderSlct.MaxNum) & BranchId & Language.EOnum(EHeaderSlct.Mrakez), False)
            MrakezBindingSource.AddNew()
            AqarStatCB.Text = Language.EOnum(EAqarStts.Mtstj)
            DatDP.Checked = False
            BackUpValueNewOrNot = ""
            BackUpBindListNewOrNot = ""
            AqarNamATx.Focus()
            GobtnsEgr(False, True)
            Add_New.Text = Language.EOnum(ESwtchTxt.NewList)
            ' The numeric part is replaced by itself plus one. If `ExtractNumber` returns 41 from
            ' "A41", the result is "A42". A count of -1 replaces every occurrence of the number.
            AqarNoTx.Text = Replace(XSaknNum, ExtractNumber(XSaknNum), ToInt(ExtractNumber(XSaknNum), 0) + 1, 1, -1, CompareMethod.Binary)
        Catch ex As Exception
            ' Any failure in the block sets the record number to 1.
            AqarNoTx.Text = 1
        End Try
    End Sub
    Private Sub ChkMrakez(ByVal sender As Object, e As EventArgs) Handles MoagrahCB.CheckedChanged
        Try
            ' The contract fields follow this checkbox, the same call Load makes.
            If MoagrahCB.Checked Then SetAqdStat(True) Else SetAqdStat(False)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

End Class
