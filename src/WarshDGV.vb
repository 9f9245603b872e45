''' <summary>
''' Fills the Warsh table from the RepSql query on the shared connection and shows it in a grid.
''' Clicking column 1 or 2 opens a Warsh dialog for that row's AqarID, and sorting the grid stores
''' the sort in RepSubSql.
''' </summary>
Public Class WarshDGV

    Private Sub WarshDGV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Clearing first keeps a reload from adding the same rows twice.
            AqareDS.Warsh.Rows.Clear()
            FormTA.SelectCommand.Connection = Conn
            FormTA.SelectCommand.CommandText = RepSql
            FormTA.Fill(AqareDS.Warsh)
            ArodDGV.ColumnHeadersDefaultCellStyle.Font = New Font("B Titr", 12)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub ArodDGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ArodDGV.CellContentClick
        Try
            If e.ColumnIndex = 1 Or e.ColumnIndex = 2 Then
                ' The clicked row's AqarID reaches the dialog as a text fragment through idwrsh.
                Dim Aqar = New Warsh With {.idwrsh = " AND AqarID=" & CStr(ToInt(CStr(ArodDGV.Item("AqarID", e.RowIndex).Value), 0))}
                Aqar.ShowDialog()
                Aqar.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub ArodDGV_Sorted(sender As Object, e As EventArgs) Handles ArodDGV.Sorted
        ' Sorting by a column bound to AqarID, descending, gives "AqarID Descending"; an unsorted
        ' order leaves only the column name.
        RepSubSql = ArodDGV.SortedColumn.DataPropertyName & " " & Replace(ArodDGV.SortOrder.ToString, "None", "")
    End Sub

End Class
