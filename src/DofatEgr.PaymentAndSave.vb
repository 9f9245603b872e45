' Works on a grid of dated rows bound to DofatTbleBS. One button turns the selected row into a
' bill, another checks and saves the whole grid, and a third switches the form into editing.
' Billing calls CreateContractBill; when LastResult matches the success string, it writes
' NextDocNo and a looked-up value into the current row and then recalculates the sums. Saving
' requires the grid total to equal MonteTx, drops incomplete rows and, for one contract type,
' checks the row dates against StartEgarTx and EndEgarTx. It then runs SaveDofat under a WaitForm
' and reloads DofatTble when Mysql reports success.
Imports System.ComponentModel
Imports System.Data.SqlClient
Partial Public Class DofatEgr
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SadadF_Click uses IntFn on this helper to read an integer from a query built from WorkYear
    ''' and NextDocNo.
    ''' </summary>
    Private ReadOnly Qry As New ClssQyery
    Dim DnI9ldkXV5 As String

    Private Sub SadadF_Click(e As Object, n As EventArgs) Handles SadadF.Click
        Try
            ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142654), False, True, My.Resources.MsgInfo, Color.Blue)
            ' The billing branch runs only when the default DialogMsg instance reports OK after
            ' ShowMessage returns.
            If My.Forms.DialogMsg.DialogResult = DialogResult.OK Then

                CreateContractBill(CInt(DofatTbleBS.Current(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45356))), AmelNamATx.Text)
                ' The row is updated only when LastResult matches this success string, which is
                ' the same constant that BSav_Click compares Mysql against after saving.
                If LastResult = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146) Then
                    DofatTbleBS.Current(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45506)) = NextDocNo
                    DofatTbleBS.Current(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45478)) = 1
                    ' The lookup query embeds the same NextDocNo just written into the row, so the
                    ' looked-up value and the stored document number refer to one bill.
                    DofatTbleBS.Current(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45490)) = Qry.IntFn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142718) & CStr(WorkYear) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142824) & NextDocNo & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(133862), False)

                    ' EndEdit commits the updated row to the binding source before CalcDofatSums
                    ' runs.
                    DofatTbleBS.EndEdit()

                    CalcDofatSums()

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, My.Forms.MainAqar.Text)
        End Try


    End Sub
    Private Sub BSav_Click(e As Object, n As EventArgs) Handles BSav.Click
        Dim i As Integer
        Try
            ' The checks run in order: an empty grid stops first, then any difference between
            ' SumDG and MonteTx, so no row is removed or saved unless the two totals are equal.
            If ToInt(CStr(DofatTbleDGV.RowCount), 0) < 1 Then
                ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142854), False, False, My.Resources.MsgInfo, Color.Blue)
                Exit Sub
            ElseIf CDbl(SumDG.Text) > CDbl(MonteTx.Text) Then
                ' Subtraction binds tighter than &, so the excess is computed before
                ' concatenation. With SumDG 1200 and MonteTx 1000, the message shows 200 along
                ' with both totals, MsddDG and BlncDG.
                ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142908) & CDbl(SumDG.Text) - CDbl(MonteTx.Text) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142986) & MonteTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143020) & SumDG.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143062) & MsddDG.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143102) & BlncDG.Text, False, False, My.Resources.MsgInfo, Color.Blue)
                Exit Sub
            ElseIf CDbl(SumDG.Text) < CDbl(MonteTx.Text) Then
                ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143144) & CDbl(MonteTx.Text) - CDbl(SumDG.Text) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142986) & MonteTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143020) & SumDG.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143062) & MsddDG.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143102) & BlncDG.Text, False, False, My.Resources.MsgInfo, Color.Blue)
                Exit Sub
            ElseIf PanelEdt.Visible = True Then
                PanelEdt.Visible = False
            End If

            ' A row is dropped when either integer column parses to 0 or its date column is not a
            ' date. i advances only for kept rows, because RemoveAt shifts the next row into index
            ' i. The loop stops at the new-row placeholder.
            i = 0
            Do While i < DofatTbleDGV.RowCount
                Dim row As DataGridViewRow = DofatTbleDGV.Rows(i)
                If Not row.IsNewRow Then
                    If ToInt(DofatTbleDGV(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45382), i).Value.ToString, 0) = 0 Or ToInt(DofatTbleDGV(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45464), i).Value.ToString, 0) = 0 Or IsDate(DofatTbleDGV(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45428), i).Value.ToString) = False Then
                        DofatTbleBS.RemoveAt(i)
                    Else
                        i += 1
                    End If
                Else
                    Exit Do
                End If

            Loop
            ' For this contract type, the first row must start on StartEgarTx, no row's start may
            ' fall after its end, and no end may pass EndEgarTx.
            If AkdTyplb.Text = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(139262) Then
                If Format(DofatTbleDGV(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45428), 0).Value.ToString(), DateFmt) <> Format(StartEgarTx.Value.ToShortDateString(), DateFmt) Then
                    ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(141918), False, False, My.Resources.MsgInfo, Color.Blue)
                    Exit Sub
                Else
                    i = 0
                    For Each row As DataGridViewRow In DofatTbleDGV.Rows
                        If Not row.IsNewRow Then

                            If DateDiff(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(139178), CDate(DofatTbleDGV(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45446), i).Value.ToString), CDate(DofatTbleDGV(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45428), i).Value.ToString)) > 0 Then

                                ' i counts only real rows, so a failing third row gives i = 2: the
                                ' message shows 3 and the binding source moves to position 2.
                                ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143226) & i + 1 & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143280), False, False, My.Resources.MsgInfo, Color.Blue)
                                DofatTbleBS.Position = i
                                Exit Sub
                            ElseIf DateDiff(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(139178), CDate(DofatTbleDGV(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45446), i).Value.ToString), EndEgarTx.Value) < 0 Then

                                ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143226) & i + 1 & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143332), False, False, My.Resources.MsgInfo, Color.Blue)
                                DofatTbleBS.Position = i
                                Exit Sub

                            End If
                            i += 1
                        End If
                    Next
                End If

                ' RowCount - 2 skips the final grid row, which is the new-row placeholder, so this
                ' reads the end date of the last data row; it must equal EndEgarTx.
                If Format(DofatTbleDGV(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45446), DofatTbleDGV.RowCount - 2).Value.ToString, DateFmt) <> Format(EndEgarTx.Value.ToShortDateString, DateFmt) Then
                    ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143394), False, False, My.Resources.MsgInfo, Color.Blue)
                    Exit Sub
                End If
            End If
            ' The dialog stays open while SaveDofat runs. The result is left in Mysql for
            ' the check below.
            Using Wait As New WaitForm(AddressOf SaveDofat)

                Wait.ShowDialog(Me)
            End Using
            ' On success, the buttons are reset and DofatTble is cleared and refilled from the
            ' table adapter. Any other Mysql text is shown as the error.
            If Mysql = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146) Then

                BtnCtrl(True, False)
                AqareDS.DofatTble.Rows.Clear()
                DofatTbleTA.Fill(AqareDS.DofatTble)
            Else

                MsgBox(Mysql, vbInformation + vbMsgBoxRight, My.Forms.MainAqar.Text)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub
    Private Sub BEdt_Click(e As Object, n As EventArgs) Handles BEdt.Click
        ' Uses the opposite BtnCtrl flags to the call made after a successful save.
        BtnCtrl(False, True)

    End Sub
End Class
