' Loads this branch's property request records into the dataset, along with the nationality and
' city lookup rows, and switches the form between browse and edit states. Load runs ShowHide and
' fills the lookups, then calls FormOpt(True, False) to browse. BNew and BEdt call FormOpt(False,
' True) to edit. EditOrderNo, shared with saving code, is empty for a new record and holds the
' order number captured when editing starts.
Imports System.Data.SqlClient
Imports System.Management
Imports System.Security.Cryptography
Imports QRCoder
Partial Public Class ReqAqar
    Inherits System.Windows.Forms.Form

    Private ReadOnly Qury As New ClssQyery
    Private ReadOnly ImgOpnDlg As New OpenFileDialog
    ''' <summary>
    ''' Nw means browse and Dm means edit; callers pass opposite values. A button is enabled only if
    ''' its permission token appears in SettForm.SignAqar, and the form closes if the first token is
    ''' missing. Text boxes become read-only and combos disabled while browsing.
    ''' </summary>
    Private Sub FormOpt(ByVal Nw As Boolean, ByVal Dm As Boolean)
        Try
            If SettForm.SignAqar.Contains("229554") = False Then Me.Close()
            If SettForm.SignAqar.Contains("229582") = True Then BNew.Enabled = Nw
            If SettForm.SignAqar.Contains("229608") = True Then BEdt.Enabled = Nw
            If SettForm.SignAqar.Contains("229634") = True Then BDelt.Enabled = Nw
            If SettForm.SignAqar.Contains("229660") = True Then
                BFind.Enabled = Nw
                Tnql.Enabled = Nw
            End If
            If SettForm.SignAqar.Contains("229690") = True Then BPrnt.Enabled = Nw
            BSav.Enabled = Dm
            OrderNoTx.ReadOnly = Nw
            NamArTx.ReadOnly = Nw
            NationCb.Enabled = Dm
            DatDP.Enabled = Dm
            MobilTx.ReadOnly = Nw
            EmilTx.ReadOnly = Nw
            CountryCb.Enabled = Dm
            CityCb.Enabled = Dm
            AqarTypCb.Enabled = Dm
            WaghhCB.Enabled = Dm
            AqarStatCB.Enabled = Dm
            AqarGhrdTx.ReadOnly = Nw
            EgarPricTx.ReadOnly = Nw
            RomAddTx.Enabled = Dm
            MesahTx.ReadOnly = Nw
            WsfTx.ReadOnly = Nw
            Add_New.Text = ""
            DatTx.Visible = Nw
            TypFld.Enabled = Nw
            TypSerch.Enabled = Nw
            SerchTx.ReadOnly = Dm
            ' BSav.Enabled equals Dm here, so the exit button gets one caption while editing and
            ' another while browsing.
            If BSav.Enabled = True Then
                BExt.Text = "خروج"
            Else
                BExt.Text = "عودة"
            End If
            ' The city selection is read before the dialog filter is rebuilt and written back
            ' afterwards.
            Dim SelectedCityId As Integer = CType(CityCb.SelectedValue, Integer)
            If Nw Then
                ImgOpnDlg.Filter = ""
            Else
                ImgOpnDlg.Filter = "ملفات الصور|*" & CStr(ToInt(CStr(CountryCb.SelectedValue), 0)) & ""
            End If
            CityCb.SelectedValue = SelectedCityId

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub
    ''' <summary>
    ''' Maps the detailed type in TypTx to a category in AqarTypCb. Text matching none of the
    ''' branches leaves AqarTypCb as it was.
    ''' </summary>
    Private Sub FunctAqarTyp()
        On Error Resume Next
        If TypTx.Text = "منزل" Then
            AqarTypCb.Text = "سكني"
        ElseIf TypTx.Text = "شقة" Then
            AqarTypCb.Text = "سكني"
        ElseIf TypTx.Text = "عمارة" Then
            AqarTypCb.Text = "سكني"
        ElseIf TypTx.Text = "ملحق" Then
            AqarTypCb.Text = "سكني"
        ElseIf TypTx.Text = "كامل" Then
            AqarTypCb.Text = "سكني"
        ElseIf TypTx.Text = "استراحة" Then
            AqarTypCb.Text = "سكني"
        ElseIf TypTx.Text = "فيلا" Then
            AqarTypCb.Text = "سكني"
        ElseIf TypTx.Text = "مؤجر" Then
            AqarTypCb.Text = "سكني"
        ElseIf TypTx.Text = "محل" Then
            AqarTypCb.Text = "تجاري"
        ElseIf TypTx.Text = "عقار" Then
            AqarTypCb.Text = "تجاري"
        ElseIf TypTx.Text = "مكتب" Then
            AqarTypCb.Text = "تجاري"
        ElseIf TypTx.Text = "مستودع" Then
            AqarTypCb.Text = "تجاري"
        ElseIf TypTx.Text = "معرض" Then
            AqarTypCb.Text = "تجاري"
        ElseIf TypTx.Text = "سوق" Then
            AqarTypCb.Text = "تجاري"
        ElseIf TypTx.Text = "أرض" Then
            AqarTypCb.Text = "أرض"
        End If
    End Sub
    Private Sub ShowHide()
        ' Existing rows are cleared first so that each reload replaces the table instead of adding
        ' to it.
        ZenmeRixDataSet.ReqAqar.Rows.Clear()
        AqarInfoDataAdapter.SelectCommand.Connection = Conn
        ' The prefix comes from PrintSelect("Br"), and the query keeps only rows whose Br equals
        ' BranchId, which is concatenated into the SQL text.
        AqarInfoDataAdapter.SelectCommand.CommandText = "SELECT " & PrintSelect("Br") & " ReqAqr.NumId, ReqAqr.NationId, ATHr2pNatn.Natiar, ReqAqr.OrderNo, ReqAqr.OrderDate, ReqAqr.ContAR, ReqAqr.Mobile, ReqAqr.Email, ReqAqr.ContCount, ReqAqr.ContCity," &
            " ReqAqr.ContTyp, ReqAqr.ContStat, ReqAqr.T," &
            " ReqAqr.Price, ReqAqr.Rmad, ReqAqr.RmadObject, ReqAqr.Mesah, ReqAqr.Wsf, ReqAqr.NtYear, ReqAqr.Msrum FROM  ReqAqr LEFT OUTER JOIN" &
            " ATHr2pNatn ON ReqAqr.NationId = ATHr2pNatn.Nid where ReqAqr.Br = " & BranchId
        AqarInfoDataAdapter.Fill(ZenmeRixDataSet.ReqAqar)

    End Sub
    Private Sub ReqAqar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ZenmeRixDataAdapter.SelectCommand.Connection = Conn
            SqlDataAdapter1.SelectCommand.Connection = Conn
            SqlDataAdapter1.SelectCommand.CommandText = "SELECT CityRemrk, GId, CountId, CityArName FROM ATHr2pCity"
            ZenmeRixDataAdapter.SelectCommand.CommandText = "SELECT Nid, Natiar FROM  ATHr2pNatn"
            ' Every action button starts disabled; FormOpt re-enables only the ones the user's
            ' permission tokens allow.
            BNew.Enabled = False
            BEdt.Enabled = False
            BDelt.Enabled = False
            BFind.Enabled = False
            Tnql.Enabled = False
            BPrnt.Enabled = False

            ViowRowLbl.Text = PrintValue("Br")

            ShowHide()

            ' Both lookup tables are filled before FormOpt runs, because FormOpt reads the
            ' selected values of CountryCb and CityCb.
            ZenmeRixDataAdapter.Fill(ZenmeRixDataSet.Countries)
            SqlDataAdapter1.Fill(ZenmeRixDataSet.Cities)
            FormOpt(True, False)
            FunctAqarTyp()
            ' If the branch has no records, a new record is started at once through the New
            ' button's handler.
            If ReqAqarInfoBindingSource.Count = 0 Then BNew.PerformClick()
        Catch EX As Exception
            MsgBox(EX.Message, vbInformation + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BNew_Click(sender As Object, e As EventArgs) Handles BNew.Click
        Try
            ' The query sorts order numbers in descending order, so the highest order number for
            ' this branch is used as the base for the next one.
            Dim NewNum As String = Qury.TxtFn("SELECT OrderNo from ReqAqr where Br = " & BranchId & " order by OrderNo " & "DESC", False)
            ReqAqarInfoBindingSource.AddNew()
            DatDP.Checked = False
            EditOrderNo = ""
            NamArTx.Focus()
            FormOpt(False, True)
            Add_New.Text = "إضافة سجل جديد"
            ' ExtractNumber's result is replaced with its value plus one. For example, if it
            ' returns "41" from "A41", the new number is "A42". Replace changes every occurrence
            ' of that digit run.
            OrderNoTx.Text = Replace(NewNum, ExtractNumber(NewNum), CStr(ToInt(ExtractNumber(NewNum), 0) + 1))
        Catch ex As Exception
            ' Any exception in this handler, including one raised after AddNew, falls back to
            ' order number 1.
            OrderNoTx.Text = 1
        End Try
    End Sub

    ''' <summary>
    ''' Empty means a new record is being added; otherwise it holds the order number as it was
    ''' before editing began.
    ''' </summary>
    Private EditOrderNo As String
    Private Sub BEdt_Click(sender As Object, e As EventArgs) Handles BEdt.Click
        Try
            EditOrderNo = OrderNoTx.Text
            FormOpt(False, True)
            Add_New.Text = "تعديل بيانات"
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

End Class
