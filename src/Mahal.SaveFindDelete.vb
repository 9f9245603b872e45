' Saves, finds, deletes and reformats electricity-connection records in the elec_conn table for
' the current work year, driven by the form's buttons. A save inserts a bare row first when the
' form has no row id, reads the new id back, then writes every field with one UPDATE keyed on that
' id. Find and delete keep MahalBindingSource in step with the database, and price formatting runs
' whenever its position changes. SQL is built by concatenation, with text passed through SqlText
' and numbers through ToInt or ToDbl.
Imports System.Management
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data, System.Data.Odbc

Partial Public Class Mahal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Query helper used by every handler here; a RunDml result of "Record(s) Updated" is treated
    ''' as success and any other string is shown to the user.
    ''' </summary>
    ReadOnly op5r1 As New ClssQyery

    ''' <summary>
    ''' Qur holds the SQL being built and Qur1 the last status string, reset to "OK" at the start of
    ''' save and delete.
    ''' </summary>
    Dim Qur, Qur1 As String
    ''' <summary>
    ''' CusNo is compared with the entered number to decide whether the duplicate check runs, and
    ''' CusNameNo with the composed owner, activity and number text.
    ''' </summary>
    Dim CusNo, CusNameNo As String

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal, e.g. a'b becomes
    ''' a''b.
    ''' </summary>
    Private Shared Function SqlText(ByVal s As String) As String
        Return Replace(s, "'", "''")
    End Function

    Private Sub BSav_Click(ByVal e As Object, ByVal n As EventArgs) Handles BSav.Click
        Try
            Qur1 = "OK" : StateFlag = False
            ' ToInt falls back to 0 for an empty or non-numeric owner id, so the save stops there
            ' and MalkBros is clicked instead.
            If ToInt(AmaerIDTx.Text, 0) = 0 Then
                ShowMessage("AmarDel", False, False, My.Resources.MsgInfo, Color.Blue)
                MalkBros.PerformClick() : Exit Sub
            End If
            ' Trim makes a number made only of spaces count as empty.
            If Trim(AqarNoTx.Text).Length < 1 Then

                ShowMessage("NoEnter", False, False, My.Resources.MsgInfo, Color.Blue)
                AqarNoTx.Focus() : Exit Sub
            End If

            ' The duplicate check runs only when the number differs from CusNo; if IntFn returns
            ' an id such as 5, Not (5 < 1) is true and the save stops with NoExist.
            If AqarNoTx.Text <> CusNo Then
                If Not op5r1.IntFn("select id from elec_conn where amar_id=" & ToInt(AmaerIDTx.Text, 0) & " and aqar_no='" & SqlText(AqarNoTx.Text) & "' and sec_no=" & WorkYear, False) < 1 Then
                    ShowMessage("NoExist", False, False, My.Resources.MsgInfo, Color.Blue) : Exit Sub
                End If
            End If

            ' An id below 1 marks a record not yet in the table, so a minimal row is inserted
            ' first.
            If ToInt(AqarIDTx.Text, 0) < 1 Then
                Qur1 = op5r1.RunDml("Insert Into elec_conn (amar_id,sec_no,aqar_no) Values (" & ToInt(AmaerIDTx.Text, 0) & "," & ToInt(CStr(WorkYear), 0) & ",'" & SqlText(AqarNoTx.Text) & "')", False)
                ' A failed insert leaves without a message, with its status kept in Qur1.
                If Qur1 <> "Record(s) Updated" Then Exit Sub
                ' Reads the new id back by owner, year and number, so the UPDATE below targets the
                ' row just inserted.
                AqarIDTx.Text = op5r1.IntFn("select id FROM elec_conn WHERE amar_id=" & ToInt(AmaerIDTx.Text, 0) & " and sec_no=" & WorkYear & " And[aqar_no] = '" & SqlText(AqarNoTx.Text) & "'", False)
            End If

            ' Text fields are quoted and escaped, numbers go in unquoted through ToInt or ToDbl,
            ' and the check box is stored through BoolToInt.
            Qur = "Update elec_conn Set [amar_id] = " & ToInt(AmaerIDTx.Text, 0) & ",[sec_no]=" & ToInt(CStr(WorkYear), 0) & ",[entry_user]=" & ToInt(CStr(DataModule.LoginUserNo), 0) & ",[aqar_No] ='" & SqlText(AqarNoTx.Text) & "',[aqar_Type] = '" & SqlText(NshatMahalCB.Text) & "',[aqar_stat]='" & SqlText(AqarStatCB.Text) & "', [amil] = '" & SqlText(WaghhCB.Text) & "', [tashtib_type] = '" & SqlText(TashtebTypCB.Text) & "', [takeef] = " & BoolToInt(TakeefCB.Checked) & ",[mesah]=" & ToDbl(MesahTx.Text) & ",[som_price]=" & ToDbl(SomPricTx.Text) & ",[egar_price]=" & ToDbl(EgarPricTx.Text) & ",[vat]=" & ToDbl(VatTaxTx.Text) & ",[invoice_dur_id]=" & ToInt(CStr(RomAddTx.Value), 0) & ",[invoice_cat_id]=" & ToInt(CStr(MdakhlAddTx.Value), 0) & ",[invoice_type_id]=" & ToInt(CStr(HamamatTx.Value), 0) & ",[kharbadat]=" & ToDbl(KahrbaadadTx.Text) & ",[note]='" & SqlText(NotsTx.Text) & "' Where id =" & ToInt(AqarIDTx.Text, 0)
            If CusNameNo <> AmarNamTx.Text & " " & NshatMahalCB.Text & " " & AqarNoTx.Text And CusNameNo.Length > 2 Then
                Qur &= "" & SqlText(AmarNamTx.Text) & " " & SqlText(NshatMahalCB.Text) & " " & SqlText(AqarNoTx.Text) & "" & SqlText(CusNameNo) & "" & SqlText(AmarNamTx.Text) & " " & SqlText(NshatMahalCB.Text) & " " & SqlText(AqarNoTx.Text) & "" & SqlText(CusNameNo) & "" & SqlText(AmarNamTx.Text) & " " & SqlText(NshatMahalCB.Text) & " " & SqlText(AqarNoTx.Text) & "" & SqlText(CusNameNo) & "" & SqlText(AmarNamTx.Text) & " " & SqlText(NshatMahalCB.Text) & " " & SqlText(AqarNoTx.Text) & "" & SqlText(CusNameNo) & "" & SqlText(AmarNamTx.Text) & " " & SqlText(NshatMahalCB.Text) & " " & SqlText(AqarNoTx.Text) & "" & SqlText(CusNameNo) & ""
            End If

            Qur1 = op5r1.RunDml(Qur, False)
            ' Only on success does the form leave edit mode and the binding source commit its
            ' pending edit.
            If Qur1 = "Record(s) Updated" Then
                EnableForm(True, False) : MahalBindingSource.EndEdit()
            Else
                MsgBox(Qur1, vbInformation + vbMsgBoxRight, MainAqar.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BFind_Click(ByVal e As Object, ByVal n As EventArgs) Handles BFind.Click
        Try
            If BFind.Text = "بحث" Then

                ' The browse list is limited to the current work year; the id picked there is then
                ' located in the binding source.
                ShowBrowse("select * from elec_conn where sec_no=" & WorkYear, "", "SearchAqar")
                If CustBros.DialogResult = System.Windows.Forms.DialogResult.OK Then

                    Dim position As Integer = MahalBindingSource.Find("id", SelectedCustId)
                    MahalBindingSource.Position = position

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub FormatPrices(ByVal e As Object, ByVal n As EventArgs) Handles MahalBindingSource.PositionChanged
        ' Errors are skipped so that one unparsable field does not stop the remaining fields from
        ' being formatted.
        On Error Resume Next
        ' Shows two decimals, e.g. 1234.5 becomes 1,234.50 under a culture that groups with
        ' commas.
        SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
        EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
        EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
        If MoagrahCB.Checked Then : FldsEptyAkod(True) : Else : FldsEptyAkod(False) : End If
    End Sub

    Private Sub Tx_KeyPress(ByVal e As Object, ByVal n As KeyPressEventArgs) Handles Me.KeyPress
        On Error Resume Next
        ' Keys are filtered by the name of the focused control; the two lists call DigitsOnly with
        ' different modes, and other controls take any key.
        Select Case Me.ActiveControl.Name
            Case "AmarIDTx", "SomPricTx"
                DigitsOnly(n, "")
            Case "AqarStatCB", "AmarStatCB", "AmarTypTx0", "NshatMahalCB", "WaghhCB", "AqarNoTx", "MoagrahCB", "TashtebTypCB"
                DigitsOnly(n, "FW")
        End Select
    End Sub

    Private Sub BDelt_Click(ByVal e As Object, ByVal n As EventArgs) Handles BDelt.Click
        Try
            ' The confirmation names the record by owner, activity and number, and the delete runs
            ' only if the dialog returns OK.
            Qur1 = "OK" : ShowMessage("EnterTo" & AmarNamTx.Text & " " & NshatMahalCB.Text & " " & AqarNoTx.Text, False, True, My.Resources.MsgError, Color.Red)
            If DialogMsg.DialogResult = DialogResult.OK Then
                Qur = "Delete from elec_conn where id=" & ToInt(AqarIDTx.Text, 0) & " delete from elec_conn_val where elec_conn_id=" & ToInt(AqarIDTx.Text, 0) & "" & WorkYear & "," & DataModule.LoginUserNo & "," & ToInt(AqarIDTx.Text, 0) & ",'" & Now & "" & SqlText(Text) & "" & SqlText(AmarNamTx.Text) & " " & SqlText(NshatMahalCB.Text) & " " & SqlText(AqarNoTx.Text) & "" & SqlText(EgarPricTx.Text) & ""
                Qur1 = op5r1.RunDml(Qur, False)
                If Qur1 = "Record(s) Updated" Then
                    ' After removing the row, an empty list triggers BNew so the form is not left
                    ' without a current record.
                    MahalBindingSource.RemoveCurrent() : If MahalBindingSource.Count = 0 Then BNew.PerformClick()

                Else : MsgBox(Qur1, vbInformation + vbMsgBoxRight, MainAqar.Text)

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub


End Class
