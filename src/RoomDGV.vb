' Fills the Room table from the shared connection and the SQL in RepSql, opens a Room dialog
' filtered to the clicked row's AqarID, and stores the grid's current sort in RepSubSql.
Imports System.Data.OleDb
Public Class RoomDGV
    Private Sub RoomDGV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Clearing first stops rows from an earlier fill from piling up.
            Me.AqareDS.Room.Rows.Clear()
            FormTA.SelectCommand.Connection = Conn
            FormTA.SelectCommand.CommandText = RepSql
            Me.FormTA.Fill(Me.AqareDS.Room)
            ArodDGV.ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 12)
        Catch ex As Exception
            MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqar.Text)
        End Try
    End Sub

    Private Sub ArodDGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ArodDGV.CellContentClick
        Try
            If e.ColumnIndex = 1 Or e.ColumnIndex = 2 Then
                ' The dialog receives a filter fragment; for example, an AqarID cell of 7 gives "
                ' AND AqarID=7".
                Dim newroom As New Room With {.idrom = " AND AqarID=" & CStr(ToInt(CStr(ArodDGV(AqarID.Name, e.RowIndex).Value), 0))}
                newroom.ShowDialog()
                ' A form shown with ShowDialog is not disposed when it closes, so it is released
                ' here.
                newroom.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqar.Text)
        End Try
    End Sub

    Private Sub ArodDGV_Sorted(sender As Object, e As EventArgs) Handles ArodDGV.Sorted
        ' Sorting a column bound to Price in descending order stores "Price Descending".
        RepSubSql = ArodDGV.SortedColumn.DataPropertyName & " " & Replace(ArodDGV.SortOrder.ToString, " ", "")
    End Sub
End Class
