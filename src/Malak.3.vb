Partial Public Class Malak
    Inherits System.Windows.Forms.Form

    Private ReadOnly dParam As ClssQyery
    Private OldID, Sqll, Cmd_Txt As String

    ''' <summary>
    ''' Doubles single quotes so text can sit inside a quoted SQL literal. For example, it's becomes
    ''' it''s.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function
    Private Sub Malak_Load(ByVal e As Object, ByVal n As EventArgs)
        Try
            MelkieDAp.SelectCommand.Connection = cMain
            FromMelkieDAp.SelectCommand.Connection = cMain
            FromMelkieDAp.SelectCommand.CommandText = "Select * From Cities"
            MelkieDAp.SelectCommand.CommandText = "Select * From Countries"

            ' Fill adds to the rows already in the table, so clearing first keeps the bank list
            ' from repeating when the form loads again.
            DsMain.Bank.Rows.Clear()
            BankAcnounDAp.SelectCommand.Connection = cMain
            BankAcnounDAp.SelectCommand.CommandText = "Select Distinct  BankName,BnkId From BANKACCOUNT"
            BankAcnounDAp.Fill(DsMain.Bank)

            MelkieDAp.Fill(DsMain.Countries)
            FromMelkieDAp.Fill(DsMain.Cities)

            ViowRowLbl.Text = CountRow("Malak")
            ViewRows()
            BNew.Enabled = False
            BEdt.Enabled = False
            BDelt.Enabled = False
            BFind.Enabled = False
            Tnql.Enabled = False
            BPrnt.Enabled = False
            ' Setting Position to Count lands on the last record, because the position is clamped
            ' to Count - 1.
            MalakBS.Position = MalakBS.Count
            EnDis(True, False)
            ' With no owners saved yet, the form opens straight into new-record entry.
            If MalakBS.Count = 0 Then BNew.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, FrmMain.MainAqar.Text)
        End Try
    End Sub

    Private Sub BNew_Click(ByVal e As Object, ByVal n As EventArgs) Handles BNew.Click
        Try
            ' The number is read before AddNew. Converting to int compares numerically, so "10"
            ' ranks above "9". If anything in this block throws, the catch starts numbering at 1.
            Dim MaxNo As String = dParam.TxtFn("Select Max(Convert(int,MalkNo)) From Malak Where CmpanyID=" & CStr(CurentCmpny) & "", False)
            MalakBS.AddNew()
            DatDP.Checked = False
            Add_New.Text = "New"
            OldID = ""
            MalkNamATx.Focus()
            EnDis(False, True)
            ' Count -1 replaces every occurrence of the numeric part with that value plus one. For
            ' example, 41 becomes 42.
            MalkNoTx.Text = Replace(MaxNo, MaxNumbr(MaxNo), CStr(ValTo(MaxNumbr(MaxNo), 0) + 1), 1, -1)
        Catch
            MalkNoTx.Text = 1
        End Try
    End Sub
    Private Sub BEdt_Click(ByVal e As Object, ByVal n As EventArgs) Handles BEdt.Click
        Try
            ' Keeps the number from before editing, so saving an unchanged number skips the
            ' duplicate check. A new record sets this to "", so the check always runs.
            OldID = MalkNoTx.Text
            EnDis(False, True)
            Add_New.Text = "Save Edit"
            If IsDate(DatTx.Text) = True Then DatDP.Checked = True Else DatDP.Checked = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, FrmMain.MainAqar.Text)
        End Try
    End Sub
    Private Sub BSav_Click(ByVal e As Object, ByVal n As EventArgs) Handles BSav.Click
        Try
            ' RunDml reports success as "0". Any other text is a message to show.
            Cmd_Txt = "0"
            ' This runs before validation so that BirthDate and BirthDatStr follow the checkbox.
            ' An unchecked picker stores an empty date.
            If DatDP.Checked = True Then
                DatTx.Text = DatDP.Value.ToString(pDatShrt)
            Else : DatTx.Text = ""
            End If

            If MalkNoTx.Text.Length < 1 Then
                MyJst("Number of Malk Is Empty", False, False, My.Resources.Ico_Msg_Exclamation, Color.Blue)
                MalkNoTx.Focus()
                Exit Sub
            ElseIf MalkNamATx.Text.Length < 3 Then
                MyJst("Name of Malk Is Empty", False, False, My.Resources.Ico_Msg_Exclamation, Color.Blue)
                MalkNamATx.Focus()
                Exit Sub
            ElseIf MalkNoTx.Text <> OldID Then
                ' A number must be unique within the current company only.
                If dParam.IntFn("Select Count(*) From Malak Where MalkNo='" & SqlText(MalkNoTx.Text) & "' And CmpanyID=" & CStr(CurentCmpny), False) >= 1 Then
                    MyJst("This No Is Read", False, False, My.Resources.Ico_Msg_Exclamation, Color.Blue)
                    Exit Sub
                End If
            End If
            ' An id below 1 means the row is not in the database yet. A minimal row is inserted
            ' and its id is read back, so new and edited records share the single Update below.
            If ValTo(MalkIDTx.Text, 0) < 1 Then
                Cmd_Txt = dParam.RunDml("Insert Into Malak (CmpanyID,UsrId,MalkNo) Values (" & CStr(ValTo(CStr(CurentCmpny), 0)) & "," & CStr(ValTo(CStr(CurentUsr), 0)) & ",'" & SqlText(MalkNoTx.Text) & "')", False)
                ' Stop before the update if the insert did not report success.
                If Cmd_Txt <> "0" Then Exit Sub
                MalkIDTx.Text = CStr(dParam.IntFn("Select Max(MalkId) From Malak Where CmpanyID=" & CStr(CurentCmpny) & " And MalkNo='" & SqlText(MalkNoTx.Text) & "'", False))
            End If
            Sqll = "Update Malak Set CmpanyID=" & CStr(ValTo(CStr(CurentCmpny), 0)) & ",UsrId=" & CStr(ValTo(CStr(CurentUsr), 0)) & ",MalkNo='" & SqlText(MalkNoTx.Text) & "',MalkNam='" & SqlText(MalkNamATx.Text) & "',MalkJns='" & CStr(ValTo(CStr(NationCb.SelectedValue), 0)) & "',MelekIqama='" & SqlText(IDTypTx.Text) & "',IqamaNo='" & SqlText(IqamaNoTx.Text) & "',BirthDate='" & SqlText(AQdate(DatTx.Text, "SQL")) & "'," &
                "BirthDatStr='" & SqlText(DatTx.Text) & "',MasdrRakm='" & SqlText(MasdrhaTx.Text) & "',JobPlace='" & SqlText(JobTx.Text) & "',WorkTel='" & SqlText(WorkTelTx.Text) & "',HomTel='" & SqlText(HomTelTx.Text) & "',Mobil='" & SqlText(MobilTx.Text) & "',FaxNo='" & SqlText(FaxNoTx.Text) & "',Adres='" & SqlText(AdresTx.Text) & "',BirthConty='" & CStr(ValTo(CStr(CountryCb.SelectedValue), 0)) & "',BirthCity='" & CStr(ValTo(CStr(CityCb.SelectedValue), 0)) & "',Email='" & SqlText(EmilTx.Text) & "',Url='" & SqlText(URLTx.Text) & "',Box='" & SqlText(BoxTx.Text) & "',PBox='" & SqlText(PBoxTx.Text) & "',MalkBnkNam='" & SqlText(BankNamCB.Text) & "',MalkAcon='" & SqlText(BankAccNoTx.Text) & "',MalkPayWay='" & SqlText(PayWayCB.Text) & "',MalkCms='" & SqlText(CStr(GetVal(ComisionTx.Text))) & "',MalkCmst='" & SqlText(CStr(ValBan(Comision_totalCb.Checked))) & "',Rem='" & SqlText(NotsTx.Text) & "' Where  MalkId=" & CStr(ValTo(MalkIDTx.Text, 0))
            Cmd_Txt = dParam.RunDml(Sqll, False)
            If Cmd_Txt = "0" Then
                EnDis(True, False)
                ' The binding edit is committed only after the database update succeeds. On
                ' failure the row stays in edit mode for another try.
                MalakBS.EndEdit()
            Else : MsgBox(Cmd_Txt, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, FrmMain.MainAqar.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, FrmMain.MainAqar.Text)
        End Try
    End Sub
    Private Sub BExt_Click(ByVal e As Object, ByVal n As EventArgs) Handles BExt.Click
        Try
            If BExt.Text = "Esc" Then
                EnDis(True, False)
                ' Discards a pending new row. If nothing is left to show, the form closes.
                MalakBS.CancelEdit()
                If MalakBS.Count = 0 Then Me.Close()
            Else : Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, FrmMain.MainAqar.Text)
        End Try
    End Sub
    Private Sub BDelt_Click(ByVal e As Object, ByVal n As EventArgs) Handles BDelt.Click
        Dim RenTltNo, SndTltNo, LstTltNo As Integer, TotalTxt As String = Nothing
        Try
            Cmd_Txt = "0"
            MyJst("Delete " & MalkNamATx.Text & " !", False, True, My.Resources.Ico_Msg_Question, Color.Red)
            If FrmMain.DialogMsg.DialogResult = Windows.Forms.DialogResult.OK Then
                RenTltNo = dParam.IntFn("Select Count(*)From RentContract Where MalkId=" & CStr(ValTo(MalkIDTx.Text, 0)), False)
                SndTltNo = dParam.IntFn("Select Count(*)From SellContract Where MalkId=" & CStr(ValTo(MalkIDTx.Text, 0)), False)
                LstTltNo = dParam.IntFn("Select Count(*)From Listing Where MalkId=" & CStr(ValTo(MalkIDTx.Text, 0)), False)
                ' Deletion is refused while any rent contract, sale contract or listing points to
                ' this owner. Only non-zero counts are listed, for example "2 Rent,1 List".
                If (RenTltNo + SndTltNo + LstTltNo) > 0 Then
                    If RenTltNo > 0 Then TotalTxt = CStr(RenTltNo) & " Rent,"
                    If SndTltNo > 0 Then TotalTxt += CStr(SndTltNo) & " Sell,"
                    If LstTltNo > 0 Then TotalTxt += CStr(LstTltNo) & " List"
                    MyJst("You Linked With : " & TotalTxt, False, False, My.Resources.Ico_Msg_Question, Color.Red)
                Else
                    Cmd_Txt = dParam.RunDml("Delete From Malak Where MalkId=" & CStr(ValTo(MalkIDTx.Text, 0)), False)
                    If Cmd_Txt = "0" Then
                        MalakBS.RemoveCurrent()
                        ' Removing the last owner opens new-record entry.
                        If MalakBS.Count = 0 Then BNew.PerformClick()
                    End If
                End If
            End If
        Catch ex As Exception
            Cmd_Txt = ex.Message
        Finally
            ' Shows both exceptions and failed deletes. A cancelled prompt or a blocked delete
            ' leaves "0", so no second box appears.
            If Cmd_Txt <> "0" Then MsgBox(Cmd_Txt, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, FrmMain.MainAqar.Text)
        End Try
    End Sub

    Private Sub BFind_Click(ByVal e As Object, ByVal n As EventArgs) Handles BFind.Click
        Try
            If BFind.Text = "Find" Then
                Panel5.Visible = True
                TypFld.SelectedIndex = 1
                SerchTx.Focus()
            Else
                SerchTx.Text = ""
                Panel5.Visible = False
                ' Clearing the filter brings back every row.
                MalakBS.Filter = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, FrmMain.MainAqar.Text)
        End Try
    End Sub
End Class
