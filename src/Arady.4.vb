Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Management
Imports System.Math

Partial Public Class Arady
    Inherits System.Windows.Forms.Form

    Private ReadOnly QueryCl As ClssQyery
    Private AqarNoArb As String
    Private ChekQry As String
    Private RunQerRslt As String
    Private TstRqm As String

    Private Sub BSav_Click(ByVal e As Object, ByVal n As System.EventArgs) Handles BSav.Click
        Try
            RunQerRslt = "1"
            If DatDP.Checked Then
                DatTx.Text = DatDP.Value.ToString(kDtSt)
            Else
                DatTx.Text = ""
            End If
            If Trim(AqarNoTx.Text).Length < 1 Then NotifEr("1", False, False, My.Resources.flash.Error, Color.Blue) : AqarNoTx.Focus() : Exit Sub
            If Val(MalkIDTx.Text) = 0 Then NotifEr("2", False, False, My.Resources.flash.Error, Color.Blue) : MalkBros.PerformClick() : Exit Sub
            If AqarNamATx.Text.Length < 4 Then NotifEr("3", False, False, My.Resources.flash.Error, Color.Blue) : AqarNamATx.Focus() : Exit Sub
            If AqarNoTx.Text <> AqarNoArb Then

                If QueryCl.IntFn("Select Count(Aqar_Serial) From Aqar Where Aqar_Serial=" & AqarNoTx.Text & " And Natlyat_ID=" & NtlytID, False) >= 1 Then
                    NotifEr("4", False, False, My.Resources.flash.Error, Color.Blue) : Exit Sub
                End If
            End If

            If Val(AqarIDTx.Text) < 1 Then
                RunQerRslt = QueryCl.RunDml("Insert Into Qradat (Af_Natlyat_ID,Af_Malk,Af_Aqar_No) Values(" & Val(NtlytID) & "," & Val(MalkIDTx.Text) & ",'" & AqarNoTx.Text & "')", False)
                If RunQerRslt <> "1" Then Exit Sub
                AqarIDTx.Text = QueryCl.IntFn("SELECT SCOPE_IDENTITY() FROM [Qradat] WHERE Af_Natlyat_ID=" & NtlytID & " AND Af_Aqar_No='" & AqarNoTx.Text & "'", False)
            End If
            ChekQry = "Update Aqar Set Malk_ID=" & Val(MalkIDTx.Text) & ",Natlyat_ID=" & Val(NtlytID) & ",User_ID=" & Val(UsrID) & ",Aqar_Serial=" & AqarNoTx.Text & ",Aqar_Name=N'" & AqarNamATx.Text & "',Sak_No=N'" & SakNoTx.Text & "',EgarDateH=N'" &
                DatConv(DatTx.Text, "yyyy/MM/dd") & "',EgarDate=N'" & DatTx.Text & "',Aqar_Stat=N'" & AqarStatCB.Text & "',Rkhst_Bna=N'" & RkhstBnaCB.Text & "',Waghh=N'" & WaghhCB.Text & "',Som_Pric=" &
                RvrsNm(SomPricTx.Text) & ",Egar_Pric=" & RvrsNm(EgarPricTx.Text) & ",Vat_Taxe=" & RvrsNm(VatTaxTx.Text) & ",Shmal_Tol=" & RvrsNm(ShmalTolTx.Text) & ",Gnob_Tol=" & RvrsNm(GnobTolTx.Text) & ",Shrq_Tol=" & RvrsNm(ShrqTolTx.Text) & ",Grb_Tol=" & RvrsNm(GrbTolTx.Text) & ",Mesah=" & RvrsNm(MesahTx.Text) & ",MrafqeOkhra=N'" &
                MrafqeOkhraTx.Text & "',Khrabat=" & NumStr(KhrabaCB.Checked) & ",ElMaa=" & NumStr(MaaCB.Checked) & ",Asfilat=" & NumStr(AsfltCB.Checked) & ",Tasrif=" & NumStr(TasrifCB.Checked) & ",Location=N'" & LoctionTx.Text & "',Nots=N'" & NotsTx.Text & "',Adres=N'" & AdresATx.Text & "',Country_ID=" &
                Val(CountryCb.SelectedValue) & ",City_ID=" & Val(CityCb.SelectedValue) & " Where Aqar_ID=" & AqarIDTx.Text
            If TstRqm <> AqarNamATx.Text And TstRqm.Length > 2 Then
                ChekQry &= " Update [SbkaDtil] SET Aqar_Name=N'" & AqarNamATx.Text & "' WHERE Aqar_Name=N'" & TstRqm _
                    & "' Update [Tard] SET Aqar_Name=N'" & AqarNamATx.Text & "' WHERE Aqar_Name=N'" & TstRqm _
                    & "' Update [Tmdu] SET Aqar_Name=N'" & AqarNamATx.Text & "' WHERE Aqar_Name=N'" & TstRqm _
                    & "' Update [InvVaues] SET Aqar_Name=N'" & AqarNamATx.Text & "' WHERE Aqar_Name=N'" & TstRqm _
                    & "' Update [FaradyatLog] SET Aqar_Name=N'" & AqarNamATx.Text & "' WHERE Aqar_Name=N'" & TstRqm & "'"

            End If
            RunQerRslt = QueryCl.RunDml(ChekQry, False)
            If RunQerRslt = "1" Then
                NrmlCust(True, False)
                AraBind.EndEdit()
            Else : MsgBox(RunQerRslt, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BFind_Click(ByVal e As Object, ByVal n As System.EventArgs) Handles BFind.Click
        Try
            If BFind.Text = "Find" Then
                DoShearch("Select Aqar_Serial,Aqar_Name from Aqar where Natlyat_ID=" & NtlytID, "Aqar_Serial", "Aqar_Name")
                If CustBros.DialogResult = DialogResult.OK Then
                    Dim GoPosaDt As Integer = AraBind.Find("Aqar_Serial", gSelVlID)
                    AraBind.Position = GoPosaDt
                End If

            End If
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub NumbrOnlyTx(e As Object, n As EventArgs)
        On Error Resume Next
        'FormatNumber(number, NumDigitsAfterDecimal, IncludeLeadingDigit, UseParensForNegativeNumbers, GroupDigits)
        SomPricTx.Text = FormatNumber(RvrsNm(SomPricTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        EgarPricTx.Text = FormatNumber(RvrsNm(EgarPricTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        VatTaxTx.Text = FormatNumber(RvrsNm(VatTaxTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        EgarNoTaxTx.Text = FormatNumber(RvrsNm(EgarNoTaxTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        If MoagrahCB.Checked Then AquarEnbl(True) Else AquarEnbl(False)
    End Sub

    Private Sub ClrTxt(e As Object, n As KeyPressEventArgs)
        On Error Resume Next
        Select Case Me.ActiveControl.Name
            Case "AqarNoTx", "MesahTx"
                NumOnly(n, "")
            Case "SomPricTx", "EgarPricTx", "VatTaxTx", "EgarNoTaxTx", "ShmalTolTx", "GnobTolTx", "ShrqTolTx", "GrbTolTx"
                NumOnly(n, ".")
        End Select
    End Sub

    Private Sub BDelt_Click(ByVal e As Object, ByVal n As System.EventArgs) Handles BDelt.Click
        Try
            RunQerRslt = "1"
            NotifEr("8" & AqarNamATx.Text, False, True, My.Resources.flash.DialogDlt, Color.Red)
            If DialogMsg.DialogResult = DialogResult.OK Then
                ChekQry = "Delete from Aqar Where Aqar_ID=" & AqarIDTx.Text & " Delete from Qradat Where Af_ID=" & AqarIDTx.Text & " Insert Into FaradyatLog(F_AqarNatlystID,F_User,F_AqarID,F_Dat,F_Log,F_AqarSerial,F_AqarName,F_Price) Values(" & NtlytID & "," & UsrID & "," & Val(AqarIDTx.Text) & ",'" & Now & "','" & Text & "','" & AqarNoTx.Text & "',N'" & AqarNamATx.Text & "',N'" & EgarPricTx.Text & "')"
                RunQerRslt = QueryCl.RunDml(ChekQry, False)
                If RunQerRslt = "1" Then
                    AraBind.RemoveCurrent()
                    If AraBind.Count = 0 Then BNew.PerformClick()
                Else
                    MsgBox(RunQerRslt, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
End Class
