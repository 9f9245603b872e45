''' <summary>
''' Loads the Mahal table from the RepSql query over the shared Conn connection and shows it in
''' ArodDGV. Clicking column 1 or 2 opens a Mahal dialog filtered to that row's IqarID, and sorting
''' stores the current sort in RepSubSql.
''' </summary>
Public Class MahalDGV
    Private Sub MahalDGV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Clears old rows so Fill loads a fresh result.
            Me.AqareDS.Mahal.Rows.Clear()
            Me.FormTA.SelectCommand.Connection = Conn
            Me.FormTA.SelectCommand.CommandText = RepSql
            Me.FormTA.Fill(Me.AqareDS.Mahal)
            ArodDGV.ColumnHeadersDefaultCellStyle.Font = New Font("Calibri", 12)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub ArodDGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ArodDGV.CellContentClick
        Try
            If e.ColumnIndex = 1 Or e.ColumnIndex = 2 Then
                Dim NewN As New Mahal
                ' For a row whose IqarID is 15, idmhl becomes " AND AqarID=15".
                NewN.idmhl = " AND AqarID=" & ToInt(ArodDGV("IqarID", e.RowIndex).Value, 0)
                NewN.ShowDialog()
                ' ShowDialog waits until the dialog closes, so disposing here is after its use.
                NewN.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)

        End Try

    End Sub

    Private Sub ArodDGV_Sorted(sender As Object, e As EventArgs) Handles ArodDGV.Sorted
        ' An ascending sort on a column bound to Name gives "Name Ascending". A None order gives
        ' just the name and a trailing space.
        RepSubSql = ArodDGV.SortedColumn.DataPropertyName & " " & Replace(ArodDGV.SortOrder.ToString, "None", "")
    End Sub


End Class
