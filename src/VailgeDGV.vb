''' <summary>
''' Loads the grid at form load from the shared connection and the SQL text held in RepSql, opens a
''' detail dialog filtered to the clicked row's AqarID, and stores the grid's current sort as text
''' in RepSubSql.
''' </summary>
Public Class VailgeDGV
    Private Sub VailgeDGV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Clearing first keeps Fill from adding rows to earlier results.
            Me.AqareDS.Vailge.Rows.Clear()
            Me.FormTA.SelectCommand.Connection = Conn
            Me.FormTA.SelectCommand.CommandText = RepSql
            Me.FormTA.Fill(Me.AqareDS.Vailge)
            Me.ArodDGV.ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 12)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub ArodDGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ArodDGV.CellContentClick
        Try
            ' Only clicks in columns 1 or 2 open the dialog.
            If e.ColumnIndex = 1 Or e.ColumnIndex = 2 Then
                Dim iform As New Vailge
                iform.idvla = " AND AqarID=" & ToInt(ArodDGV.Item("AqarID", e.RowIndex).Value, 0)
                iform.ShowDialog()
                iform.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub ArodDGV_Sorted(sender As Object, e As EventArgs) Handles ArodDGV.Sorted
        ' A descending sort on column "Price" gives "Price Descending"; an ascending sort gives
        ' "Price " with a trailing space.
        RepSubSql = Me.ArodDGV.SortedColumn.DataPropertyName & " " & Replace(Me.ArodDGV.SortOrder.ToString, "Ascending", "")

    End Sub
End Class
