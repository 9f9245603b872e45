' Loads the Mrakez table through FormTA using the shared Conn and RepSql query, and shows it in
' ArodDGV. Clicking column 1 or 2 opens a Mrakez dialog for that row's AqarID. Each sort saves the
' column and direction in RepSubSql.
Imports System.Data.OleDb
Public Class MrakezDGV
    Private Sub MrakezDGV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Clearing first makes Fill replace the table's rows instead of appending to rows from
            ' an earlier load.
            AqareDS.Mrakez.Rows.Clear()
            FormTA.SelectCommand.Connection = Conn
            FormTA.SelectCommand.CommandText = RepSql
            FormTA.Fill(AqareDS.Mrakez)
            ArodDGV.ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 12)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub
    Private Sub ArodDGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ArodDGV.CellContentClick
        Try
            If e.ColumnIndex = 1 Or e.ColumnIndex = 2 Then
                ' The AqarID cell is passed through ToInt before concatenation, so AqarID 7 gives
                ' the fragment " AND AqarID=7".
                Dim frmbaqa As New Mrakez With {
                        .idmrkz = " AND AqarID=" & CStr(ToInt(CStr(ArodDGV.Item("AqarID", e.RowIndex).Value), 0))
                    }
                frmbaqa.ShowDialog()
                ' A form closed after ShowDialog is hidden, not released, so it is disposed here.
                frmbaqa.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub
    Private Sub ArodDGV_Sorted(sender As Object, e As EventArgs) Handles ArodDGV.Sorted
        ' SortOrder gives "Ascending", "Descending" or "None", with "None" blanked, so a
        ' descending sort on Price gives "Price Descending".
        RepSubSql = ArodDGV.SortedColumn.DataPropertyName & " " & Replace(ArodDGV.SortOrder.ToString(), "None", "")
    End Sub
End Class
