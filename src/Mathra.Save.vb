Partial Public Class Mathra
    Inherits Form

    '/////////////////Global Var \\\\\\\\\\\\\\\\\\
    ReadOnly dbsearch As New ClssQyery
    ''' <summary>
    ''' AqarNoFr and AqarFr are compared with the current number and name in BSav_Click to decide on
    ''' the duplicate check and the rename batch. DatT holds the text that RunDml returns.
    ''' </summary>
    Dim AqarNoFr, SQLUpd, DatT, AqarFr As String
    Private Sub KhrabaCB_CheckedChanged(e As Object, n As EventArgs) Handles KhrabaCB.CheckedChanged
        Try
            ' The checkbox caption follows its state, switching between the two caption constants.
            If KhrabaCB.Checked Then KhrabaCB.Text = KhrabaRdbTrue Else KhrabaCB.Text = KhrabaRdbFalse

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BExt_Click(e As Object, n As EventArgs) Handles BExt.Click
        Try
            ' When the button shows this caption, it cancels the pending binding edit and resets
            ' the buttons instead of closing.
            If BExt.Text = "تراجع" Then
                AqarElecDataSetBindingSource.CancelEdit()
                SetAllowences(True, False)
                ' If no records are left after cancelling, there is nothing to show, so the form
                ' closes.
                If AqarElecDataSetBindingSource.Count = 0 Then Me.Close()
            Else
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub Mathra_KeyDown(e As Object, n As KeyEventArgs) Handles Me.KeyDown
        ' Each shortcut only clicks a button, and any error from that click is ignored.
        On Error Resume Next
        Select Case n.KeyCode
            ' Return is swallowed and sent on as Tab, so Enter moves to the next field.
            Case Keys.Return : n.SuppressKeyPress = True : SendKeys.Send("{tab}")
            Case Keys.F2 : BNew.PerformClick()
            Case Keys.F3 : BEdt.PerformClick()
            Case Keys.F5 : BSav.PerformClick()
            Case Keys.F7 : BFind.PerformClick()
            Case Keys.F8 : BDelt.PerformClick()
            Case Keys.F9 : BPrnt.PerformClick()
            Case Keys.Escape : BExt.PerformClick()
            ' Left goes to MovNxt and Right to Movprv. Up goes to the last record and Down to the
            ' first.
            Case Keys.Left : MovNxt.PerformClick()
            Case Keys.Up : MovLast.PerformClick()
            Case Keys.Right : Movprv.PerformClick()
            Case Keys.Down : MovFrst.PerformClick()
        End Select
    End Sub
    Private Sub BSav_Click(e As Object, n As EventArgs) Handles BSav.Click
        Try
            ' DatT starts as the success text. Every later check compares RunDml's result with
            ' this same string.
            DatT = "Record(s) Updated"
            ' An unchecked date picker saves an empty date text.
            If DatDP.Checked Then DatTx.Text = DatDP.Value.ToString(DateFmt) Else DatTx.Text = ""
            ' The three checks run in order. The first one that fails shows its message and stops
            ' the save.
            If Trim(AqarNoTx.Text).Length < 1 Then ShowMessage(AqarNotxt, False, False, My.Resources.MsgError, Color.Blue) : AqarNoTx.Focus() : Exit Sub
            If ToInt(MalkIDTx.Text, 0) = 0 Then ShowMessage(MalktxtN0, False, False, My.Resources.MsgError, Color.Blue) : MalkBros.PerformClick() : Exit Sub
            If AqarNamATx.Text.Length < 4 Then ShowMessage(AqarNamtxt, False, False, My.Resources.MsgError, Color.Blue) : AqarNamATx.Focus() : Exit Sub
            ' The duplicate check runs only when the number differs from AqarNoFr. Any row in the
            ' WorkYear company with the same number blocks the save.
            If AqarNoTx.Text <> AqarNoFr Then If dbsearch.IntFn("SELECT Aqar_Id from Tbl_Aqar_Dtls where Aqar_No='" & SqlStr(AqarNoTx.Text) & "' AND Comp_ID=" & WorkYear, False) >= 1 Then ShowMessage(AqarNoComp, False, False, My.Resources.MsgError, Color.Blue) : Exit Sub


            ' A record with no ID yet (blank text also gives 0) first gets a minimal inserted row.
            ' Its ID is then read back by company and number, so the UPDATE below fills the other
            ' columns for both new and existing records.
            If ToInt(AqarIDTx.Text, 0) < 1 Then
                DatT = dbsearch.RunDml("INSERT INTO Tbl_Aqar_Dtls (Comp_ID,DateAdd,Malk_ID,Aqar_No) VALUES('" & ToInt(CStr(WorkYear), 0) & "',Getdate(),'" & ToInt(MalkIDTx.Text, 0) & "','" & SqlStr(AqarNoTx.Text) & "')", False)
                ' If the insert does not return the success text, the save stops here with no
                ' message.
                If DatT <> "Record(s) Updated" Then Exit Sub
                AqarIDTx.Text = CStr(dbsearch.IntFn("Select Aqar_Id from Tbl_Aqar_Dtls where Comp_ID=" & WorkYear & " AND Aqar_No='" & SqlStr(AqarNoTx.Text) & "'", False))
            End If


            ' Text goes through SqlStr, numbers through ToInt or ToDbl, and checkboxes through
            ' BoolToInt. Unit_ID also receives WorkYear.
            SQLUpd = "UPDATE Tbl_Aqar_Dtls SET Malk_ID='" & ToInt(MalkIDTx.Text, 0) & "', Unit_ID='" & ToInt(CStr(WorkYear), 0) & "', User_ID='" & ToInt(CStr(DataModule.LoginUserNo), 0) & "', Aqar_No='" & SqlStr(AqarNoTx.Text) & "', Aqar_Name='" & SqlStr(AqarNamATx.Text) & "', Akdnum_ID='" & SqlStr(SakNoTx.Text) & "',Date_Akd='" & FormatDate(DatTx.Text, "") & "', "
            SQLUpd = SQLUpd & "Date_Akd_En='" & SqlStr(DatTx.Text) & "', Aqar_Stat='" & SqlStr(AqarStatCB.Text) & "', Aqar_Type='" & SqlStr(WaghhCB.Text) & "', Aqar_Age='" & SqlStr(AqarAgeTx.Text) & "', "
            SQLUpd = SQLUpd & "Som_price='" & ToDbl(SomPricTx.Text) & "', "
            SQLUpd = SQLUpd & "Egar_price='" & ToDbl(EgarPricTx.Text) & "', "
            SQLUpd = SQLUpd & "Tax_Val_Sur='" & ToDbl(VatTaxTx.Text) & "', "
            SQLUpd = SQLUpd & "Man_Tol='" & ToDbl(ShmalTolTx.Text) & "', "
            SQLUpd = SQLUpd & "Man_Ar_Tol='" & ToDbl(GnobTolTx.Text) & "', "

            SQLUpd = SQLUpd & "Man_Sh_Tol='" & ToDbl(ShrqTolTx.Text) & "', "
            SQLUpd = SQLUpd & "Man_Gr_Tol='" & ToDbl(GrbTolTx.Text) & "', "
            SQLUpd = SQLUpd & "Aqar_Tol='" & ToDbl(MesahTx.Text) & "', "

            SQLUpd = SQLUpd & "CntRom_ID='" & ToInt(RomAddTx.Text, 0) & "', "
            SQLUpd = SQLUpd & "CntHamam_ID='" & ToInt(HamamatAddTx.Text, 0) & "', "
            SQLUpd = SQLUpd & "Mrafq_Okhra='" & SqlStr(MrafqeOkhraTx.Text) & "', "
            SQLUpd = SQLUpd & "Khrba_Bl='" & BoolToInt(KhrabaCB.Checked) & "', "
            SQLUpd = SQLUpd & "masb_Car='" & BoolToInt(MaaBearCB.Checked) & "', "
            SQLUpd = SQLUpd & "Asnsear_Clnt='" & BoolToInt(AsfltCB.Checked) & "', "
            SQLUpd = SQLUpd & "Msbh_yomia='" & BoolToInt(MstodaCB.Checked) & "', "
            SQLUpd = SQLUpd & "Moshahra_Roma='" & BoolToInt(MoashyRoomCB.Checked) & "', "

            SQLUpd = SQLUpd & "Location='" & SqlStr(LoctionTx.Text) & "', "
            SQLUpd = SQLUpd & "Note='" & SqlStr(NotsTx.Text) & "', "
            SQLUpd = SQLUpd & "Aqar_Gharad='" & SqlStr(AqarGhrdTX.Text) & "', "
            SQLUpd = SQLUpd & "Address='" & SqlStr(AdresATx.Text) & "', "
            SQLUpd = SQLUpd & "Country_ID='" & ToInt(CStr(CountryCb.SelectedValue), 0) & "', "
            ' The last column has no trailing comma, because the WHERE clause follows.
            SQLUpd = SQLUpd & "City_ID='" & ToInt(CStr(CityCb.SelectedValue), 0) & "' "
            SQLUpd = SQLUpd & " WHERE Aqar_Id=" & ToInt(AqarIDTx.Text, 0)

            ' When the name has changed and the old name is longer than two characters, a batch is
            ' appended. It renames the old name in all four tables, but only if no other row
            ' already carries the new name. For example, renaming "Tower A" to "Tower B" changes
            ' every "Tower A" row unless some row is already named "Tower B".
            If AqarNamATx.Text <> AqarFr And AqarFr.Length > 2 Then
                SQLUpd = SQLUpd & " IF NOT EXISTS(SELECT * FROM Tbl_Aqar_Dtls WHERE  Aqar_Name ='" & SqlStr(AqarNamATx.Text) & "' and Aqar_Name <> '" & SqlStr(AqarFr) &
                    "') BEGIN  UPDATE Tbl_Aqar_Dtls SET Aqar_Name='" & SqlStr(AqarNamATx.Text) & "' WHERE  Aqar_Name ='" & SqlStr(AqarFr) &
                    "' UPDATE Tbl_Aqar_Dtls_Sakn SET Aqar_Name='" & SqlStr(AqarNamATx.Text) & "' WHERE Aqar_Name ='" & SqlStr(AqarFr) &
                    "' UPDATE Tbl_Aqar_Dtls_Hsab SET Aqar_Name='" & SqlStr(AqarNamATx.Text) & "' WHERE  Aqar_Name ='" & SqlStr(AqarFr) &
                    "' UPDATE Tbl_Aqar_Map_Det SET Aqar_Name='" & SqlStr(AqarNamATx.Text) & "' WHERE  Aqar_Name ='" & SqlStr(AqarFr) & "' end"
            End If

            ' The UPDATE and any rename batch go to the database in a single RunDml call.
            DatT = dbsearch.RunDml(SQLUpd, False)
            ' On success the binding edit is committed. Otherwise the returned text is shown and
            ' the edit stays open.
            If DatT = "Record(s) Updated" Then
                SetAllowences(True, False)
                AqarElecDataSetBindingSource.EndEdit()
            Else : MsgBox(DatT, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Function SqlStr(ByVal s As String) As String
        ' Doubles each single quote so the text stays inside its SQL literal, so O'Hara becomes
        ' O''Hara.
        Return Replace(s, "'", "''")
    End Function
    Private Sub BFind_Click(e As Object, n As EventArgs) Handles BFind.Click
        Try
            If BFind.Text = "&بحث" Then
                ' The browse list is limited to records of the WorkYear company.
                ShowBrowse("Select Aqar_ID,Malk_ID,Aqar_No,Aqar_Name,Unit_ID Aqar_Type from tbl_Aqar_Dtls Where Comp_ID=" & WorkYear, GetTasmeaAr, FindAqarT)
                If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                    ' The chosen ID is matched against Aqar_Id to move the form to that record.
                    Dim iRow As Integer = AqarElecDataSetBindingSource.Find("Aqar_Id", SelectedCustId)
                    AqarElecDataSetBindingSource.Position = iRow
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' This runs on PositionChanged, not on a key. Each time the current record changes, the four
    ''' amounts are reformatted to two decimal places and ChangeCase is applied from MoagrahCB.
    ''' </summary>
    Private Sub NumTx_KeyUp(e As Object, n As EventArgs) Handles AqarElecDataSetBindingSource.PositionChanged
        On Error Resume Next
        SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
        EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
        EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
        If MoagrahCB.Checked Then ChangeCase(True) Else ChangeCase(False)

    End Sub
    Private Sub Txt_KeyPress(e As Object, n As KeyPressEventArgs) Handles Me.KeyPress
        ' If ActiveControl is Nothing, the name lookup fails and is skipped silently.
        On Error Resume Next
        Select Case Me.ActiveControl.Name
            ' Only the four amount boxes are filtered through DigitsOnly. Every other control
            ' accepts keys unchanged.
            Case SomPricTx.Name, EgarPricTx.Name : DigitsOnly(n, "")
            Case VatTaxTx.Name, EgarNoTaxTx.Name : DigitsOnly(n, "")
        End Select
    End Sub
End Class
