''' <summary>
''' The payees (اسم الجهة) that a payment voucher is made out to, table Syana: show, add, edit and
''' delete. Opened from MnHom (RB_GhatSarf) and from the payment voucher SandS (AmelNew).
''' </summary>
Public Class Syana
    ''' <summary>
    ''' ClRun keeps one command whose parameter list is shared by save and delete, so each of them
    ''' clears it before adding values and again after running, and no leftover "?" value is bound
    ''' to the next statement.
    ''' </summary>
    ReadOnly ClRun As New ClssQyery
    Dim Result As String
    ''' <summary>
    ''' EditMode chooses UPDATE over INSERT in BSav_Click. BNew sets it to False and BEdt sets it to
    ''' True.
    ''' </summary>
    Dim EditMode As Boolean

    ''' <summary>
    ''' createB true means browse mode with the name read-only; updateB enables Save and turns Exit
    ''' into Cancel.
    ''' </summary>
    Private Sub FrmStateSet(Optional createB As Boolean = True, Optional updateB As Boolean = False)
        BNew.Enabled = createB
        BEdt.Enabled = createB
        BDelt.Enabled = createB
        Tnql.Enabled = createB
        BSav.Enabled = updateB
        ' The name box is read-only exactly while the browse buttons are enabled, so a name can be
        ' typed only while Save is on.
        ANameTx.ReadOnly = createB
        If BSav.Enabled Then
            BExt.Text = "الغاء"
        Else
            BExt.Text = "خروج"
        End If
    End Sub

    Private Sub LoadList()
        ' The rows are cleared before Fill so a reload replaces the list instead of adding to it,
        ' and the list matches the table.
        ZenmeRixDS.Syana.Rows.Clear()
        FormTA.SelectCommand.Connection = Conn
        ' After an insert, BSav_Click calls MoveLast, which depends on this ID order to land on
        ' the row with the highest ID.
        FormTA.SelectCommand.CommandText = "SELECT ID, BranchID, Name FROM Syana ORDER BY ID"
        FormTA.Fill(ZenmeRixDS.Syana)
    End Sub

    Private Sub Syana_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            ' Every shortcut goes through PerformClick, which does nothing for a disabled button,
            ' so a key cannot start an action the current mode has switched off.
            Case Keys.F2 : BNew.PerformClick()
            Case Keys.F3 : BEdt.PerformClick()
            Case Keys.F5 : BSav.PerformClick()
            Case Keys.F8 : BDelt.PerformClick()
            Case Keys.Escape : BExt.PerformClick()
        End Select
    End Sub

    Private Sub FrmLoad(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            LoadList()
            FrmStateSet()
            ' An empty table opens straight into add mode.
            If FormBS.Count = 0 Then BNew.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub BNew_Click(sender As Object, e As EventArgs) Handles BNew.Click
        Try
            ' AddNew adds a blank row and makes it current, which clears the bound boxes. The row
            ' stays pending until EndEdit in BSav_Click or CancelEdit in BExt_Click.
            FormBS.AddNew()
            EditMode = False
            FrmStateSet(False, True)
            ANameTx.Focus()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub BEdt_Click(sender As Object, e As EventArgs) Handles BEdt.Click
        If FormBS.Count = 0 Then Return
        EditMode = True
        FrmStateSet(False, True)
        ANameTx.Focus()
    End Sub

    Private Sub BSav_Click(sender As Object, e As EventArgs) Handles BSav.Click
        Try
            ' The name is trimmed before its length is checked, so "ab " counts as two characters
            ' and is refused.
            If Len(Trim(ANameTx.Text)) < 3 Then
                ShowMessage("اكتب اسم الجهة", False, False, My.Resources.MsgInfo, Color.Blue)
                ANameTx.Focus()
                Return
            End If
            ClRun.Cmd.Parameters.Clear()
            ' OLE DB binds by position. For UPDATE the name comes first and the ID second,
            ' matching "Name = ? WHERE ID = ?". For INSERT the name comes before BranchId,
            ' matching the column list (Name, BranchID).
            ClRun.Cmd.Parameters.AddWithValue("?", Trim(ANameTx.Text))
            If EditMode Then
                ClRun.Cmd.Parameters.AddWithValue("?", ToInt(IDTx.Text, 0))
                Result = ClRun.RunDml("UPDATE Syana SET Name = ? WHERE ID = ?", False)
            Else
                ClRun.Cmd.Parameters.AddWithValue("?", BranchId)
                Result = ClRun.RunDml("INSERT INTO Syana (Name, BranchID) VALUES (?, ?)", False)
            End If
            ClRun.Cmd.Parameters.Clear()
            ' RunDml reports success with the text "Record(s) Updated". Any other text is shown,
            ' and the form stays in edit mode so the user can retry or cancel.
            If Result <> "Record(s) Updated" Then
                MsgBox(Result, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
                Return
            End If
            ' The database is already written at this point; EndEdit only commits the pending row
            ' in the bound list.
            FormBS.EndEdit()
            If Not EditMode Then
                ' The new row takes its ID from the database.
                LoadList()
                FormBS.MoveLast()
            End If
            FrmStateSet()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub BDelt_Click(sender As Object, e As EventArgs) Handles BDelt.Click
        Try
            If FormBS.Count = 0 Then Return
            ShowMessage("حذف " & ANameTx.Text & " موافق او إلغاء", False, True, My.Resources.Wrn, Color.Red)
            If DialogMsg.DialogResult = DialogResult.OK Then
                ClRun.Cmd.Parameters.Clear()
                ClRun.Cmd.Parameters.AddWithValue("?", ToInt(IDTx.Text, 0))
                Result = ClRun.RunDml("DELETE FROM Syana WHERE ID = ?", False)
                ClRun.Cmd.Parameters.Clear()
                If Result = "Record(s) Updated" Then
                    ' The row leaves the list only after the database delete reports success, so
                    ' the list and the table stay in step.
                    FormBS.RemoveCurrent()
                Else
                    MsgBox(Result, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub BExt_Click(sender As Object, e As EventArgs) Handles BExt.Click
        ' "الغاء" means an add or edit is pending: it is discarded rather than closing.
        If BSav.Enabled Then
            ' CancelEdit drops a row added by BNew, or undoes changes made after BEdt.
            FormBS.CancelEdit()
            FrmStateSet()
        Else
            Close()
        End If
    End Sub
End Class
