Partial Public Class Mathra
    Inherits Form

    '/////////////////Global Var \\\\\\\\\\\\\\\\\\
    ReadOnly dbsearch As ClssQyery
    Dim AqarNoFr, SQLUpd, DatT, AqarFr As String
    Private Sub KhrabaCB_CheckedChanged(e As Object, n As EventArgs) Handles KhrabaCB.CheckedChanged
        Try
            If KhrabaCB.Checked Then KhrabaCB.Text = KhrabaRdbTrue Else KhrabaCB.Text = KhrabaRdbFalse

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BExt_Click(e As Object, n As EventArgs) Handles BExt.Click
        Try
            If BExt.Text = ChnageMod Then
                GMalkBS.CancelEdit()
                ConForm(True, False)
                If GMalkBS.Count = 0 Then Me.Close()
            Else
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub Mathra_KeyDown(e As Object, n As KeyEventArgs)
        On Error Resume Next
        Select Case n.KeyCode
            Case Keys.Return : n.SuppressKeyPress = True : SendKeys.Send("{tab}")
            Case Keys.F2 : BNew.PerformClick()
            Case Keys.F3 : BEdt.PerformClick()
            Case Keys.F5 : BSav.PerformClick()
            Case Keys.F7 : BFind.PerformClick()
            Case Keys.F8 : BDelt.PerformClick()
            Case Keys.F9 : BPrnt.PerformClick()
            Case Keys.Escape : BExt.PerformClick()
            Case Keys.Left : MovNxt.PerformClick()
            Case Keys.Up : MovLast.PerformClick()
            Case Keys.Right : Movprv.PerformClick()
            Case Keys.Down : MovFrst.PerformClick()
        End Select
    End Sub
    Private Sub BSav_Click(e As Object, n As EventArgs) Handles BSav.Click
        Try
            DatT = NoRecordIns
            If DatDP.Checked Then DatTx.Text = DatDP.Value.ToString(FormatDt) Else DatTx.Text = ""
            If Trim(AqarNoTx.Text).Length < 1 Then ErMsg(AqarNotxt, False, False, lblError, Color.Blue) : AqarNoTx.Focus() : Exit Sub
            If IntVal(MalkIDTx.Text, 0) = 0 Then ErMsg(MalktxtN0, False, False, lblError, Color.Blue) : MalkBros.PerformClick() : Exit Sub
            If AqarNamATx.Text.Length < 4 Then ErMsg(AqarNamtxt, False, False, lblError, Color.Blue) : AqarNamATx.Focus() : Exit Sub
            If AqarNoTx.Text <> AqarNoFr Then If dbsearch.IntFn("SELECT Aqar_Id from Tbl_Aqar_Dtls where Aqar_No='" & SqlStr(AqarNoTx.Text) & "' AND Comp_ID=" & CompID, False) >= 1 Then ErMsg(AqarNoComp, False, False, lblError, Color.Blue) : Exit Sub


            If IntVal(AqarIDTx.Text, 0) < 1 Then
                DatT = dbsearch.RunDml("INSERT INTO Tbl_Aqar_Dtls (Comp_ID,DateAdd,Malk_ID,Aqar_No) VALUES('" & IntVal(CStr(CompID), 0) & "',Getdate(),'" & IntVal(MalkIDTx.Text, 0) & "','" & SqlStr(AqarNoTx.Text) & "')", False)
                If DatT <> NoRecordIns Then Exit Sub
                AqarIDTx.Text = CStr(dbsearch.IntFn("Select Aqar_Id from Tbl_Aqar_Dtls where Comp_ID=" & CompID & " AND Aqar_No='" & SqlStr(AqarNoTx.Text) & "'", False))
            End If


            SQLUpd = "UPDATE Tbl_Aqar_Dtls SET Malk_ID='" & IntVal(MalkIDTx.Text, 0) & "', Unit_ID='" & IntVal(CStr(CompID), 0) & "', User_ID='" & IntVal(CStr(UserID), 0) & "', Aqar_No='" & SqlStr(AqarNoTx.Text) & "', Aqar_Name='" & SqlStr(AqarNamATx.Text) & "', Akdnum_ID='" & SqlStr(SakNoTx.Text) & "',Date_Akd='" & DateConv(DatTx.Text, "") & "', "
            SQLUpd = SQLUpd & "Date_Akd_En='" & SqlStr(DatTx.Text) & "', Aqar_Stat='" & SqlStr(AqarStatCB.Text) & "', Aqar_Type='" & SqlStr(WaghhCB.Text) & "', Aqar_Age='" & SqlStr(AqarAgeTx.Text) & "', "
            SQLUpd = SQLUpd & "Som_price='" & DblVal(SomPricTx.Text) & "', "
            SQLUpd = SQLUpd & "Egar_price='" & DblVal(EgarPricTx.Text) & "', "
            SQLUpd = SQLUpd & "Tax_Val_Sur='" & DblVal(VatTaxTx.Text) & "', "
            SQLUpd = SQLUpd & "Man_Tol='" & DblVal(ShmalTolTx.Text) & "', "
            SQLUpd = SQLUpd & "Man_Ar_Tol='" & DblVal(GnobTolTx.Text) & "', "

            SQLUpd = SQLUpd & "Man_Sh_Tol='" & DblVal(ShrqTolTx.Text) & "', "
            SQLUpd = SQLUpd & "Man_Gr_Tol='" & DblVal(GrbTolTx.Text) & "', "
            SQLUpd = SQLUpd & "Aqar_Tol='" & DblVal(MesahTx.Text) & "', "

            SQLUpd = SQLUpd & "CntRom_ID='" & IntVal(RomAddTx.Text, 0) & "', "
            SQLUpd = SQLUpd & "CntHamam_ID='" & IntVal(HamamatAddTx.Text, 0) & "', "
            SQLUpd = SQLUpd & "Mrafq_Okhra='" & SqlStr(MrafqeOkhraTx.Text) & "', "
            SQLUpd = SQLUpd & "Khrba_Bl='" & BoolInt(KhrabaCB.Checked) & "', "
            SQLUpd = SQLUpd & "masb_Car='" & BoolInt(MaaBearCB.Checked) & "', "
            SQLUpd = SQLUpd & "Asnsear_Clnt='" & BoolInt(AsfltCB.Checked) & "', "
            SQLUpd = SQLUpd & "Msbh_yomia='" & BoolInt(MstodaCB.Checked) & "', "
            SQLUpd = SQLUpd & "Moshahra_Roma='" & BoolInt(MoashyRoomCB.Checked) & "', "

            SQLUpd = SQLUpd & "Location='" & SqlStr(LoctionTx.Text) & "', "
            SQLUpd = SQLUpd & "Note='" & SqlStr(NotsTx.Text) & "', "
            SQLUpd = SQLUpd & "Aqar_Gharad='" & SqlStr(AqarGhrdTX.Text) & "', "
            SQLUpd = SQLUpd & "Address='" & SqlStr(AdresATx.Text) & "', "
            SQLUpd = SQLUpd & "Country_ID='" & IntVal(CStr(CountryCb.SelectedValue), 0) & "', "
            SQLUpd = SQLUpd & "City_ID='" & IntVal(CStr(CityCb.SelectedValue), 0) & "' "
            SQLUpd = SQLUpd & " WHERE Aqar_Id=" & IntVal(AqarIDTx.Text, 0)

            If AqarNamATx.Text <> AqarFr And AqarFr.Length > 2 Then
                SQLUpd = SQLUpd & " IF NOT EXISTS(SELECT * FROM Tbl_Aqar_Dtls WHERE  Aqar_Name ='" & SqlStr(AqarNamATx.Text) & "' and Aqar_Name <> '" & SqlStr(AqarFr) &
                    "') BEGIN  UPDATE Tbl_Aqar_Dtls SET Aqar_Name='" & SqlStr(AqarNamATx.Text) & "' WHERE  Aqar_Name ='" & SqlStr(AqarFr) &
                    "' UPDATE Tbl_Aqar_Dtls_Sakn SET Aqar_Name='" & SqlStr(AqarNamATx.Text) & "' WHERE Aqar_Name ='" & SqlStr(AqarFr) &
                    "' UPDATE Tbl_Aqar_Dtls_Hsab SET Aqar_Name='" & SqlStr(AqarNamATx.Text) & "' WHERE  Aqar_Name ='" & SqlStr(AqarFr) &
                    "' UPDATE Tbl_Aqar_Map_Det SET Aqar_Name='" & SqlStr(AqarNamATx.Text) & "' WHERE  Aqar_Name ='" & SqlStr(AqarFr) & "' end"
            End If

            DatT = dbsearch.RunDml(SQLUpd, False)
            If DatT = NoRecordIns Then
                ConForm(True, False)
                GMalkBS.EndEdit()
            Else : MsgBox(DatT, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Function SqlStr(ByVal s As String) As String
        Return Replace(s, "'", "''")
    End Function
    Private Sub BFind_Click(e As Object, n As EventArgs) Handles BFind.Click
        Try
            If BFind.Text = FindTasks Then
                SearchData("Select Aqar_ID,Malk_ID,Aqar_No,Aqar_Name,Unit_ID Aqar_Type from tbl_Aqar_Dtls Where Comp_ID=" & CompID, GetTasmeaAr, FindAqarT)
                If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                    Dim iRow As Integer = GMalkBS.Find("Aqar_Id", IdToFind2)
                    GMalkBS.Position = iRow
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub NumTx_KeyUp(e As Object, n As EventArgs)
        On Error Resume Next
        SomPricTx.Text = FormatNumber(DblVal(SomPricTx.Text), 2)
        EgarPricTx.Text = FormatNumber(DblVal(EgarPricTx.Text), 2)
        VatTaxTx.Text = FormatNumber(DblVal(VatTaxTx.Text), 2)
        EgarNoTaxTx.Text = FormatNumber(DblVal(EgarNoTaxTx.Text), 2)
        If MoagrahCB.Checked Then SomToEgar(True) Else SomToEgar(False)

    End Sub
    Private Sub Txt_KeyPress(e As Object, n As KeyPressEventArgs)
        On Error Resume Next
        Select Case Me.ActiveControl.Name
            Case SomPricTx.Name, EgarPricTx.Name : KeyAndXnd(n, "")
            Case VatTaxTx.Name, EgarNoTaxTx.Name : KeyAndXnd(n, "")
        End Select
    End Sub
End Class
