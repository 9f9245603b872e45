Public Class SndRep
    Private Sub SndRep_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            SetTheme(True)
            ' Exit Sub still runs the Finally block, so SetTheme() resets the theme even when no
            ' report is ready.
            If Not RepReady Then Exit Sub
            SndTitl.Text = RepTitle
            If RepSql.Contains("") Then
                SndDGV.Columns.Item("VatTax").HeaderText = "الضريبة"
                SndDGV.Columns.Item("Mount").HeaderText = ""
            ElseIf RepSql.Contains("") Then
                SndDGV.Columns.Item("VatTax").HeaderText = ""
                SndDGV.Columns.Item("Mount").HeaderText = ""
            End If
            ' Fill adds to rows already in the table, so clearing first keeps a reload from
            ' stacking old vouchers.
            AqareDS.Snd_Kabd.Rows.Clear()
            FormTA.SelectCommand.Connection = Conn
            FormTA.SelectCommand.CommandText = RepSql
            FormTA.Fill(AqareDS.Snd_Kabd)
            Me.SndCont.Text = CStr(FormatNo(AqareDS.Snd_Kabd.Compute("", "").ToString, 0))
            Me.SndSum.Text = FormatNumber(ToDbl(AqareDS.Snd_Kabd.Compute("", "").ToString), 2)
            Me.SndDGV.ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 12)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        Finally
            SetTheme()
        End Try
    End Sub

    Private Sub SndDGV_Sorted(sender As Object, e As EventArgs) Handles SndDGV.Sorted
        ' A None sort order leaves only the column name and a trailing space, for example "Nam ".
        RepSort = Me.SndDGV.SortedColumn.DataPropertyName & " " & Replace(Me.SndDGV.SortOrder.ToString, "None", "")
    End Sub


End Class
