Partial Public Class Mydany
    Inherits Form

    ''' <summary>
    ''' ClssQry runs every query in this part, and its Cmd.Parameters collection is shared between
    ''' calls, so PostThrUp clears it before and after its batch.
    ''' </summary>
    Private ReadOnly ClssQry As New ClssQyery
    ''' <summary>
    ''' SaveRslt carries PostThrUp's outcome back to BSav_Click, because PostThrUp runs through
    ''' WaitForm and returns nothing. MaxID holds the record number from when editing began:
    ''' BEdit_Click sets it and Add_New_Click blanks it.
    ''' </summary>
    Private SaveRslt, strQuery, MaxID As String
    Private vType As String
    ''' <summary>
    ''' String1 is a single quote that wraps vType as a string literal in the max-number query.
    ''' </summary>
    Private Const String1 As String = "'"
    Private Sub Add_New_Click(sender As Object, e As EventArgs) Handles BNew.Click
        Try
            Dim MyNo As String = ClssQry.TxtFn("SELECT MAX(NEW_NO) as maxNo FROM Mydany WHERE vType=" & String1 & vType & String1, False)
            ' These four values are kept before AddNew and written back after it, so a new entry
            ' starts with the same place, address and mobile numbers as the record shown before.
            Dim Moza As String = MozfTx.Text
            Dim Adress As String = AdrssTx.Text
            Dim Mob1 As String = Mob1Tx.Text
            Dim Mob2 As String = Mob2Tx.Text
            MydanyBindingSource.AddNew()
            MydanyDBindingSource.AddNew()

            MozfTx.Text = Moza
            AdrssTx.Text = Adress
            Mob1Tx.Text = Mob1
            Mob2Tx.Text = Mob2
            Add_New.Text = "اضافة جديد"
            MaxID = ""
            MozfTx.Focus()
            ' This switches to edit mode: the record buttons turn off and saving turns on.
            MYdanyEdit(False, True)
            ' The digits that ExtractNumber returns are replaced, first occurrence only, by their
            ' value plus one. For example, if it returns "41" from "A41", ToInt gives 41 and the
            ' text becomes "A42".
            N_oTx.Text = Replace(MyNo, ExtractNumber(MyNo), ToInt(ExtractNumber(MyNo), 0) + 1, 1, -1)
        Catch ex As Exception
            ' Any failure while reading or incrementing the number falls back to 1.
            N_oTx.Text = 1
        End Try
    End Sub
    ''' <summary>
    ''' Despite its name, this handler adds a blank detail row and focuses ByanTx so the user can
    ''' type the line at once.
    ''' </summary>
    Private Sub BDel_Click(sender As Object, e As EventArgs) Handles DeltBut.Click
        MydanyDBindingSource.AddNew()
        ByanTx.Focus()
    End Sub

    ''' <summary>
    ''' Handling the event and cancelling it stops the grid's default error dialog for bad cell
    ''' values.
    ''' </summary>
    Private Sub MydanyDDGV_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles MydanyDDGV.DataError
        e.Cancel = True
    End Sub
    ''' <summary>
    ''' Saved detail rows (ID &gt; 0) have their id appended to DelQry as ",id", and PostThrUp
    ''' deletes them all when the record is saved. Unsaved rows are only removed from the binding
    ''' source. For example, deleting ids 5 and 9 gives ",5,9" and then IN (0,5,9).
    ''' </summary>
    Private Sub BSDel_Click(sender As Object, e As EventArgs) Handles DeltBn.Click
        Try
            Dim Moa50 As Integer = ToInt(MydanyDBindingSource.Current("ID").ToString, 0)
            If Moa50 > 0 Then
                DelQry &= "," & Moa50
            End If
            MydanyDBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub MydanyDDGV_CellMouseUp(sender As Object, e As DataGridViewCellMouseEventArgs) Handles MydanyDDGV.CellMouseUp
        Try
            ' The menu opens only in edit mode, for a right-click on a data cell past the first
            ' column.
            If e.Button = MouseButtons.Right And BSav.Enabled = True Then
                If e.RowIndex >= 0 And e.ColumnIndex > 0 Then
                    ContextMenuStrip1.Show(Cursor.Position)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' PostThrUp builds one batch (the header update, the deletion of removed detail rows, then one
    ''' UPDATE or INSERT per grid row) and runs it in a single RunDml call. The result text goes
    ''' into SaveRslt.
    ''' </summary>
    Private Sub PostThrUp()
        Try
            SaveRslt = "Record(s) Updated"
            strQuery = "UPDATE MysQoofa V SET vType=" & vType & ",sanaA=" & WorkYear & ",No=" & Trim(N_oTx.Text) & ",Moza= " & Trim(MozfTx.Text) & ",MalkA=" & Trim(MalkTx.Text) & ",AmelAqr=" & Trim(AmelTx.Text) & ",AqarNo=" & Trim(AqarNoTx.Text) & ",AqarNamA=" & Trim(AqarNamATx.Text) & ",Address=" & Trim(AdrssTx.Text) & ",Mob1=" & Trim(Mob1Tx.Text) & ",Mob2=" & Trim(Mob2Tx.Text) & ",DateN=" & FormatDate(DatTx.Text) & ",DateB=" & DatTx.Text & ",Moeney=" & ToDbl(MountTx.Text) & ",DmjByn=" & ToInt(IDTx.Text, 0)
            strQuery &= " DELETE FROM queofa WHERE MsID IN (0" & DelQry & ") "
            ' The "?" placeholders are positional. One parameter is added per row in the same
            ' order as its statement, so each Byan value lands in its own statement.
            ClssQry.Cmd.Parameters.Clear()
            Dim RowNo As Integer = 0
            For Each row As DataGridViewRow In MydanyDDGV.Rows
                If row.IsNewRow = False Then
                    Dim MoaBn As String = MydanyDDGV("Byan", RowNo).Value.ToString
                    Dim DmjID As Integer = ToInt(MydanyDDGV("ID2", RowNo).Value.ToString, 0)
                    ClssQry.Cmd.Parameters.AddWithValue("?", MoaBn)
                    ' A row with a stored ID2 is updated in place. Any other row is inserted under
                    ' the header id taken from IDTx.
                    If DmjID > 0 Then
                        strQuery &= "UPDATE queofa SET Byan=? WHERE MsID=" & DmjID
                    Else
                        strQuery &= "INSERT INTO queofa(MsofaMs,Byan) VALUES(" & ToInt(IDTx.Text, 0) & ",?)"
                    End If
                    RowNo += 1
                End If
            Next
            SaveRslt = ClssQry.RunDml(strQuery, False)
            ' The parameters are cleared again so the Byan values don't carry into the next query
            ' on the shared command.
            ClssQry.Cmd.Parameters.Clear()
        Catch ex As Exception
            ' An error message replaces SaveRslt, and BSav_Click then shows it instead of
            ' refreshing.
            SaveRslt = ex.Message
        End Try
    End Sub
    Private Sub BSav_Click(sender As Object, e As EventArgs) Handles BSav.Click
        Try
            If Trim(N_oTx.Text).Length < 1 Then
                ShowMessage("برجاء ادخال رقم اشعار", False, False, My.Resources.Success, Color.Blue)
                N_oTx.Focus()
                Exit Sub
            End If
            ' If any of these seven fields is blank, the user is asked to confirm, and only OK
            ' continues.
            If Trim(MozfTx.Text).Length < 1 Or Trim(AqarNamATx.Text).Length < 1 Or Trim(MalkTx.Text).Length < 1 Or Trim(AmelTx.Text).Length < 1 Or Trim(AdrssTx.Text).Length < 1 Or Trim(Mob1Tx.Text).Length < 1 Or Trim(Mob2Tx.Text).Length < 1 Then
                ShowMessage("هل انت متاكد من ترك بعض الخانات", True, False, My.Resources.Success, Color.Blue)
                If DialogMsg.DialogResult <> DialogResult.OK Then
                    Exit Sub
                End If
            End If
            ' The uniqueness check runs only when the number differs from the one held when
            ' editing began, so re-saving an edited record with its own number passes. A count of
            ' 1 or more means the number is already taken.
            If N_oTx.Text <> MaxID Then strQuery = "SELECT MsofaM From MysQoofa WHERE No=" & Trim(N_oTx.Text) & ";" : If Not ClssQry.IntFn(strQuery, False) < 1 Then ShowMessage("تم استخدام الرقم من قبل !!", False, False, My.Resources.Success, Color.Blue) : Exit Sub
            ' DatTx receives the picker's date as text in DateFmt before the queries use it.
            DatTx.Text = DatDB.Value.ToString(DateFmt)
            Dim Rowid As Integer = 0
            ' Rowid advances only when a row is kept, because RemoveAt shifts the next row into
            ' the same index. For rows "a", "", "b", index 1 is removed and "b" is checked next at
            ' index 1. The loop stops at the new-row placeholder.
            Do While Rowid < MydanyDDGV.RowCount
                If MydanyDDGV.Rows(Rowid).IsNewRow Then Exit Do
                If Trim(MydanyDDGV("Byan", Rowid).Value.ToString).Length < 1 Then
                    MydanyDDGV.Rows.RemoveAt(Rowid)
                Else
                    Rowid += 1
                End If
            Loop
            ' A header with no id gets one before the details are saved. If the first call doesn't
            ' report success, the save stops without a message.
            If ToInt(IDTx.Text, 0) < 1 Then
                SaveRslt = ClssQry.RunDml("SELECT MsofaMs from MysQoofa WHERE No=" & Trim(N_oTx.Text) & ";", False)
                If SaveRslt = "Record(s) Updated" Then IDTx.Text = ClssQry.IntFn("Select MAX(MsofaMs) as maxID From MysQoofa Where No=" & Trim(N_oTx.Text) & ";", False) Else Exit Sub
            End If
            ' WaitForm runs PostThrUp while its dialog shows, and Using disposes it once the
            ' dialog closes.
            Using wait As New WaitForm(AddressOf PostThrUp)
                wait.ShowDialog(Me)
            End Using
            If SaveRslt = "Record(s) Updated" Then
                ' AddComma leaves out blank fields. For example, number 7, place "X" and every
                ' other field blank give "7,X,".
                MydanyBindingSource.Current("1") = N_oTx.Text & "," & AddComma(MozfTx.Text) & AddComma(MalkTx.Text) & AddComma(AmelTx.Text) & AddComma(AqarNoTx.Text) & AddComma(AqarNamATx.Text) & AddComma(AdrssTx.Text) & AddComma(Mob1Tx.Text) & AddComma(Mob2Tx.Text)
                MydanyBindingSource.EndEdit()
                MYdanyEdit(True, False)
                ' Reloading the details and the suggestions picks up the new row ids and the newly
                ' entered values.
                FillMydanyD()
                FillAutoSug()
            Else
                MsgBox(SaveRslt, vbInformation + vbMsgBoxRight, MainAqar.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' AddComma returns the trimmed text followed by a comma, or an empty string when the trimmed
    ''' text is empty. For example, " ab " gives "ab,".
    ''' </summary>
    Private Function AddComma(ByVal Txt As String) As String
        Txt = Trim(Txt)
        If Txt <> "" Then Txt &= ","
        Return Txt
    End Function
    Private Sub BEdit_Click(sender As Object, e As EventArgs) Handles BEdt.Click
        Try
            ' The current number is kept so that BSav_Click skips the duplicate check while it
            ' stays unchanged.
            MaxID = N_oTx.Text
            MYdanyEdit(False, True)
            Add_New.Text = "جديد"
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BSearch_Click(sender As Object, e As EventArgs) Handles Bros1.Click
        Try
            ' The button stays dark while the menu is open, and BByC_Closed restores HeaderColor
            ' when the menu closes.
            Bros1.BackColor = SystemColors.ControlDarkDark
            ContextMenuStrip2.Show(Bros1, 28, 24)
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BByC_Closed(sender As Object, e As ToolStripDropDownClosedEventArgs) Handles ContextMenuStrip2.Closed
        Bros1.BackColor = HeaderColor
    End Sub
End Class
