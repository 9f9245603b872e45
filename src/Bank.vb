''' <summary>
''' A Windows Forms editor for bank descriptions that loads the bank table into a bound dataset and
''' lets the user add, edit or delete rows. Each change is written to the database with a SQL
''' statement run through ClRun and is committed to the binding source only when RunDml returns
''' "Record(s) Updated". FrmStateSet switches the form between browse mode and edit mode. The window
''' title decides whether a save is an update or an insert. The exit button's caption decides
''' whether it cancels a pending edit or closes the form.
''' </summary>
Public Class Bank
    ''' <summary>
    ''' Runs the insert, update and delete statements; RunDml returns a status string rather than
    ''' throwing.
    ''' </summary>
    ReadOnly ClRun As New ClssQyery
    Dim Result As String

    ''' <summary>
    ''' With defaults it sets browse mode: navigation, new, edit and delete are enabled, save is
    ''' disabled and the name box is read-only; (False, True) sets edit mode. The exit button's
    ''' caption follows the save state, and BExt_Click branches on that caption.
    ''' </summary>
    Private Sub FrmStateSet(Optional createB As Boolean = True, Optional updateB As Boolean = False)
        Try
            BNew.Enabled = createB
            BEdt.Enabled = createB
            BDelt.Enabled = createB
            Tnql.Enabled = createB
            BSav.Enabled = updateB
            ANameTx.ReadOnly = createB

            If BSav.Enabled Then
                BExt.Text = "الغاء"
            Else
                BExt.Text = "خروج"
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
            Me.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Enter is turned into Tab to move between fields, and function keys press the matching
    ''' buttons; PerformClick does nothing on a disabled button, so keys follow the current mode.
    ''' </summary>
    Private Sub Bank_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        On Error Resume Next 'Select Case
        Select Case e.KeyCode
            Case Keys.Enter
                e.SuppressKeyPress = True
                SendKeys.Send("{TAB}")
            Case Keys.F2 : BNew.PerformClick()
            Case Keys.F3 : BEdt.PerformClick()
            Case Keys.F5 : BSav.PerformClick()
            Case Keys.F8 : BDelt.PerformClick()
            Case Keys.Escape : BExt.PerformClick()
            Case Keys.F4
            Case Keys.F6
            Case Keys.F7
        End Select
    End Sub

    Private Sub FrmLoad(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' Clearing before Fill keeps a reload from duplicating rows.
            ZenmeRixDS.Bank.Rows.Clear()

            FormTA.SelectCommand.Connection = Conn
            FormTA.SelectCommand.CommandText = "SELECT bank.Sec_Key, bank.Description FROM bank"
            FormTA.Fill(ZenmeRixDS.Bank)

            BNew.Enabled = False
            BEdt.Enabled = False
            BDelt.Enabled = False
            FrmStateSet(True)
            ' An empty table opens straight into add mode.
            If FormBS.Count = 0 Then
                BNew.PerformClick()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub BNew_Click(sender As Object, e As EventArgs) Handles BNew.Click
        Try
            ' The new row stays pending until EndEdit after a successful save, or CancelEdit from
            ' the exit button.
            FormBS.AddNew()
            FrmStateSet(False, True)
            ' Any title other than the edit title makes BSav_Click insert.
            Text = "اضافة بنك"
            ANameTx.Focus()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub BSav_Click(sender As Object, e As EventArgs) Handles BSav.Click
        Try
            Result = ""
            ' Names shorter than three characters are rejected, for example "AB" with length 2.
            If Len(ANameTx.Text) < 3 Then
                ShowMessage("0", False, False, My.Resources.Resources.Error, Color.Blue)
                ANameTx.Focus()
                Return
            End If

            Dim SqlDml As String
            If Text = " تعديل البنك" Then
                ' Parse throws on a non-integer ID, which the Catch reports.
                Dim secKey As Long = Long.Parse(IDTx.Text, Globalization.NumberStyles.Integer, Globalization.CultureInfo.InvariantCulture)
                ' Single quotes are doubled, so O'Neil becomes 'O''Neil' inside the literal.
                SqlDml = "update bank set Description='" & ANameTx.Text.Replace("'", "''") & "'" _
                    & " where Sec_Key=" & secKey.ToString(Globalization.CultureInfo.InvariantCulture)

                Result = ClRun.RunDml(SqlDml, False)
                ' "Record(s) Updated" means the statement succeeded; any other text is the error to
                ' show.
                If Result <> "Record(s) Updated" Then
                    MsgBox(Result, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
                    Return
                End If
                FrmStateSet()
                ' EndEdit runs only after the database accepted the change, so the bound row
                ' matches the table.
                FormBS.EndEdit()

            Else
                SqlDml = "insert into bank(Description) values('" & ANameTx.Text.Replace("'", "''") & "')"

                Result = ClRun.RunDml(SqlDml, False)
                If Result = "Record(s) Updated" Then
                    FrmStateSet()
                    FormBS.EndEdit()
                Else
                    MsgBox(Result, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)

                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Closing goes through the exit handler, so a pending edit is cancelled first.
    ''' </summary>
    Private Sub Bank_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        BExt.PerformClick()
    End Sub

    Private Sub BExt_Click(sender As Object, e As EventArgs) Handles BExt.Click
        Try
            If BExt.Text = "الغاء" Then
                FormBS.CancelEdit()
                FrmStateSet()
            Else
                Close()
            End If
            ' Resetting the title makes the next save an insert unless Edit is pressed again.
            Text = "البنوك"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try


    End Sub

    Private Sub BDelt_Click(sender As Object, e As EventArgs) Handles BDelt.Click
        Try
            Result = ""
            ShowMessage("حذف " & ANameTx.Text & " موافق او إلغاء", False, True, My.Resources.Resources.Wrn, Color.Red)
            ' The confirmation answer is read from DialogMsg after ShowMessage.
            If DialogMsg.DialogResult = DialogResult.OK Then
                Dim secKey As Long = Long.Parse(IDTx.Text, Globalization.NumberStyles.Integer, Globalization.CultureInfo.InvariantCulture)
                Result = ClRun.RunDml("DELETE  FROM Bank WHERE Sec_Key=" & secKey.ToString(Globalization.CultureInfo.InvariantCulture), False)
                If Result = "Record(s) Updated" Then
                    ' The row leaves the binding source only once the database delete succeeded.
                    FormBS.RemoveCurrent()
                Else
                    MsgBox(Result, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub BEdt_Click(sender As Object, e As EventArgs) Handles BEdt.Click
        Try
            ' No AddNew here, so the current row is edited in place.
            FrmStateSet(False, True)
            Text = " تعديل البنك"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub Bank_CellClick(sender As Object, e As DataGridViewCellEventArgs)
        ' A grid click closes the form only in browse mode.
        If BSav.Enabled = True Then
            Exit Sub
        End If
        Close()
    End Sub
End Class
