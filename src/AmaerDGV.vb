' Loads the Amaer table of AqareDS with the SQL text held in RepSql over the shared Conn
' connection and shows it in ArodDGV. Clicking the second or third column opens an Amaer dialog
' for that row's AqarID, and each grid sort is stored in RepSubSql.
Imports System.Data.OleDb
Public Class AmaerDGV
    Private Sub AqarDGV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Clearing first stops rows from an earlier fill from piling up with the new result.
            AqareDS.Amaer.Rows.Clear()
            FormTA.SelectCommand.Connection = Conn
            FormTA.SelectCommand.CommandText = RepSql
            FormTA.Fill(AqareDS.Amaer)
            ArodDGV.ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 12)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub


    Private Sub AqarDGV_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ArodDGV.CellContentClick
        Try
            If (e.ColumnIndex = 1 Or e.ColumnIndex = 2) Then
                Dim f As New Amaer
                ' The text begins with " AND", so it only forms valid SQL when added after an
                ' existing WHERE condition.
                f.idamr = " AND AqarID=" & ToInt(CStr(ArodDGV("AqarID", e.RowIndex).Value), 0)
                f.ShowDialog()
                f.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub ArodDGV_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ArodDGV.Sorted
        ' For a column bound to "Price" sorted ascending this gives "Price Ascending"; a SortOrder
        ' of None gives "Price ".
        RepSubSql = ArodDGV.SortedColumn.DataPropertyName & " " &
                        Replace(ArodDGV.SortOrder.ToString(), "None", "")

    End Sub
End Class
