Public Class SndRep
    ''' <summary>
    ''' Runs when the form opens and loads the prepared report query into the grid, or does nothing
    ''' when no report is ready.
    ''' </summary>
    Private Sub SndRep_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ShowProgress()
            ' Exit Sub still runs the Finally block, so HideProgress() runs even when no
            ' report is ready.
            If Not RepReady Then Exit Sub
            SndTitl.Text = RepTitle
            ' Headers are chosen by which table name appears in RepSql; if neither appears, the
            ' designer headers stay.
            If RepSql.Contains("Snd_Kabd") Then
                SndDGV.Columns.Item("VatTax").HeaderText = "الضريبة"
                SndDGV.Columns.Item("Mount").HeaderText = "المبلغ المقبوض"
            ElseIf RepSql.Contains("Snd_Sarf") Then
                SndDGV.Columns.Item("VatTax").HeaderText = "العمولة"
                SndDGV.Columns.Item("Mount").HeaderText = "المبلغ المصروف"
            End If
            ' Rows are cleared first so a previous report's rows don't pile up; both kinds of
            ' query fill the same Snd_Kabd table.
            AqareDS.Snd_Kabd.Rows.Clear()
            FormTA.SelectCommand.Connection = Conn
            FormTA.SelectCommand.CommandText = RepSql
            FormTA.Fill(AqareDS.Snd_Kabd)
            Me.SndCont.Text = CStr(ToInt(AqareDS.Snd_Kabd.Compute("Count(SandNo)", "").ToString, 0))
            Me.SndSum.Text = FormatNumber(ToDbl(AqareDS.Snd_Kabd.Compute("Sum(Mount)", "").ToString), 2)
            Me.SndDGV.ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 12)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        Finally
            HideProgress()
        End Try
    End Sub

    Private Sub SndDGV_Sorted(sender As Object, e As EventArgs) Handles SndDGV.Sorted
        ' For example, sorting the Mount column descending stores "Mount Descending"; "None"
        ' becomes an empty string, leaving "Mount ".
        RepSubSql = Me.SndDGV.SortedColumn.DataPropertyName & " " & Replace(Me.SndDGV.SortOrder.ToString, "None", "")
    End Sub


End Class
