''' <summary>
''' Loads the Mard table of AqareDS using the shared connection Conn and the query in RepSql, opens
''' a Mard dialog filtered by the clicked row's AqarID when a cell in column 1 or 2 is clicked, and
''' stores the grid's current sort in RepSubSql.
''' </summary>
Public Class MardDGV
    Private Sub MardDGV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Rows are cleared first so that Fill does not add to rows from an earlier load.
            AqareDS.Mard.Rows.Clear()
            FormTA.SelectCommand.Connection = Conn
            FormTA.SelectCommand.CommandText = RepSql
            FormTA.Fill(AqareDS.Mard)
            ArodDGV.ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Times New Roman", 12)
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub ArodDGV_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ArodDGV.CellContentClick
        Try
            If e.ColumnIndex = 1 Or e.ColumnIndex = 2 Then
                ' The filter is an SQL fragment appended by Mard; for example, AqarID 15 gives "
                ' AND AqarNum=15".
                Dim fMard As New Mard With {.idmard = " AND AqarNum=" & CStr(ToInt(CStr(ArodDGV.Item("AqarID", e.RowIndex).Value), 0))}
                fMard.ShowDialog()
                ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
                ' here.
                fMard.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub


    Private Sub Sort_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles ArodDGV.Sorted
        ' This gives the bound column name and the sort order, for example "Price Descending";
        ' when the order is None, only the name and a space remain.
        RepSubSql = ArodDGV.SortedColumn.DataPropertyName & " " & Replace(ArodDGV.SortOrder.ToString, "None", "")
    End Sub
End Class
