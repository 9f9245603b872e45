''' <summary>
''' A form for viewing and editing rows of the Shrot table for one pair of selections: the AkdTypCb
''' text, stored in Nme, and the TypCb type, stored in Arg as the short code from ReplcString.
''' FuwQuery reloads AqareDS.Shrot on load, whenever either combo changes, and after a save or
''' cancel. BTFormSts switches between a read-only view mode and an edit mode in which the grid
''' accepts added and deleted rows. Deletions are queued as SQL text in DelTxt and sent in one
''' RunDml batch together with the UPDATE and INSERT statements that BSav_Click builds.
''' </summary>
Public Class Shrot
    ReadOnly FoQry As New ClssQyery
    ''' <summary>
    ''' RowIx and Iid are set by a right-click on a grid row and read by the delete menu item.
    ''' BSav_Click also overwrites Iid while it loops.
    ''' </summary>
    Dim RowIx, Iid As Integer
    ''' <summary>
    ''' DelTxt collects DELETE statements until a save succeeds or the edit is cancelled. StrSq is
    ''' the whole batch built on save.
    ''' </summary>
    Dim DelTxt, StrSq, StrRslt As String

    ''' <summary>
    ''' Txx = True gives view mode and NW = True gives edit mode; every caller passes opposite
    ''' values. BExt's caption follows BSav.Enabled, and BExt_Click reads that caption as the mode
    ''' flag.
    ''' </summary>
    Private Sub BTFormSts(ByVal Txx As Boolean, ByVal NW As Boolean)
        Try
            BSav.Enabled = NW
            BEdt.Enabled = Txx
            TypCb.Enabled = Txx
            AkdTypCb.Enabled = Txx
            ShrotDGV.AllowUserToAddRows = NW
            ShrotDGV.AllowUserToDeleteRows = NW
            ShrotDGV.ReadOnly = Txx
            If BSav.Enabled Then
                BExt.Text = "اضافة"
            Else
                BExt.Text = "خروج"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub Shrot_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Setting SelectedIndex raises SelectedIndexChanged, which already calls FuwQuery. The
            ' explicit call covers the case where the index was already 0 and no event fired.
            BTFormSts(True, False)
            If TypCb.Items.Count > 0 Then TypCb.SelectedIndex = 0
            AkdTypCb.SelectedIndex = 0
            FuwQuery()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub Shrot_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Enter is turned into Tab so it moves focus between fields. Any SendKeys error is
        ' ignored.
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                e.SuppressKeyPress = True
                SendKeys.Send("{TAB}")
        End Select
    End Sub

    Private Sub BExt_Click(sender As Object, e As EventArgs) Handles BExt.Click
        Try
            ' The caption is the only mode test, so this literal must stay identical to the one
            ' set in BTFormSts.
            If BExt.Text = "اضافة" Then
                FuwQuery()
                ' Cancelling drops the queued deletions, and the reload above brings the deleted
                ' rows back from the database.
                DelTxt = ""
                BTFormSts(True, False)
            Else
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BEdt_Click(sender As Object, e As EventArgs) Handles BEdt.Click
        DelTxt = ""
        ' An empty binding source means no rows exist for this pair. The user can pick another
        ' type from TypCMS, whose items copy that type's rows through FuwQueryAllTyps.
        If FormBS.Count < 1 Then
            ShowMessage("لاتوجد شروط قبل الإضافة لهذا " & TypCb.Text & "، هل تريد النسخ من نوع آخر؟", False,
                    True, My.Resources.Resources.recycle, Color.Blue)
            If DialogMsg.DialogResult = Windows.Forms.DialogResult.OK Then
                TypCMS.Show(BEdt, BEdt.Width, BEdt.Height)
            End If
        End If
        ' Edit mode opens whatever the answer to the prompt was.
        BTFormSts(False, True)
    End Sub

    Private Sub BSav_Click(sender As Object, e As EventArgs) Handles BSav.Click
        Try
            Dim X As Integer = 0
            Dim StrTyp As String = ReplcString(TypCb.Text)
            Dim Akd As String = AkdTypCb.Text
            ' The batch starts with the queued deletes, so they run in the same call as the
            ' updates and inserts.
            StrSq = DelTxt
            ' X counts only non-new rows and is used as the grid row index. This holds because the
            ' new-row placeholder is the last row. Rows with a blank ShrotNo are skipped but still
            ' counted.
            For Each Row As DataGridViewRow In ShrotDGV.Rows
                If Not Row.IsNewRow Then
                    Dim ShrotNo As String = ShrotDGV.Item("ShrotNo", X).Value.ToString
                    If Trim(ShrotNo).Length > 0 Then
                        Dim ShrotBayan As String = ShrotDGV.Item("Bayan", X).Value.ToString
                        Iid = ToInt(ShrotDGV.Item("ID", X).Value.ToString, 0)
                        ' Rows loaded from the database carry their ID and become UPDATEs. Rows
                        ' added by hand or copied by FuwQueryAllTyps have no ID and become
                        ' INSERTs.
                        If Iid > 0 Then
                            ' Quotes are doubled only in the user-typed ShrotNo and Bayan. StrTyp
                            ' and Akd come from the combos.
                            StrSq &= " UPDATE Shrot SET UsrID=" & ToInt(CStr(DataModule.LoginUserNo), 0) & ", YrID=" & ToInt(CStr(WorkYear), 0) & ", Lst='" & Replace(ShrotNo, "'", "''") & "', Arg='" & StrTyp & "', Nme='" & Akd & "', Bayan='" & Replace(ShrotBayan, "'", "''") & "' WHERE ID=" & Iid
                        Else
                            StrSq &= " INSERT INTO Shrot (UsrID,YrID,Lst,Arg,Nme,Bayan) VALUES(" & ToInt(CStr(DataModule.LoginUserNo), 0) & "," & ToInt(CStr(WorkYear), 0) & ",'" & Replace(ShrotNo, "'", "''") & "','" & StrTyp & "','" & Akd & "','" & Replace(ShrotBayan, "'", "''") & "')"
                        End If
                    End If
                    X += 1
                End If
            Next
            ' Fewer than nine non-blank characters means nothing was queued. For example, an empty
            ' grid with no deletions leaves StrSq = "", so the method exits and the form stays in
            ' edit mode.
            If Trim(StrSq).Length < 9 Then Exit Sub
            StrRslt = FoQry.RunDml(StrSq, False)
            ' Success is recognised only by this exact result text. On any other result the
            ' message is shown and the form stays in edit mode with DelTxt kept. StrSq is rebuilt
            ' from DelTxt on the next save, so a retry does not repeat the deletes twice.
            If StrRslt <> "Record(s) Updated" Then
                MsgBox(StrRslt)
            Else
                FuwQuery()
                BTFormSts(True, False)
                DelTxt = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    ''' <summary>
    ''' The combos are disabled in edit mode, so this reload only happens in view mode and never
    ''' discards unsaved edits.
    ''' </summary>
    Private Sub TypCb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TypCb.SelectedIndexChanged
        FuwQuery()
    End Sub

    Private Sub ShTypCb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AkdTypCb.SelectedIndexChanged
        FuwQuery()
    End Sub

    Private Sub RowDelt_Click(sender As Object, e As EventArgs) Handles BDelt.Click
        Try
            ' Only rows with a database ID need a DELETE. An unsaved row is simply removed from
            ' the binding source at the right-clicked index.
            If Iid > 0 Then DelTxt &= " DELETE FROM Shrot WHERE ID=" & Iid
            FormBS.RemoveAt(RowIx)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub ShrotDGV_CellMouseUp(sender As Object, e As DataGridViewCellMouseEventArgs) Handles ShrotDGV.CellMouseUp
        Try
            If e.Button = Windows.Forms.MouseButtons.Right And BSav.Enabled Then
                ' The context menu is offered only in edit mode and not for column 0.
                If e.RowIndex >= 0 And e.ColumnIndex > 0 Then
                    RowIx = e.RowIndex
                    ' Iid is cleared first so that, if reading the ID throws, the delete menu
                    ' queues no DELETE for a previous row.
                    Iid = 0
                    Iid = ToInt(ShrotDGV.Item("ID", RowIx).Value.ToString, 0)
                    DgvViwMenu.Show(ShrotDGV, e.Location)
                    DgvViwMenu.Show(System.Windows.Forms.Cursor.Position)
                End If
            End If
        Catch ex As Exception
            Beep()
        End Try
    End Sub

    ''' <summary>
    ''' Maps a type label to the two-letter code stored in Arg. Text that matches none of the twelve
    ''' labels is returned unchanged and used as the code as it is.
    ''' </summary>
    Private Function ReplcString(ByVal X As String) As String
        Try
            Select Case X
                Case "رسالة واردة"
                    X = "sl"
                Case "رسالة صادرة"
                    X = "sd"
                Case "محضر اجتماع"
                    X = "mj"
                Case "محضر تسليم واستلام"
                    X = "ts"
                Case "عقد ايجاري"
                    X = "aa"
                Case "أمر شغل"
                    X = "ss"
                Case "أمر توريد"
                    X = "at"
                Case "استمارة طباعة"
                    X = "tb"
                Case "مستاجر جديد"
                    X = "in"
                Case "فاتورة ضريبية"
                    X = "ft"
                Case "قرار استبعاد"
                    X = "eb"
                Case "قائمة دخلية"
                    X = "aj"
            End Select
            Return X
        Catch ex As Exception
            Return "sd"
        End Try
    End Function

    Private Sub FuwQuery()
        Try
            ' Clearing first makes the fill replace the rows rather than append to them. The WHERE
            ' clause is built from the same pair that BSav_Click writes into Nme and Arg.
            AqareDS.Shrot.Rows.Clear()
            FormTA.SelectCommand.Connection = Conn
            FormTA.SelectCommand.CommandText = "SELECT ID,Lst AS ShrotNo,Bayan FROM Shrot WHERE Nme='" & AkdTypCb.Text & "' AND Arg='" & ReplcString(TypCb.Text) & "'"
            FormTA.Fill(AqareDS.Shrot)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Copies ShrotNo and Bayan from another type with the same AkdTypCb into new rows without an
    ''' ID, so the next save inserts them under the current type. Filling starts at row 0, which
    ''' assumes the grid was empty, as it is when BEdt_Click offers the copy. For example, three
    ''' source rows give three AddNew calls that fill rows 0, 1 and 2.
    ''' </summary>
    Private Sub FuwQueryAllTyps(ByVal TYP As String)
        Try
            Dim X As Integer = 0
            Dim Tbl As DataTable = FoQry.RunQuery("SELECT ID,Lst AS ShrotNo,Bayan FROM Shrot WHERE Nme='" & AkdTypCb.Text & "' AND Arg='" & ReplcString(TYP) & "'", True)
            If Tbl.Rows.Count > 0 Then
                For Each Row In Tbl.Rows
                    FormBS.AddNew()
                    ShrotDGV.Item("ShrotNo", X).Value = Row.Item("ShrotNo").ToString
                    ShrotDGV.Item("Bayan", X).Value = Row.Item("Bayan").ToString
                    X += 1
                Next
            Else
                ShowMessage("لاتوجد شروط قبل الإضافة لهذا العام", False, False, My.Resources.Resources.plus, Color.Blue)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Each menu item passes its own caption, which ReplcString must recognise to find the source
    ''' type.
    ''' </summary>
    Private Sub TSM1_Click(sender As Object, e As EventArgs) Handles TSM1.Click
        FuwQueryAllTyps(TSM1.Text)
    End Sub

    Private Sub TSM2_Click(sender As Object, e As EventArgs) Handles TSM2.Click
        FuwQueryAllTyps(TSM2.Text)
    End Sub

    Private Sub TSM3_Click(sender As Object, e As EventArgs) Handles TSM3.Click
        FuwQueryAllTyps(TSM3.Text)
    End Sub

    Private Sub TSM4_Click(sender As Object, e As EventArgs) Handles TSM4.Click
        FuwQueryAllTyps(TSM4.Text)
    End Sub

    Private Sub TSM5_Click(sender As Object, e As EventArgs) Handles TSM5.Click
        FuwQueryAllTyps(TSM5.Text)
    End Sub

    Private Sub TSM6_Click(sender As Object, e As EventArgs) Handles TSM6.Click
        FuwQueryAllTyps(TSM6.Text)
    End Sub

    Private Sub TSM7_Click(sender As Object, e As EventArgs) Handles TSM7.Click
        FuwQueryAllTyps(TSM7.Text)
    End Sub

    Private Sub TSM8_Click(sender As Object, e As EventArgs) Handles TSM8.Click
        FuwQueryAllTyps(TSM8.Text)
    End Sub

    Private Sub TSM9_Click(sender As Object, e As EventArgs) Handles TSM9.Click
        FuwQueryAllTyps(TSM9.Text)
    End Sub

    Private Sub TSM10_Click(sender As Object, e As EventArgs) Handles TSM10.Click
        FuwQueryAllTyps(TSM10.Text)
    End Sub

    Private Sub TSM11_Click(sender As Object, e As EventArgs) Handles TSM11.Click
        FuwQueryAllTyps(TSM11.Text)
    End Sub

    Private Sub TSM12_Click(sender As Object, e As EventArgs) Handles TSM12.Click
        FuwQueryAllTyps(TSM12.Text)
    End Sub
End Class
