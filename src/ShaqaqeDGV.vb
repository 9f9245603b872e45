''' <summary>
''' Loads the shared query text RepSql over the shared connection Conn into the grid and opens a
''' Shaqaqe dialog, filtered to the clicked row's AqarID, when that row's second or third column is
''' clicked. Each sort of the grid stores its column and direction in RepSubSql.
''' </summary>
Public Class ShaqaqeDGV

    Private Sub ShaqaqeDGV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Clearing first stops Fill from adding rows on top of a previous load.
            AqareDS.Shaqaqe.Rows.Clear()
            FormTA.SelectCommand.Connection = Conn
            FormTA.SelectCommand.CommandText = RepSql
            Me.FormTA.Fill(AqareDS.Shaqaqe)
            ArodDGV.ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Arial", 12)
        Catch ex As Exception
            MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqar.Text)
        End Try
    End Sub

    Private Sub ArodDGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ArodDGV.CellContentClick
        Try
            If e.ColumnIndex = 1 Or e.ColumnIndex = 2 Then
                Dim Edit As New Shaqaqe With {.idshaq = " AND AqarID = " & CStr(ToInt(CStr(ArodDGV("AqarID", e.RowIndex).Value), 0))}
                Edit.ShowDialog()
                Edit.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqar.Text)
        End Try
    End Sub

    Private Sub ArodDGV_Sorted(sender As Object, e As EventArgs) Handles ArodDGV.Sorted
        On Error Resume Next
        ' SortOrder.ToString yields just the member name, so RepSubSql becomes, for example,
        ' "AqarID Ascending".
        RepSubSql = ArodDGV.SortedColumn.DataPropertyName & " " & Replace(ArodDGV.SortOrder.ToString, "System.Windows.Forms.SortOrder.", "")
    End Sub

    Private Sub ArodDGV_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ArodDGV.DataError
        ' Handling this event suppresses the grid's default error dialog.
        e.Cancel = True
    End Sub
End Class
