Imports System.ComponentModel
Imports System.Data.OleDb
Imports ExcelDataReader

Partial Public Class DofatTahsel
    Inherits UserControl

    ''' <summary>
    ''' CustQry and BillQry are both used by PrntBill_Click: BillQry runs the lookup keyed by
    ''' oqrcode, and CustQry runs the one keyed by patientId.
    ''' </summary>
    Private ReadOnly CustQry As New ClssQyery
    Private ReadOnly BillQry As New ClssQyery
    ''' <summary>
    ''' SerchField holds the column name chosen in TypFld_SelectedIndexChanged. SerchTx_TextChanged
    ''' builds the binding-source filter from it, so it stays empty until TypFld has a selection.
    ''' </summary>
    Dim SerchField As String

    Private Sub PrntBill_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrntBill.Click
        Try
            Dim iqrcode As String = ""
            Dim oqrcode As String = ""
            Dim patientId As Integer = 0
            Dim DateTa As String = ""
            Dim MyChrg As String = ""
            Dim LongTxt As String = ""
            Dim lLongTxt As String = ""
            Dim WaslItm As String = ""
            Dim BayanItm As String = ""
            Dim PhoneItm As String = ""
            Dim Ahily As Double = 0
            Dim CustRow As DataRow
            Dim fRow As DataRow
            Dim WrlKrd As DataTable
            Dim BillRow As DataTable
            Dim RmzText As String = ""
            Dim KamilAddrs As String = ""
            Dim KntrktAddrs As String = ""
            Dim KntrktRkm As String = ""
            Dim MobileNo As String = ""
            Dim AjrKamil As String = ""
            Dim KntNoTx As String = ""
            Dim AjrListTx As String = ""
            Dim KhdmaTx As String = ""
            Dim ElTulTx As String = ""
            Dim WrlTx As String = ""
            Dim Idadd11 As String = ""
            ' HrktSndoq is the table handed to CallReport at the end. Emptying it first means a
            ' second print does not carry rows from the first.
            DatabaseDataSet.HrktSndoq.Rows.Clear()
            For i1 = 0 To SndDGV.RowCount - 1
                ' Only grid rows whose value in this column is True are taken into the receipt.
                ' Every other row is skipped.
                If (SndDGV.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(103106), i1).Value = True) Then
                    TableDofatBindingSource.AddNew()
                    ' The first selected row sets patientId, iqrcode and oqrcode. Each later
                    ' selected row must have the same iqrcode, or a message is shown and printing
                    ' stops. For example, selected rows with iqrcode A, A, B stop at the third.
                    If iqrcode = "" Then
                        patientId = SndDGV.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25800), i1).Value.ToString
                        iqrcode = SndDGV.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682), i1).Value.ToString
                        oqrcode = SndDGV.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8646), i1).Value.ToString
                    Else
                        If Not iqrcode = SndDGV.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682), i1).Value.ToString Then
                            ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(285376), False, False, My.Resources.MsgInfo, Color.Blue)
                            Exit Sub
                        End If
                    End If
                    ' KntNoTx is overwritten on each selected row, so it ends up holding the last
                    ' row's value. It is used as the receipt number only when BillNoTx is empty.
                    KntNoTx = SndDGV.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45356), i1).Value.ToString
                    ' Ahily is the running total of this column over the selected rows. For
                    ' example, 500 and 750 give 1250, which is later turned into words for
                    ' RmzText.
                    Ahily += ToDbl(SndDGV.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45464), i1).Value.ToString)
                    TableDofatBindingSource.Current(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(114242)) = ToDbl(SndDGV.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45464), i1).Value.ToString)
                    TableDofatBindingSource.Current(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(114230)) = ToDbl(SndDGV.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8600), i1).Value.ToString)
                    TableDofatBindingSource.Current(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(114256)) = ToDbl(SndDGV.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44518), i1).Value.ToString)
                    ' The description is one text joined from fixed pieces, three cell values and
                    ' two dates cut to short-date form. A date cell that CDate cannot convert
                    ' throws, and the Catch passes the message to ShowReportError.
                    TableDofatBindingSource.Current(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(89274)) = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(284630) & SndDGV.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45382), i1).Value.ToString & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(284666) & SndDGV.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7970), i1).Value.ToString & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(285458) & CDate(SndDGV.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45400), i1).Value.ToString).ToShortDateString & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(284716) & CDate(SndDGV.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45414), i1).Value.ToString).ToShortDateString & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(284730) & SndDGV.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8616), i1).Value.ToString
                End If
            Next
            ' EndEdit commits the last row added by AddNew before Count is checked below.
            TableDofatBindingSource.EndEdit()
            ' With no rows in the binding source, the message is shown and nothing is printed.
            If TableDofatBindingSource.Count < 1 Then ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(285488), False, False, My.Resources.MsgInfo, Color.Blue) : Exit Sub
            ' Ahily goes to text and back to Double before NumToWords turns it into words.
            RmzText = NumToWords(ToDbl(CType(Ahily, String)))
            WaslItm = NotsTx.Text
            ' A receipt number typed in BillNoTx takes priority. When that box is empty, the
            ' contract value from the last selected row is used.
            If BillNoTx.Text.Length < 1 Then
                LongTxt = KntNoTx
            Else
                LongTxt = BillNoTx.Text
            End If
            ' When this lookup returns no rows, every field read from it stays an empty string,
            ' and the report text is still built.
            BillRow = BillQry.RunQuery(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(285580) & oqrcode & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(133862), False)
            If Not BillRow.Rows.Count < 1 Then
                fRow = BillRow.Rows(0)
                PhoneItm = fRow.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8646)).ToString
                AjrKamil = fRow.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25940)).ToString
                KamilAddrs = fRow.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25876)).ToString
                KntrktAddrs = fRow.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25968)).ToString
                AjrListTx = fRow.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26016)).ToString
                ElTulTx = fRow.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26030)).ToString
                Idadd11 = fRow.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26040)).ToString
                WrlTx = fRow.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8236)).ToString
            End If
            ' patientId passes through ToInt with 0 as the fallback before it is added to the
            ' query text.
            WrlKrd = CustQry.RunQuery(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(285670) & ToInt(CType(patientId, String), 0), False)
            If Not WrlKrd.Rows.Count < 1 Then
                CustRow = WrlKrd.Rows(0)
                BayanItm = CustRow.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26002)).ToString
                KhdmaTx = CustRow.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26030)).ToString
                KntrktRkm = CustRow.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25876)).ToString
                MobileNo = CustRow.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26040)).ToString
                lLongTxt = CustRow.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25912)).ToString
            End If
            ' The report's select command is one string joined from today's date in DateFmt, its
            ' Hijri form, the receipt number, iqrcode, VatPercent twice, the amount in words, each
            ' looked-up field and finally WorkYear.
            My.Forms.FrmRepV.ComTA.SelectCommand.CommandText = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(285770) & Now.ToString(DateFmt) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140366) & ToHijri(Now, DateFmt) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(285860) & LongTxt & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(285906) & iqrcode & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(285938) & VatPercent & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(285988) & VatPercent & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140510) & RmzText & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(286064) & WaslItm & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(286096) & BayanItm & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(286128) & lLongTxt & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(286160) & KntrktRkm & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(286192) & KhdmaTx & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(286224) & MobileNo & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(286258) & PhoneItm & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(286292) & AjrKamil & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(286326) & KamilAddrs & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(286360) & KntrktAddrs & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(286394) & AjrListTx & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(286428) & ElTulTx & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(286462) & Idadd11 & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(286496) & WrlTx & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(286530) & WorkYear
            ' CallReport receives HrktSndoq as its data table, the table emptied at the start of
            ' this method.
            CallReport(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(286616), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3112), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(286632), DatabaseDataSet.HrktSndoq, AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(141010), False, "")
        Catch ex As Exception
            ' Any failure in this method, from the lookups, the date conversions or the report
            ' call, is shown through ShowReportError.
            ShowReportError((ex.Message))
        End Try
    End Sub

    Private Sub Ok_but_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Ok_but.Click
        ' Both boxes are saved under the same section and keys that ButSort_Click reads back and
        ' the Validated handlers write.
        AppIni.WriteString(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(141166), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45522), BillNoTx.Text)
        AppIni.WriteString(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(141166), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(284016), NotsTx.Text)
        PnlEdt.Visible = False
    End Sub

    ''' <summary>
    ''' Cancel only hides the panel. A value already written by BillNoTx_Validated or
    ''' NotsTx_Validated when its box lost focus stays saved.
    ''' </summary>
    Private Sub Cancl_But_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancl_But.Click
        PnlEdt.Visible = False
    End Sub

    Private Sub ButSort_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButSort.Click
        Try
            ' Each click reloads both boxes from the ini file, so text that was never saved is
            ' replaced before the panel is shown or hidden.
            TypSerch.Checked = False
            BillNoTx.Text = AppIni.GetString(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(141166), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45522), "")
            NotsTx.Text = AppIni.GetString(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(141166), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(284016), "")
            If PnlEdt.Visible = False Then
                PnlEdt.Visible = True
            Else
                PnlEdt.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub SndDGV_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles SndDGV.CellFormatting
        Try
            ' The row's background follows this date column. A DateDiff from today to the cell's
            ' date below 1 (for example 0 or -3) turns the row pink, and 1 or more restores the
            ' grid's default colour.
            If SndDGV.Columns(e.ColumnIndex).Name = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45400) Then
                If e.Value IsNot Nothing Then
                    If DateDiff(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(139178), Now.Date, CDate(e.Value)) < 1 Then
                        SndDGV.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.Pink
                    Else
                        SndDGV.Rows(e.RowIndex).DefaultCellStyle.BackColor = SndDGV.DefaultCellStyle.BackColor
                    End If
                End If
            ElseIf SndDGV.Columns(e.ColumnIndex).Name = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224) Then
                If e.Value IsNot Nothing Then
                    If Trim(e.Value.ToString).Length > 3 Then
                        SndDGV.Rows(e.RowIndex).DefaultCellStyle.Font = New Font(e.CellStyle.Font, FontStyle.Bold)
                    Else
                        SndDGV.Rows(e.RowIndex).DefaultCellStyle.Font = New Font(e.CellStyle.Font, FontStyle.Regular)
                    End If
                End If
            End If
        Catch ex As Exception
            ' When the date cannot be converted, the row falls back to the grid's default
            ' background instead of keeping an old colour.
            SndDGV.Rows(e.RowIndex).DefaultCellStyle.BackColor = SndDGV.DefaultCellStyle.BackColor
        End Try
    End Sub

    ''' <summary>
    ''' The bill number is written to the ini file each time the box passes validation, not only
    ''' when Ok_but is clicked.
    ''' </summary>
    Private Sub BillNoTx_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles BillNoTx.Validated
        AppIni.WriteString(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(141166), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45522), BillNoTx.Text)
    End Sub

    Private Sub NotsTx_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles NotsTx.Validated
        AppIni.WriteString(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(141166), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(284016), NotsTx.Text)
    End Sub

    Private Sub Bill_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bill.Click
        Try
            PrintSelectedReceipts(SndDGV, "", "", 0, "", True)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Opening the menu sets the grid's tooltip to the current row's value in the column that
    ''' CellFormatting uses for bold. With no current row, On Error Resume Next leaves the tooltip
    ''' as it was.
    ''' </summary>
    Private Sub ShowNoteTip(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MenuStrip.Opening
        On Error Resume Next
        ToolTip1.SetToolTip(SndDGV, SndDGV.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224), SndDGV.CurrentRow.Index).Value.ToString)
    End Sub

    Private Sub TNote_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TNote.Click
        Try
            ' NotsDof receives the row's key value as dofid and starts with the current text. The
            ' grid cell is updated only when the dialog returns OK.
            Dim NoteFrm As New NotsDof With {.dofid = SndDGV.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45356), SndDGV.CurrentRow.Index).Value.ToString}
            NoteFrm.NoteTx.Text = SndDGV.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224), SndDGV.CurrentRow.Index).Value.ToString
            NoteFrm.ShowDialog()
            If NoteFrm.DialogResult = DialogResult.OK Then
                SndDGV.Item(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224), SndDGV.CurrentRow.Index).Value = NoteFrm.NoteTx.Text
                ' The row is set to regular here, but CellFormatting applies its length rule again
                ' the next time the cell is painted.
                SndDGV.CurrentRow.DefaultCellStyle.Font = New Font(SndDGV.Rows(SndDGV.CurrentRow.Index).DefaultCellStyle.Font, FontStyle.Regular)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub SndDGV_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles SndDGV.DataError
        ' Cancel = True handles the grid's data errors here, so the grid raises no error of its
        ' own for a value it cannot show.
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Selected indexes 0, 1 and 2 each map to one column name. Any other index leaves SerchField
    ''' unchanged. Clearing SerchTx raises TextChanged, which rebuilds the filter.
    ''' </summary>
    Private Sub TypFld_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TypFld.SelectedIndexChanged
        Try
            If TypFld.SelectedIndex = 0 Then
                SerchField = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682)
            ElseIf TypFld.SelectedIndex = 1 Then
                SerchField = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7970)
            ElseIf TypFld.SelectedIndex = 2 Then
                SerchField = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8646)
            End If
            SerchTx.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub SerchTx_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SerchTx.TextChanged
        Try
            If IsDBNull(TypFld.Text) Then Exit Sub
            If SerchTx.Text = "" Then SndDGVBindingSource.Filter = ""
            ' The filter joins SerchField, fixed text and the typed text. Typed text that breaks
            ' the filter expression throws, and the Catch clears the filter so all rows show.
            SndDGVBindingSource.Filter = SerchField & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(167264) & SerchTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(136018)
        Catch ex As Exception
            SndDGVBindingSource.Filter = ""
        End Try
    End Sub

    Private Sub TWa_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TWa.Click
        Try
            ' This calls sendzbns directly rather than through WaitForm. Unless the argument
            ' equals "Smss", sendzbns takes its SendSmsWeb branch. The result is left in ErMsg and
            ' is not shown here.
            sendzbns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2380))
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub
End Class
