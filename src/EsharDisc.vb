''' <summary>
''' A form that fills the Snd_Kabd table of AqareDS through FormTA, using the shared Conn and
''' FormQuery, and shows its row count and its sum of Mount. A left click on a row selects it and
''' opens the CMStr menu, whose DeltRec item deletes that record after a confirmation dialog.
''' Sorting the grid stores the column and direction in the shared RepSubSql.
''' </summary>
Public Class EsharDisc
    Private ReadOnly Qry As New ClssQyery
    Dim Stmnt As String = ""
    Private Sub EsharDisc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Clearing first means a reload replaces the old rows instead of keeping them beside
            ' the new ones.
            AqareDS.Snd_Kabd.Rows.Clear()

            FormTA.SelectCommand.Connection = Conn
            FormTA.SelectCommand.CommandText = FormQuery
            FormTA.Fill(AqareDS.Snd_Kabd)
            SndCont.Text = CStr(ToInt(AqareDS.Snd_Kabd.Compute("Count(ID)", "").ToString, 0))
            ' An empty filter makes Compute cover every row. With no rows, SUM returns DBNull,
            ' whose string is empty.
            SndSum.Text = FormatNumber(ToDbl(AqareDS.Snd_Kabd.Compute("SUM(Mount)", "").ToString), 2)
            SndDGV.ColumnHeadersDefaultCellStyle.Font = New Font("Arabic Typesetting", 12.0!)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Called by Dispose: frees what the closed list held.
    ''' </summary>
    Private Sub ReleaseMemory()
        GC.Collect()
    End Sub

    Private Sub SndDGV_Sorted(sender As Object, e As EventArgs) Handles SndDGV.Sorted
        ' SortOrder.ToString gives Ascending, Descending or None. For example, Mount sorted
        ' descending becomes "Mount Descending", while None leaves only the name and a trailing
        ' space.
        RepSubSql = SndDGV.SortedColumn.DataPropertyName & " " & Replace(SndDGV.SortOrder.ToString, "None", "")
    End Sub

    Private Sub SndDGV_CellMouseUp(sender As Object, e As DataGridViewCellMouseEventArgs) Handles SndDGV.CellMouseUp
        Try
            If e.Button = MouseButtons.Left Then
                If e.RowIndex >= 0 Then
                    SndDGV.Rows(e.RowIndex).Selected = True
                    ' Setting CurrentCell makes this row the CurrentRow that DeltRec_Click reads.
                    ' It needs the grid to have at least two columns.
                    SndDGV.CurrentCell = SndDGV.Rows(e.RowIndex).Cells(1)
                    CMStr.Show(SndDGV, e.Location)
                    CMStr.Show(Cursor.Position)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub DeltRec_Click(sender As Object, e As EventArgs) Handles DeltRec.Click
        Try

            ' The index is taken before the modal dialog opens.
            Dim CurnRO = SndDGV.CurrentRow.Index
            ShowMessage("هل تريد حذف هذا السند؟", False, True, Global.ZenmeRix.My.Resources.Resources.error1, Color.Red)
            If DialogMsg.DialogResult = Windows.Forms.DialogResult.OK Then
                ' The row is removed from the bound list only when RunDml reports the delete, so a
                ' failed delete leaves the grid and the database matching.
                Stmnt = Qry.RunDml("Delete From Snd_Kabd Where ID = " & CStr(ToInt(CStr(SndDGV.Item("ID", CurnRO).Value), 0)), False) 'حذف السجل من الداتا بيز
                If Stmnt = "Record(s) Updated" Then
                    FormBS.RemoveCurrent()
                Else
                    MsgBox(Stmnt, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
End Class
