''' <summary>
''' The cash movement of a period (MnAccont) and the balance statement (MnThsel): the rows that RepSql
''' selects into the HrktSndoq table, under RepTitle, with their count, debit and credit totals and
''' the balance. FrmRepV prints the same table.
''' </summary>
Public Class HrktSndoq
    Private Sub HrktSndoq_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ShowProgress()
            HrktTitl.Text = RepTitle
            ' Fill adds to the rows already there, so the table is cleared first.
            AqareDS.HrktSndoq.Rows.Clear()
            FormTA.SelectCommand.Connection = Conn
            FormTA.SelectCommand.CommandText = RepSql
            FormTA.Fill(AqareDS.HrktSndoq)
            Dim Debt As Double = ToDbl(AqareDS.HrktSndoq.Compute("Sum(Debt)", "").ToString)
            Dim Credt As Double = ToDbl(AqareDS.HrktSndoq.Compute("Sum(Credt)", "").ToString)
            HrktCont.Text = CStr(AqareDS.HrktSndoq.Rows.Count)
            DebtSum.Text = FormatNumber(Debt, 2)
            CredtSum.Text = FormatNumber(Credt, 2)
            BalncSum.Text = FormatNumber(Debt - Credt, 2)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        Finally
            HideProgress()
        End Try
    End Sub

    Private Sub HrktDGV_Sorted(sender As Object, e As EventArgs) Handles HrktDGV.Sorted
        ' The print uses the same order as the grid.
        RepSubSql = Me.HrktDGV.SortedColumn.DataPropertyName & " " & Replace(Me.HrktDGV.SortOrder.ToString, "None", "")
    End Sub
End Class
