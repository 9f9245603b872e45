Imports System.Globalization
Partial Public Class SandK
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' AmelQry and MalkQry are used only by Bbill_Click. MalkQry looks up the row keyed by MalkIDTx
    ''' and AmelQry the row keyed by AmelIDTx, each through its own query object.
    ''' </summary>
    Private ReadOnly AmelQry As New ClssQyery
    Private ReadOnly MalkQry As New ClssQyery
    ''' <summary>
    ''' Each of the twelve click handlers below calls ShowConfirmMsg with its own fixed pair of
    ''' numbers and does nothing else, so they differ only in those two arguments.
    ''' </summary>
    Private Sub Amar2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Amar2.Click
        ShowConfirmMsg(2516, 154164)
    End Sub

    Private Sub Shaqaq2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Shaqaq2.Click
        ShowConfirmMsg(2914, 154192)
    End Sub

    Private Sub Grf2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grf2.Click
        ShowConfirmMsg(2880, 154216)
    End Sub

    Private Sub Mahal2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mahal2.Click
        ShowConfirmMsg(2690, 154242)
    End Sub

    Private Sub VillLst2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VillLst2.Click
        ShowConfirmMsg(3018, 154266)
    End Sub

    Private Sub EstrahaLst2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EstrahaLst2.Click
        ShowConfirmMsg(2674, 154292)
    End Sub

    Private Sub MazraLst2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MazraLst2.Click
        ShowConfirmMsg(2730, 154324)
    End Sub

    Private Sub AradyLst2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AradyLst2.Click
        ShowConfirmMsg(272, 154352)
    End Sub

    Private Sub WrshLst2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WrshLst2.Click
        ShowConfirmMsg(3034, 154376)
    End Sub

    Private Sub MostodaLst2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MostodaLst2.Click
        ShowConfirmMsg(2788, 154402)
    End Sub

    Private Sub Mrakez2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mrakez2.Click
        ShowConfirmMsg(2830, 154432)
    End Sub

    Private Sub MardLst2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MardLst2.Click
        ShowConfirmMsg(2718, 154458)
    End Sub

    ''' <summary>
    ''' The Customers form opens modally. It is disposed by hand after it closes, because a form
    ''' shown with ShowDialog is not disposed when it closes.
    ''' </summary>
    Private Sub AmelNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AmelNew.Click
        Try
            Dim Cust As New Customers
            Cust.ShowDialog()
            Cust.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the receipt report. It adds a row of amounts to BindingSource11, reads one row for
    ''' MalkIDTx and one for AmelIDTx, and writes all values into the select command of
    ''' FrmRepV.ComTA. Then it hands the tables to ShowReport.
    ''' </summary>
    Private Sub Bbill_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bbill.Click
        Try
            Dim SandNo As String = ""
            Dim Loqta As String = ""
            Dim Qts As String = ""
            Dim Mont As String = ""
            If True Then
                Dim DtL22 As DataTable
                Dim DtLR2 As DataRow

                Dim DtL2 As DataTable
                Dim DtLR As DataRow
                Dim AmelAddress As String = ""
                Dim MalkPhone As String = ""
                Dim AmelPhone As String = ""
                Dim MalkAddress As String = ""
                Dim MalkMoqabel As String = ""
                Dim EqaratDet As String = ""
                Dim EqaratType As String = ""
                Dim WhdaType As String = ""
                Dim WhdaNo As String = ""
                Dim CboType As String = ""
                Dim SlemAlWhda As String = ""
                Dim AqarAdress As String = ""

                Dim PartyDet As String = ""
                ZenmeRixDataSet.HrktSndoq.Rows.Clear()

                ' The new row takes the amount, VAT, pre-tax amount and MoqablTx text from the
                ' text boxes. EndEdit commits those values to the row before the count check
                ' below.
                BindingSource11.AddNew()
                BindingSource11.Current(114242) = ToDbl(MountTx.Text)
                BindingSource11.Current(114230) = ToDbl(VatTaxTx.Text)
                BindingSource11.Current(114256) = ToDbl(EgarNoTaxTx.Text)
                BindingSource11.Current(89274) = MoqablTx.Text
                BindingSource11.EndEdit()
                ' SumTotal and SumVat are shared fields that MakePrint formats with two decimals
                ' for the QR code. MakePrint also sets them again from the same two text boxes.
                SumTotal = ToDbl(MountTx.Text)
                SumVat = ToDbl(VatTaxTx.Text)


                If BindingSource11.Count < 1 Then
                    ShowMessage(284752, False, False, My.Resources.MsgInfo, Color.Blue)
                    Exit Sub
                End If

                Mont = MontTX.Text
                Dim TbmSL As String = AppIni.GetString(141166, 284016, "")


                SandNo = SandNoTx.Text

                Dim AmoutTax As Double


                ' The date comes from DatDP and the current time of day is added to it. The
                ' invariant culture keeps digits and separators the same on any locale. Month and
                ' day are not padded, so month 3 and day 7 give "-3-7", and the time part looks
                ' like "09:05:03.25".
                QrDateTime = DatDP.Value.Add(Now.TimeOfDay).ToString("yyyy-M-d HH:mm:ss.ff", Globalization.CultureInfo.InvariantCulture)
                ' ToInt with a fallback of 0 turns a blank or non-numeric id into 0 before it is
                ' joined to the query text. Only the first row returned is read, and when no row
                ' comes back every value stays an empty string.
                DtL2 = MalkQry.RunQuery(402406 & ToInt(MalkIDTx.Text, 0), False)
                If DtL2.Rows.Count > 0 Then
                    DtLR = DtL2.Rows(0)
                    MalkPhone = DtLR(8646).ToString()
                    ' QrSellerName and QrVatNo are shared with MakePrint, which puts them into the
                    ' QR code. MakePrint may overwrite them from ReportBS.Current when its own
                    ' condition holds.
                    QrSellerName = MalkPhone
                    MalkAddress = DtLR(25940).ToString()
                    MalkMoqabel = Trim(DtLR(25876).ToString())
                    QrVatNo = MalkAddress
                    ' Three columns are trimmed and any that are empty are skipped before the
                    ' join. For example, "A", "" and "B" give A, the separator, then B, with no
                    ' doubled separator and none at either end.
                    Dim JoinTxt As New List(Of String)

                    Dim def As String = DtLR(8236).ToString().Trim()
                    If def <> "" Then
                        JoinTxt.Add(def)
                    End If
                    def = DtLR(305726).ToString().Trim()
                    If def <> "" Then
                        JoinTxt.Add(def)
                    End If
                    def = DtLR(305748).ToString().Trim()
                    If def <> "" Then
                        JoinTxt.Add(def)
                    End If


                    AqarAdress = String.Join(CStr(129074), JoinTxt)

                End If

                ' Same pattern as the lookup above, keyed by AmelIDTx. Its joined columns end up
                ' in EqaratType.
                DtL22 = AmelQry.RunQuery(305776 & ToInt(AmelIDTx.Text, 0), False)
                If DtL22.Rows.Count > 0 Then
                    DtLR2 = DtL22.Rows(0)
                    AmelPhone = DtLR2(25940).ToString()
                    AmelAddress = Trim(DtLR2(25876).ToString())
                    Dim JoinTxt As New List(Of String)

                    Dim def As String = DtLR2(8236).ToString().Trim()
                    If def <> "" Then
                        JoinTxt.Add(def)
                    End If
                    def = DtLR2(305726).ToString().Trim()
                    If def <> "" Then
                        JoinTxt.Add(def)
                    End If
                    def = DtLR2(305748).ToString().Trim()
                    If def <> "" Then
                        JoinTxt.Add(def)
                    End If

                    EqaratType = String.Join(CStr(129074), JoinTxt)
                End If

                ' The VatPercent rate is used unless the VAT box holds 0, in which case 0 is used.
                ' This one value is written in three places of the command below.
                AmoutTax = VatPercent
                If ToDbl(VatTaxTx.Text) = 0 Then
                    AmoutTax = 0
                End If


                ' Text values pass through SqlTx. WhdaType, EqaratDet, CboType, SlemAlWhda and
                ' WhdaNo are still empty here and are joined in as they are. FrmRepV.ComTA is also
                ' the adapter MakePrint fills Company with, and MakePrint may turn "--and" in this
                ' text into "and".
                FrmRepV.ComTA.SelectCommand.CommandText = 306496 & QrDateTime & 140366 & ToHijri(DatDP.Value, DateFmt) & 285860 & SqlTx(SandNo) & 285906 & SqlTx(NamTx.Text) & 285938 & AmoutTax & 285988 & AmoutTax & 140510 & SqlTx(Mont) & 286064 & SqlTx(TbmSL) & 286096 & WhdaType & 286128 & AmoutTax & 286160 & SqlTx(EqaratType) & 286192 & SqlTx(AmelPhone) & 286224 & SqlTx(AmelAddress) & 286258 & SqlTx(MalkPhone) & 286292 & SqlTx(MalkAddress) & 286326 & SqlTx(MalkMoqabel) & 286360 & EqaratDet & 286394 & CboType & 286428 & SlemAlWhda & 286462 & WhdaNo & 286496 & SqlTx(AqarAdress) & 286530 & WorkYear


                ' Both the viewer's HrktSndoq table and the local ZenmeRixDataSet.HrktSndoq, which
                ' was cleared at the start of this method, are passed along with SandNo.
                ShowReport(286616, SandNo, 3112, 286632, "", FrmRepV.AqareDS.HrktSndoq, 141010, False, "", ZenmeRixDataSet.HrktSndoq)

            End If
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub

End Class
