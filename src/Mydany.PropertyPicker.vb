' Lets the user pick one record from several kinds of tables through a browse dialog and copies
' that record into the form; it also handles list search, grid selection, date display and amount
' formatting. Each picker button calls ChooseAqar with a table key and a title. ChooseAqar builds
' a list query filtered by BranchId and hands it to ShowBrowse. If the dialog closes with OK, it
' runs a detail query keyed on SelectedCustId and fills three text boxes from the first result
' row. The grid's mouse-up handler stores SelId, which BViw_Click later uses to move
' MydanyBindingSource, and SerchTx filters that same binding source.
Partial Public Class Mydany
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' ChooseAqar uses this shared query object; after RunQuery, its Tbl holds the rows that are
    ''' read back into the text boxes.
    ''' </summary>
    Private ReadOnly Qry As New ClssQyery
    ''' <summary>
    ''' tbl chooses one of four query shapes; s is only assigned when tbl matches one of the listed
    ''' keys.
    ''' </summary>
    Private Sub ChooseAqar(tbl As String, title As String)
        Try
            Dim s As String = ""
            Select Case tbl
                ' These eight keys share one list template: tbl appears once, and the result is
                ' limited to the current BranchId.
                Case StrRes.Texts.Load(2516), StrRes.Texts.Load(272), StrRes.Texts.Load(2674), StrRes.Texts.Load(2830), StrRes.Texts.Load(2730), StrRes.Texts.Load(2788), StrRes.Texts.Load(3018), StrRes.Texts.Load(3034) : s = StrRes.Texts.Load(151360) & tbl & StrRes.Texts.Load(151556) & BranchId
                ' These two keys join tbl into a longer template, and the query still ends with
                ' the BranchId filter; the 2690 and 2718 branches below differ from this one only
                ' in some fragments.
                Case StrRes.Texts.Load(2914), StrRes.Texts.Load(2880) : s = StrRes.Texts.Load(151592) & tbl & StrRes.Texts.Load(151610) & tbl & StrRes.Texts.Load(151652) & tbl & StrRes.Texts.Load(151746) & tbl & StrRes.Texts.Load(151778) & tbl & StrRes.Texts.Load(151822) & tbl & StrRes.Texts.Load(151938) & tbl & StrRes.Texts.Load(151980) & tbl & StrRes.Texts.Load(152014) & BranchId
                Case StrRes.Texts.Load(2690) : s = StrRes.Texts.Load(151592) & tbl & StrRes.Texts.Load(151610) & tbl & StrRes.Texts.Load(151652) & tbl & StrRes.Texts.Load(152038) & tbl & StrRes.Texts.Load(151778) & tbl & StrRes.Texts.Load(151822) & tbl & StrRes.Texts.Load(151938) & tbl & StrRes.Texts.Load(151980) & tbl & StrRes.Texts.Load(152014) & BranchId
                Case StrRes.Texts.Load(2718) : s = StrRes.Texts.Load(151592) & tbl & StrRes.Texts.Load(151610) & tbl & StrRes.Texts.Load(152082) & tbl & StrRes.Texts.Load(152178) & tbl & StrRes.Texts.Load(151778) & tbl & StrRes.Texts.Load(152220) & tbl & StrRes.Texts.Load(152296) & tbl & StrRes.Texts.Load(152322) & tbl & StrRes.Texts.Load(152388) & tbl & StrRes.Texts.Load(152432) & tbl & StrRes.Texts.Load(152014) & BranchId
            End Select
            ' ShowBrowse is called for every key, and what happens next depends only on how the
            ' dialog was closed.
            ShowBrowse(s, tbl, title)
            ' ShowBrowse is expected to show CustBros. Its DialogResult decides whether
            ' SelectedCustId holds a pick.
            If My.Forms.CustBros.DialogResult = DialogResult.OK Then
                ' The detail lookup uses the same key grouping as the list query; 2690 and 2718
                ' use fixed queries with only SelectedCustId appended.
                Select Case tbl
                    Case StrRes.Texts.Load(2516), StrRes.Texts.Load(272), StrRes.Texts.Load(2674), StrRes.Texts.Load(2830), StrRes.Texts.Load(2730), StrRes.Texts.Load(2788), StrRes.Texts.Load(3018), StrRes.Texts.Load(3034) : Qry.RunQuery(StrRes.Texts.Load(151592) & tbl & StrRes.Texts.Load(152468) & tbl & StrRes.Texts.Load(152490) & tbl & StrRes.Texts.Load(152584) & tbl & StrRes.Texts.Load(152640) & tbl & StrRes.Texts.Load(152702) & SelectedCustId, False)
                    Case StrRes.Texts.Load(2914), StrRes.Texts.Load(2880) : Qry.RunQuery(StrRes.Texts.Load(151592) & tbl & StrRes.Texts.Load(152724) & tbl & StrRes.Texts.Load(151746) & tbl & StrRes.Texts.Load(152798) & tbl & StrRes.Texts.Load(151938) & tbl & StrRes.Texts.Load(151980) & tbl & StrRes.Texts.Load(152702) & SelectedCustId, False)
                    Case StrRes.Texts.Load(2690) : Qry.RunQuery(StrRes.Texts.Load(153066) & SelectedCustId, False)
                    Case StrRes.Texts.Load(2718) : Qry.RunQuery(StrRes.Texts.Load(153630) & SelectedCustId, False)
                End Select
                ' This assumes the detail query returned at least one row; an empty result throws
                ' here, and the Catch reports it without filling any field.
                Dim S1 As DataRow = Qry.Tbl.Rows(0)
                MalkTx.Text = S1(StrRes.Texts.Load(8646)).ToString
                AqarNoTx.Text = S1(StrRes.Texts.Load(7954)).ToString
                AqarNamATx.Text = S1(StrRes.Texts.Load(7970)).ToString
            End If
        Catch ex As Exception
            ' Any failure shows its message under the main form's title and leaves the three text
            ' boxes unchanged.
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub
    Private Sub Amar2_Click(sender As Object, e As EventArgs) Handles Amar2.Click
        ' Each of the twelve picker handlers passes a different key, so every key listed in
        ' ChooseAqar's cases has a button.
        ChooseAqar(StrRes.Texts.Load(2516), StrRes.Texts.Load(154164))
    End Sub
    Private Sub Shaqaq2_Click(sender As Object, e As EventArgs) Handles Shaqaq2.Click
        ChooseAqar(StrRes.Texts.Load(2914), StrRes.Texts.Load(154192))
    End Sub
    Private Sub Grf2_Click(sender As Object, e As EventArgs) Handles Grf2.Click
        ChooseAqar(StrRes.Texts.Load(2880), StrRes.Texts.Load(154216))
    End Sub
    Private Sub Mahal2_Click(sender As Object, e As EventArgs) Handles Mahal2.Click
        ChooseAqar(StrRes.Texts.Load(2690), StrRes.Texts.Load(154242))
    End Sub
    Private Sub VillLst2_Click(sender As Object, e As EventArgs) Handles VillLst2.Click
        ChooseAqar(StrRes.Texts.Load(3018), StrRes.Texts.Load(154266))
    End Sub
    Private Sub EstrahaLst2_Click(sender As Object, e As EventArgs) Handles EstrahaLst2.Click
        ChooseAqar(StrRes.Texts.Load(2674), StrRes.Texts.Load(154292))
    End Sub
    Private Sub MazraLst2_Click(sender As Object, e As EventArgs) Handles MazraLst2.Click
        ChooseAqar(StrRes.Texts.Load(2730), StrRes.Texts.Load(154324))
    End Sub
    Private Sub AradyLst2_Click(sender As Object, e As EventArgs) Handles AradyLst2.Click
        ChooseAqar(StrRes.Texts.Load(272), StrRes.Texts.Load(154352))
    End Sub
    Private Sub WrshLst2_Click(sender As Object, e As EventArgs) Handles WrshLst2.Click
        ChooseAqar(StrRes.Texts.Load(3034), StrRes.Texts.Load(154376))
    End Sub
    Private Sub MostodaLst2_Click(sender As Object, e As EventArgs) Handles MostodaLst2.Click
        ChooseAqar(StrRes.Texts.Load(2788), StrRes.Texts.Load(154402))
    End Sub
    Private Sub Mrakez2_Click(sender As Object, e As EventArgs) Handles Mrakez2.Click
        ChooseAqar(StrRes.Texts.Load(2830), StrRes.Texts.Load(154432))
    End Sub
    Private Sub MardLst2_Click(sender As Object, e As EventArgs) Handles MardLst2.Click
        ChooseAqar(StrRes.Texts.Load(2718), StrRes.Texts.Load(154458))
    End Sub
    Private Sub DatDB_ValueChanged(sender As Object, e As EventArgs) Handles DatDB.ValueChanged
        ' This reformats the day label with a resource format string each time the date changes.
        daylb.Text = DatDB.Value.ToString(StrRes.Texts.Load(149798))
    End Sub
    Private Sub SerchTx_TextChanged(sender As Object, e As EventArgs) Handles SerchTx.TextChanged
        ' Doubling single quotes keeps typed text inside the filter's string literal, so ab'c
        ' becomes ab''c.
        MydanyBindingSource.Filter = StrRes.Texts.Load(154484) & SerchTx.Text.Replace("'", "''") & StrRes.Texts.Load(136018)
        ' Blank or whitespace-only text overrides the filter just set and shows every row.
        If Trim(SerchTx.Text).Length < 1 Then MydanyBindingSource.Filter = ""
    End Sub
    Private Sub DGV2_CellMouseUp(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGV2.CellMouseUp
        Try

            ' Only a left-button release on a data row acts here; the header row (index -1) and
            ' the first column (index 0) are ignored.
            If e.Button = MouseButtons.Left Then
                If e.RowIndex >= 0 And e.ColumnIndex > 0 Then
                    ' ToInt falls back to 0, so the menu opens only for a positive id; a failure
                    ' reading the cell just beeps.
                    SelId = ToInt(DGV2(StrRes.Texts.Load(148246), e.RowIndex).Value.ToString, 0)
                    If SelId > 0 Then ContextMenuStrip3.Show(Cursor.Position)
                End If
            End If

        Catch ex As Exception
            Beep()
        End Try
    End Sub
    ''' <summary>
    ''' The grid's mouse-up handler sets this and BViw_Click reads it, so it keeps the last positive
    ''' id that was clicked.
    ''' </summary>
    Dim SelId As Integer
    Private Sub BViw_Click(sender As Object, e As EventArgs) Handles BViw.Click
        Dim ri As Integer
        ' Clearing the text fires SerchTx_TextChanged, which removes the filter, so Find then
        ' searches the whole list.
        SerchTx.Text = ""
        ri = MydanyBindingSource.Find(StrRes.Texts.Load(9600), SelId)
        ' Find returns -1 when nothing matches; the position stays where it was and the panel
        ' stays open.
        If ri = -1 Then Exit Sub
        MydanyBindingSource.Position = ri
        PnlSrch.Visible = False
    End Sub
    Private Sub BFind_Click(sender As Object, e As EventArgs) Handles BFind.Click
        Try
            ' This toggles the search panel and puts the cursor in the search box each time the
            ' panel is shown.
            If PnlSrch.Visible = False Then
                PnlSrch.Visible = True
                SerchTx.Focus()
            Else
                PnlSrch.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Has the event-handler signature so the reload (Mydany_Load) can be attached to events.
    ''' </summary>
    Private Sub RefreshHandler(sender As Object, e As EventArgs)
        ' The original sender and arguments are passed on to the load handler unchanged.
        Mydany_Load(sender, e)
        Exit Sub
    End Sub
    Private Sub MountTx_TextChanged(sender As Object, e As EventArgs) Handles MountTx.TextChanged
        Try
            ' Formatting only happens while BSav is disabled. Setting Text raises this event
            ' again, but the second pass gives the same string, so it stops. For example, 12.5
            ' becomes 12.50. Any errors are swallowed.
            If BSav.Enabled = False Then MountTx.Text = FormatNumber(ToDbl(MountTx.Text), 2)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub MountTx_Validated(sender As Object, e As EventArgs) Handles MountTx.Validated
        On Error Resume Next
        ' Leaving the box always rewrites the amount with two decimals, and any error during the
        ' conversion is ignored.
        MountTx.Text = FormatNumber(ToDbl(MountTx.Text), 2)
    End Sub
End Class
