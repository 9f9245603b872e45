''' <summary>
''' Fills AqareDS.Arady with the rows returned by the query text in RepSql, opens an Arady dialog
''' filtered to the clicked row's idardy, and records the grid's current sort column and direction
''' in RepSubSql.
''' </summary>
Public Class AradyDGV
    Private Sub AradyDGV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Cleared first so rows from an earlier load are not kept alongside the new result.
            AqareDS.Arady.Rows.Clear()
            FormTA.SelectCommand.Connection = Conn
            FormTA.SelectCommand.CommandText = RepSql
            FormTA.Fill(AqareDS.Arady)
            ArodDGV.ColumnHeadersDefaultCellStyle.Font = New Font("Diwani Simple Outline", 12)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub ArodDGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ArodDGV.CellContentClick
        Try
            ' Only clicks in columns 1 and 2 open the detail dialog.
            If e.ColumnIndex = 1 Or e.ColumnIndex = 2 Then
                Dim FACT As Arady
                FACT = New Arady
                ' The row's idardy value becomes an AqarID filter clause handed to the dialog.
                FACT.idardy = " AND AqarID=" & ToInt(CStr(ArodDGV("idardy", e.RowIndex).Value), 0)
                FACT.ShowDialog()
                FACT.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub ArodDGV_Sorted(sender As Object, e As EventArgs) Handles ArodDGV.Sorted
        ' SortOrder text is Ascending, Descending or None, and None becomes empty, so a descending
        ' sort on Area gives "Area Descending".
        RepSubSql = ArodDGV.SortedColumn.DataPropertyName & " " & Replace(ArodDGV.SortOrder.ToString, "None", "")
    End Sub
End Class
