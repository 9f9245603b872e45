' Runs the property form's load, browse/edit switching and new-record steps. Load fills the
' country and city tables, then the form's rows, and starts in browse mode. If no rows exist, it
' clicks BNew, which runs InsertNew. InsertNew adds a row, switches to edit mode and proposes the
' next property number. SetEditMode is the single switch between the two modes and reads the
' permission string in SettForm.SignAqar each time.
Imports System.Data.OleDb

Partial Public Class Amaer
    Inherits System.Windows.Forms.Form

    Private ReadOnly Code As New ClssQyery
    Private StrVal1 As String
    Private StrVal2 As String
    ''' <summary>
    ''' Its filter is rebuilt by SetEditMode: empty in browse mode, set in edit mode.
    ''' </summary>
    Private ReadOnly OpenFileDlg As New OpenFileDialog

    ''' <summary>
    ''' Pntr True means browse mode and saveBtn True means edit mode; callers pass opposite values.
    ''' A button named in SignAqar follows Pntr, and one not named keeps its current state. The form
    ''' closes unless ViowRowLbl is named.
    ''' </summary>
    Private Sub SetEditMode(Pntr As Boolean, saveBtn As Boolean)
        Try
            If SettForm.SignAqar.Contains("ViowRowLbl") = False Then Me.Close()
            If SettForm.SignAqar.Contains("BNew") = True Then BNew.Enabled = Pntr
            If SettForm.SignAqar.Contains("BEdt") = True Then BEdt.Enabled = Pntr
            If SettForm.SignAqar.Contains("BDelt") = True Then BDelt.Enabled = Pntr
            If SettForm.SignAqar.Contains("BFind") = True Then
                BFind.Enabled = Pntr
                Tnql.Enabled = Pntr
            End If
            If SettForm.SignAqar.Contains("BPrnt") = True Then BPrnt.Enabled = Pntr
            BSav.Enabled = saveBtn
            BReport.Enabled = Pntr
            MalkNew.Enabled = saveBtn
            MalkBros.Enabled = saveBtn
            SakNoTx.ReadOnly = Pntr
            DatDP.Enabled = saveBtn
            AqarAgeTx.ReadOnly = Pntr
            WaghhCB.Enabled = saveBtn
            TashtebTypCB.Enabled = saveBtn
            CarStopCB.Enabled = saveBtn
            SomPricTx.ReadOnly = Pntr
            ShaqaAddTx.Enabled = saveBtn
            RomAddTx.Enabled = saveBtn
            MahlAddTx.Enabled = saveBtn
            LoctionTx.ReadOnly = Pntr
            TawbkAddTx.Enabled = saveBtn
            MasadCB.Enabled = saveBtn
            TakeefCB.Enabled = saveBtn
            AqarStatCB.Enabled = saveBtn
            EgarNoTaxTx.ReadOnly = Pntr
            ShmalTolTx.ReadOnly = Pntr
            GnobTolTx.ReadOnly = Pntr
            ShrqTolTx.ReadOnly = Pntr
            GrbTolTx.ReadOnly = Pntr
            MesahTx.ReadOnly = Pntr
            AqarNoTx.ReadOnly = Pntr
            AqarNamATx.ReadOnly = Pntr
            AdresATx.ReadOnly = Pntr
            CountryCb.Enabled = saveBtn
            CityCb.Enabled = saveBtn
            LoctionTx.ReadOnly = Pntr
            NotsTx.ReadOnly = Pntr
            AqarGhrdTX.ReadOnly = Pntr
            EgarNoTaxTx.ReadOnly = Pntr
            ' AqdEgar follows Pntr, so it stays usable only while browsing.
            AqdEgar.Enabled = Pntr
            Add_New.Text = ""
            DatDP.ShowCheckBox = saveBtn : DatTx.Visible = Pntr
            ' The exit button's caption key depends on whether saving is enabled.
            If BSav.Enabled = True Then BExt.Text = "BExt" Else BExt.Text = "BConsel"
            ' The city selection is read before the file filter changes and written back
            ' afterwards.
            Dim C As Integer = CityCb.SelectedValue
            If Pntr = True Then OpenFileDlg.Filter = "" Else OpenFileDlg.Filter = "ImgFn1Oev76" + CStr(ToInt(CStr(CountryCb.SelectedValue), 0)) + "eldfRdObjct.FileName = "".(jpg))|*.jpg|(ScW)|*.ScW|(Gif)|*.Gif|(wmv)|*.wmv|(Mp4)|*.Mp4|(Png)|*.Png||"""
            CityCb.SelectedValue = C
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub
    Private Sub FillByToolStripButton_Click1()
        ' Rows are cleared first so Fill does not merge into rows from an earlier load.
        ZenmeRixDataSet.Amaer.Rows.Clear()
        Mst_TableAdapter.SelectCommand.Connection = Conn
        Mst_TableAdapter.SelectCommand.CommandText = "SELECT * FROM [Amaer] WHERE IdBaiaa='" + PrintSelect("2516") + "' and ID_AQAR=" + CStr(DataModule.LoginUserNo) + idamr
        Mst_TableAdapter.Fill(ZenmeRixDataSet.Amaer)
    End Sub
    ''' <summary>
    ''' The lookup tables are filled before the form's own rows.
    ''' </summary>
    Private Sub mdeRJadwl_Load(sender As Object, e As EventArgs) Handles MyBase.Load 'فى حدث التحميل
        Try
            Tnql_TableAdapter.SelectCommand.Connection = Conn
            MostagryTableAdapter.SelectCommand.Connection = Conn
            MostagryTableAdapter.SelectCommand.CommandText = "181600"
            Tnql_TableAdapter.SelectCommand.CommandText = "181868"
            Tnql_TableAdapter.Fill(ZenmeRixDataSet.Countries)
            MostagryTableAdapter.Fill(ZenmeRixDataSet.Cities)
            ' Every permission-gated button starts disabled, so SetEditMode enables only those
            ' named in SignAqar.
            BNew.Enabled = False : BEdt.Enabled = False : BDelt.Enabled = False
            BFind.Enabled = False : Tnql.Enabled = False : BPrnt.Enabled = False
            ViowRowLbl.Text = PrintValue("2516")
            FillByToolStripButton_Click1()
            SetEditMode(True, False)
            If MoagrahCB.Checked = True Then SetAqdState(True) Else SetAqdState(False)
            ' An empty result starts a new record at once through the BNew click handler.
            If Mst_BindingSource.Count = 0 Then
                BNew.PerformClick()
            Else
                Mst_BindingSource.Position = Mst_BindingSource.Count
            End If
            TaxEgarLb.Text = ">>>>>>>>>>>>>>>>>>> < " + CStr(VatPercent) + " : رقم الصك المطلوب   <<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<"
            ' The pre-tax rent is the price minus the VAT, to two decimals. For example, 1150 and
            ' 150 give 1,000.00.
            EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarPricTx.Text) - ToDbl(VatTaxTx.Text), 2)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub
    Private Sub InsertNew(sender As Object, e As EventArgs) Handles BNew.Click
        Try
            ' Reads the ID_AQAR values for the logged-in user, ordered by ID_AMAER, before the new
            ' row is added.
            Dim SqlCd As String = Code.TxtFn("ID_AQAR from Amaer where IdBaiaa='" + CStr(DataModule.LoginUserNo) + "' Order By ID_AMAER Asc", False)
            Mst_BindingSource.AddNew()
            AqarStatCB.Text = "تحت التأسيس"
            DatDP.Checked = False : OldAqarNam = ""
            Aqar = "" : AqarNamATx.Focus() : SetEditMode(False, True) : Add_New.Text = "رقم جديد"
            ' The number taken from SqlCd is replaced by that number plus one. For example, if
            ' ExtractNumber gives "7" from "A7", the proposal is "A8".
            AqarNoTx.Text = Replace(SqlCd, ExtractNumber(SqlCd), ToInt(ExtractNumber(SqlCd), 0) + 1)
        Catch ex As Exception
            ' Any failure above falls back to property number 1.
            AqarNoTx.Text = 1
        End Try
    End Sub
End Class
