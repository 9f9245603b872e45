Public Class MathraDGV
    Private Sub MathraDGV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Clearing first keeps rows from an earlier load out of the grid, since Fill adds to
            ' the table.
            AqareDS.Mathra.Rows.Clear()
            FormTA.SelectCommand.Connection = Conn
            ' The shared RepSql decides which rows appear.
            FormTA.SelectCommand.CommandText = RepSql
            FormTA.Fill(AqareDS.Mathra)
            ArodDGV.ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 12)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub ViewAqaratDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ArodDGV.CellContentClick

        Try
            ' Only clicks in the first two data columns open the detail form.
            If e.ColumnIndex = 1 Or e.ColumnIndex = 2 Then
                ' The filter fragment comes from the clicked row's AqarID, e.g. AqarID 7 gives "
                ' AND AqarID=7".
                Dim fff As New Mathra With {
                  .idmathra = " AND AqarID=" & ToInt(CStr(ArodDGV("AqarID", e.RowIndex).Value), 0)
                }
                fff.ShowDialog()
                ' A form shown with ShowDialog is not disposed on close, so it is disposed here.
                fff.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub ArodDGV_Sorted(sender As Object, e As EventArgs) Handles ArodDGV.Sorted
        ' SortOrder text has "None" stripped, e.g. a column bound to Price sorted descending gives
        ' "Price Descending".
        RepSubSql = ArodDGV.SortedColumn.DataPropertyName & " " & Replace(ArodDGV.SortOrder.ToString, "None", "")
    End Sub

End Class
