' Loads lookup data and runs adding, editing, saving, cancelling, deleting and filtering of Malak
' records, shown through a binding source and bound text boxes. Load fills the Bank, Countries and
' Cities tables, calls ShowMalak, moves to the last record, and starts a new record when there are
' none. New and Edit set OldID, which Save then uses for its duplicate-number check. Save inserts
' a stub row when the record has no id yet, then writes every field with one Update. Cmd_Txt holds
' the RunDml result, and only "Record(s) Updated" counts as success.
Partial Public Class Malak
    Inherits System.Windows.Forms.Form

    Private ReadOnly dParam As New ClssQyery
    ''' <summary>
    ''' OldID is "" while adding and holds the number being edited, so Save can tell whether the
    ''' number changed.
    ''' </summary>
    Private OldID, Sqll, Cmd_Txt As String

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a quoted SQL literal, so O'Neil becomes
    ''' O''Neil.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function
    Private Sub Malak_Load(ByVal e As Object, ByVal n As EventArgs) Handles MyBase.Load
        Try
            OleDbDataAdapter2.SelectCommand.Connection = Conn
            OleDbDataAdapter1.SelectCommand.Connection = Conn
            OleDbDataAdapter1.SelectCommand.CommandText = "Select * From Cities"
            OleDbDataAdapter2.SelectCommand.CommandText = "Select * From Countries"

            ' Fill adds to whatever rows are already in the table, so Bank is cleared first and
            ' ends up holding only this query's rows.
            ZenmeRixDataSet.Bank.Rows.Clear()
            OleDbDataAdapter3.SelectCommand.Connection = Conn
            OleDbDataAdapter3.SelectCommand.CommandText = "Select Distinct  BankName,BnkId From BANKACCOUNT"
            OleDbDataAdapter3.Fill(ZenmeRixDataSet.Bank)

            OleDbDataAdapter2.Fill(ZenmeRixDataSet.Countries)
            OleDbDataAdapter1.Fill(ZenmeRixDataSet.Cities)

            ViowRowLbl.Text = PrintValue("Malak")
            ShowMalak()
            BNew.Enabled = False
            BEdt.Enabled = False
            BDelt.Enabled = False
            BFind.Enabled = False
            Tnql.Enabled = False
            BPrnt.Enabled = False
            ' Setting Position to Count asks for one past the end, which the binding source treats
            ' as the last record.
            MalakBindingSource.Position = MalakBindingSource.Count
            ' ChangeEnabl runs after the explicit disables, so any button state it sets wins over
            ' them.
            ChangeEnabl(True, False)
            ' An empty table opens straight into entering a new record.
            If MalakBindingSource.Count = 0 Then BNew.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BNew_Click(ByVal e As Object, ByVal n As EventArgs) Handles BNew.Click
        Try
            ' The highest number is read before AddNew, and Convert(int, ...) makes it a numeric
            ' maximum rather than a text one.
            Dim MaxNo As String = dParam.TxtFn("Select Max(Convert(int,MalkNo)) From Malak Where CmpanyID=" & CStr(WorkYear) & "", False)
            MalakBindingSource.AddNew()
            DatDP.Checked = False
            OldID = ""
            MalkNamATx.Focus()
            ChangeEnabl(False, True)
            Add_New.Text = "New"
            ' Swaps the number found in MaxNo for that number plus one, so if ExtractNumber gives
            ' "7", the box shows "8". If any step here throws, the catch sets the box to 1.
            MalkNoTx.Text = Replace(MaxNo, ExtractNumber(MaxNo), CStr(ToInt(ExtractNumber(MaxNo), 0) + 1), 1, -1)
        Catch
            MalkNoTx.Text = 1
        End Try
    End Sub
    Private Sub BEdt_Click(ByVal e As Object, ByVal n As EventArgs) Handles BEdt.Click
        Try
            ' Keeping the current number lets Save skip the duplicate check when the number is
            ' left unchanged.
            OldID = MalkNoTx.Text
            ChangeEnabl(False, True)
            Add_New.Text = "Save Edit"
            ' The picker is checked only when the stored text parses as a date, so saving an
            ' undated record keeps it undated.
            If IsDate(DatTx.Text) = True Then DatDP.Checked = True Else DatDP.Checked = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BSav_Click(ByVal e As Object, ByVal n As EventArgs) Handles BSav.Click
        Try
            ' RunDml reports success as "Record(s) Updated". Any other text is a message to show.
            Cmd_Txt = "Record(s) Updated"
            ' DatTx mirrors the picker, and an unchecked picker clears the stored date.
            If DatDP.Checked = True Then
                DatTx.Text = DatDP.Value.ToString(DateFmt)
            Else : DatTx.Text = ""
            End If

            If MalkNoTx.Text.Length < 1 Then
                ShowMessage("Number of Malk Is Empty", False, False, My.Resources.Ico_Msg_Exclamation, Color.Blue)
                MalkNoTx.Focus()
                Exit Sub
            ElseIf MalkNamATx.Text.Length < 3 Then
                ShowMessage("Name of Malk Is Empty", False, False, My.Resources.Ico_Msg_Exclamation, Color.Blue)
                MalkNamATx.Focus()
                Exit Sub
            ElseIf MalkNoTx.Text <> OldID Then
                If dParam.IntFn("Select Count(*) From Malak Where MalkNo='" & SqlText(MalkNoTx.Text) & "' And CmpanyID=" & CStr(WorkYear), False) >= 1 Then
                    ShowMessage("This No Is Read", False, False, My.Resources.Ico_Msg_Exclamation, Color.Blue)
                    Exit Sub
                End If
            End If
            ' A MalkId below 1, or one that is not numeric, means the record is not in the
            ' database yet. A minimal row is inserted and its id is read back by number and
            ' WorkYear, so the Update below has a row to fill. If the insert fails, the method
            ' exits and the form stays in entry mode.
            If ToInt(MalkIDTx.Text, 0) < 1 Then
                Cmd_Txt = dParam.RunDml("Insert Into Malak (CmpanyID,UsrId,MalkNo) Values (" & CStr(ToInt(CStr(WorkYear), 0)) & "," & CStr(ToInt(CStr(DataModule.LoginUserNo), 0)) & ",'" & SqlText(MalkNoTx.Text) & "')", False)
                If Cmd_Txt <> "Record(s) Updated" Then Exit Sub
                MalkIDTx.Text = CStr(dParam.IntFn("Select Max(MalkId) From Malak Where CmpanyID=" & CStr(WorkYear) & " And MalkNo='" & SqlText(MalkNoTx.Text) & "'", False))
            End If
            ' Text fields go through SqlText. Combo values go through ToInt with a default of 0,
            ' so an empty selection is stored as 0.
            Sqll = "Update Malak Set CmpanyID=" & CStr(ToInt(CStr(WorkYear), 0)) & ",UsrId=" & CStr(ToInt(CStr(DataModule.LoginUserNo), 0)) & ",MalkNo='" & SqlText(MalkNoTx.Text) & "',MalkNam='" & SqlText(MalkNamATx.Text) & "',MalkJns='" & CStr(ToInt(CStr(NationCb.SelectedValue), 0)) & "',MelekIqama='" & SqlText(IDTypTx.Text) & "',IqamaNo='" & SqlText(IqamaNoTx.Text) & "',BirthDate='" & SqlText(FormatDate(DatTx.Text)) & "'," &
                "BirthDatStr='" & SqlText(DatTx.Text) & "',MasdrRakm='" & SqlText(MasdrhaTx.Text) & "',JobPlace='" & SqlText(JobTx.Text) & "',WorkTel='" & SqlText(WorkTelTx.Text) & "',HomTel='" & SqlText(HomTelTx.Text) & "',Mobil='" & SqlText(MobilTx.Text) & "',FaxNo='" & SqlText(FaxNoTx.Text) & "',Adres='" & SqlText(AdresTx.Text) & "',BirthConty='" & CStr(ToInt(CStr(CountryCb.SelectedValue), 0)) & "',BirthCity='" & CStr(ToInt(CStr(CityCb.SelectedValue), 0)) & "',Email='" & SqlText(EmilTx.Text) & "',Url='" & SqlText(URLTx.Text) & "',Box='" & SqlText(BoxTx.Text) & "',PBox='" & SqlText(PBoxTx.Text) & "',MalkBnkNam='" & SqlText(BankNamCB.Text) & "',MalkAcon='" & SqlText(BankAccNoTx.Text) & "',MalkPayWay='" & SqlText(PayWayCB.Text) & "',MalkCms='" & SqlText(CStr(ToDbl(ComisionTx.Text))) & "',MalkCmst='" & SqlText(CStr(BoolToInt(Comision_totalCb.Checked))) & "',Rem='" & SqlText(NotsTx.Text) & "' Where  MalkId=" & CStr(ToInt(MalkIDTx.Text, 0))
            Cmd_Txt = dParam.RunDml(Sqll, False)
            ' EndEdit runs only after the database reports success. On failure the message is
            ' shown and the fields stay editable.
            If Cmd_Txt = "Record(s) Updated" Then
                ChangeEnabl(True, False)
                MalakBindingSource.EndEdit()
            Else : MsgBox(Cmd_Txt, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BExt_Click(ByVal e As Object, ByVal n As EventArgs) Handles BExt.Click
        Try
            ' The caption checked here marks entry mode. In that mode the button discards the
            ' pending edit instead of closing the form.
            If BExt.Text = "إلغاء الادخال" Then
                ChangeEnabl(True, False)
                MalakBindingSource.CancelEdit()
                ' Cancelling the only, unsaved record leaves nothing to show, so the form closes.
                If MalakBindingSource.Count = 0 Then Me.Close()
            Else : Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BDelt_Click(ByVal e As Object, ByVal n As EventArgs) Handles BDelt.Click
        Dim RenTltNo, SndTltNo, LstTltNo As Integer, TotalTxt As String = Nothing
        Try
            Cmd_Txt = "Record(s) Updated"
            ShowMessage("Delete " & MalkNamATx.Text & " !", False, True, My.Resources.Ico_Msg_Question, Color.Red)
            If DialogMsg.DialogResult = Windows.Forms.DialogResult.OK Then
                ' The record is deleted only if no rent contracts, sell contracts or listings
                ' refer to it. For example, 2 rent and 1 listing give "2 Rent,1 List".
                RenTltNo = dParam.IntFn("Select Count(*)From RentContract Where MalkId=" & CStr(ToInt(MalkIDTx.Text, 0)), False)
                SndTltNo = dParam.IntFn("Select Count(*)From SellContract Where MalkId=" & CStr(ToInt(MalkIDTx.Text, 0)), False)
                LstTltNo = dParam.IntFn("Select Count(*)From Listing Where MalkId=" & CStr(ToInt(MalkIDTx.Text, 0)), False)
                If (RenTltNo + SndTltNo + LstTltNo) > 0 Then
                    If RenTltNo > 0 Then TotalTxt = CStr(RenTltNo) & " Rent,"
                    If SndTltNo > 0 Then TotalTxt += CStr(SndTltNo) & " Sell,"
                    If LstTltNo > 0 Then TotalTxt += CStr(LstTltNo) & " List"
                    ShowMessage("You Linked With : " & TotalTxt, False, False, My.Resources.Ico_Msg_Question, Color.Red)
                Else
                    Cmd_Txt = dParam.RunDml("Delete From Malak Where MalkId=" & CStr(ToInt(MalkIDTx.Text, 0)), False)
                    If Cmd_Txt = "Record(s) Updated" Then
                        MalakBindingSource.RemoveCurrent()
                        ' As on load, deleting the last record switches to entering a new one.
                        If MalakBindingSource.Count = 0 Then BNew.PerformClick()
                    End If
                End If
            End If
        Catch ex As Exception
            Cmd_Txt = ex.Message
        Finally
            ' Shows both exceptions and failed deletes. A cancelled prompt or a blocked delete
            ' leaves "Record(s) Updated", so no second box appears.
            If Cmd_Txt <> "Record(s) Updated" Then MsgBox(Cmd_Txt, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BFind_Click(ByVal e As Object, ByVal n As EventArgs) Handles BFind.Click
        Try
            ' The button toggles. The "Find" caption opens the search panel with the second field
            ' preselected, and any other caption hides the panel and clears the filter.
            If BFind.Text = "Find" Then
                Panel5.Visible = True
                TypFld.SelectedIndex = 1
                SerchTx.Focus()
            Else
                SerchTx.Text = ""
                Panel5.Visible = False
                MalakBindingSource.Filter = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
End Class
