' Loads the rows selected by the shared query text RepSql into the grid, opens a detail dialog for
' a row when its second or third column is clicked, and records the grid's current sort in
' RepSubSql.
Imports System.Data.OleDb
Public Class EstrhaDGV
    Private Sub EstrhaDGV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Clearing first means the table holds only the rows this query returns.
            AqareDS.Estrha.Rows.Clear()
            Me.FormTA.SelectCommand.Connection = Conn
            Me.FormTA.SelectCommand.CommandText = RepSql
            Me.FormTA.Fill(Me.AqareDS.Estrha)
            ArodDGV.ColumnHeadersDefaultCellStyle.Font = New Font("Droid Arabic Kufi", 12, FontStyle.Regular)
        Catch ex As Exception
            MsgBox(ex.Message, vbDefaultButton1 + vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try

    End Sub
    Private Sub MostadmeshAmknaDGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ArodDGV.CellContentClick
        Try
            If e.ColumnIndex = 1 Or e.ColumnIndex = 2 Then
                Dim dlg As Estrha
                dlg = New Estrha()
                Dim id As Integer
                ' The clicked row's AqarID becomes a filter clause for the dialog, with 0 used
                ' when ToInt cannot convert it; for example, 17 gives " AND AqarID=17".
                id = ToInt(ArodDGV.Item("AqarID", e.RowIndex).Value, 0)
                dlg.idestra = " AND AqarID=" & id
                dlg.ShowDialog()
                dlg.Dispose()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbDefaultButton1 + vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub MostadmeshAmknaDGV_Sorted(sender As Object, e As EventArgs) Handles ArodDGV.Sorted
        ' For example, a descending sort on a column bound to AqarID stores "AqarID Descending".
        RepSubSql = ArodDGV.SortedColumn.DataPropertyName & " " & Replace(ArodDGV.SortOrder.ToString, "SortOrder.", "")
    End Sub


End Class
