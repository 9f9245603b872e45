' Loads the Mostodat table through the shared connection using the query in RepSql, opens a
' Mostodat dialog for the clicked row's AqarID, and records the grid's sort in RepSubSql.
Imports System.Data.OleDb

Public Class MostodatDGV

    Private Sub MostodatDGV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Clearing first keeps a reload from appending to earlier rows.
            Me.AqareDS.Mostodat.Rows.Clear()
            Me.FormTA.SelectCommand.Connection = Conn
            Me.FormTA.SelectCommand.CommandText = RepSql

            Me.FormTA.Fill(Me.AqareDS.Mostodat)

            ArodDGV.ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Arial Unicode MS", 12.0!)
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + vbInformation + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub ArodDGV_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellEventArgs) Handles ArodDGV.CellContentClick
        Try
            If e.ColumnIndex = 1 Or e.ColumnIndex = 2 Then
                ' Only the second and third columns react, and idmost gets a fragment such as "
                ' AND AqarID=7".
                Dim x = New Mostodat() With {.idmost = " AND AqarID=" & ToInt(CStr(ArodDGV("AqarID", e.RowIndex).Value), 0)}

                x.ShowDialog()
                x.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + vbInformation + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try


    End Sub

    Private Sub Handle_ArodDGV_Sorted(ByVal sender As Object, ByVal e As EventArgs) Handles ArodDGV.Sorted
        ' Sorting Price descending stores "Price Descending", and a "None" order leaves only the
        ' column name.
        RepSubSql = ArodDGV.SortedColumn.DataPropertyName + " " + Replace(ArodDGV.SortOrder.ToString, "None", "")
    End Sub
End Class
