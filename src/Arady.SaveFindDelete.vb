Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Management
Imports System.Math

Partial Public Class Arady
    Inherits System.Windows.Forms.Form

    Private ReadOnly QueryCl As New ClssQyery
    Private AqarNoArb As String
    Private ChekQry As String
    Private RunQerRslt As String
    Private TstRqm As String

    Private Sub BSav_Click(ByVal e As Object, ByVal n As System.EventArgs) Handles BSav.Click
        Try
            RunQerRslt = "1"
            If DatDP.Checked Then
                DatTx.Text = DatDP.Value.ToString(DateFmt)
            Else
                DatTx.Text = ""
            End If
            If Trim(AqarNoTx.Text).Length < 1 Then ShowMessage("1", False, False, My.Resources.flash.Error, Color.Blue) : AqarNoTx.Focus() : Exit Sub
            If Val(MalkIDTx.Text) = 0 Then ShowMessage("2", False, False, My.Resources.flash.Error, Color.Blue) : MalkBros.PerformClick() : Exit Sub
            If AqarNamATx.Text.Length < 4 Then ShowMessage("3", False, False, My.Resources.flash.Error, Color.Blue) : AqarNamATx.Focus() : Exit Sub
            If AqarNoTx.Text <> AqarNoArb Then

                QueryCl.Cmd.Parameters.Clear()
                QueryCl.Cmd.Parameters.AddWithValue("?", AqarNoTx.Text)
                If QueryCl.IntFn("Select Count(Aqar_Serial) From Aqar Where Aqar_Serial=? And Natlyat_ID=" & WorkYear, False) >= 1 Then
                    ShowMessage("4", False, False, My.Resources.flash.Error, Color.Blue) : Exit Sub
                End If
            End If

            If Val(AqarIDTx.Text) < 1 Then
                QueryCl.Cmd.Parameters.Clear()
                QueryCl.Cmd.Parameters.AddWithValue("?", AqarNoTx.Text)
                RunQerRslt = QueryCl.RunDml("Insert Into Qradat (Af_Natlyat_ID,Af_Malk,Af_Aqar_No) Values(" & Val(WorkYear) & "," & Val(MalkIDTx.Text) & ",?)", False)
                If RunQerRslt <> "Record(s) Updated" Then Exit Sub
                AqarIDTx.Text = QueryCl.IntFn("SELECT SCOPE_IDENTITY() FROM [Qradat] WHERE Af_Natlyat_ID=" & WorkYear & " AND Af_Aqar_No=?", False)
                QueryCl.Cmd.Parameters.Clear()
            End If
            ChekQry = "Update Aqar Set Malk_ID=" & Val(MalkIDTx.Text) & ",Natlyat_ID=" & Val(WorkYear) & ",User_ID=" & Val(DataModule.LoginUserNo) & ",Aqar_Serial=?,Aqar_Name=?,Sak_No=?,EgarDateH=?" &
                ",EgarDate=?,Aqar_Stat=?,Rkhst_Bna=?,Waghh=?,Som_Pric=" &
                ToDbl(SomPricTx.Text) & ",Egar_Pric=" & ToDbl(EgarPricTx.Text) & ",Vat_Taxe=" & ToDbl(VatTaxTx.Text) & ",Shmal_Tol=" & ToDbl(ShmalTolTx.Text) & ",Gnob_Tol=" & ToDbl(GnobTolTx.Text) & ",Shrq_Tol=" & ToDbl(ShrqTolTx.Text) & ",Grb_Tol=" & ToDbl(GrbTolTx.Text) & ",Mesah=" & ToDbl(MesahTx.Text) & ",MrafqeOkhra=?" &
                ",Khrabat=" & BoolToInt(KhrabaCB.Checked) & ",ElMaa=" & BoolToInt(MaaCB.Checked) & ",Asfilat=" & BoolToInt(AsfltCB.Checked) & ",Tasrif=" & BoolToInt(TasrifCB.Checked) & ",Location=?,Nots=?,Adres=?,Country_ID=" &
                Val(CountryCb.SelectedValue) & ",City_ID=" & Val(CityCb.SelectedValue) & " Where Aqar_ID=" & AqarIDTx.Text
            ' FormatDate gives the date in quotes; the parameter takes it without them.
            QueryCl.Cmd.Parameters.Clear()
            For Each Vlu As String In {AqarNoTx.Text, AqarNamATx.Text, SakNoTx.Text, Replace(FormatDate(DatTx.Text, "yyyy/MM/dd"), "'", ""), DatTx.Text, AqarStatCB.Text, RkhstBnaCB.Text, WaghhCB.Text, MrafqeOkhraTx.Text, LoctionTx.Text, NotsTx.Text, AdresATx.Text}
                QueryCl.Cmd.Parameters.AddWithValue("?", Vlu)
            Next
            If TstRqm <> AqarNamATx.Text And TstRqm.Length > 2 Then
                ChekQry &= " Update [SbkaDtil] SET Aqar_Name=? WHERE Aqar_Name=?" _
                    & " Update [Tard] SET Aqar_Name=? WHERE Aqar_Name=?" _
                    & " Update [Tmdu] SET Aqar_Name=? WHERE Aqar_Name=?" _
                    & " Update [InvVaues] SET Aqar_Name=? WHERE Aqar_Name=?" _
                    & " Update [FaradyatLog] SET Aqar_Name=? WHERE Aqar_Name=?"
                For Rnm = 1 To 5
                    QueryCl.Cmd.Parameters.AddWithValue("?", AqarNamATx.Text)
                    QueryCl.Cmd.Parameters.AddWithValue("?", TstRqm)
                Next

            End If
            RunQerRslt = QueryCl.RunDml(ChekQry, False)
            QueryCl.Cmd.Parameters.Clear()
            If RunQerRslt = "Record(s) Updated" Then
                VlusDs(True, False)
                AradyBindingSource.EndEdit()
            Else : MsgBox(RunQerRslt, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BFind_Click(ByVal e As Object, ByVal n As System.EventArgs) Handles BFind.Click
        Try
            If BFind.Text = "بحث (Ctrl+F)" Then
                ShowBrowse("Select Aqar_Serial,Aqar_Name from Aqar where Natlyat_ID=" & WorkYear, "Aqar_Serial", "Aqar_Name")
                If CustBros.DialogResult = DialogResult.OK Then
                    Dim GoPosaDt As Integer = AradyBindingSource.Find("Aqar_Serial", SelectedCustId)
                    AradyBindingSource.Position = GoPosaDt
                End If

            End If
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub NumbrOnlyTx(e As Object, n As EventArgs) Handles AradyBindingSource.PositionChanged
        On Error Resume Next
        'FormatNumber(number, NumDigitsAfterDecimal, IncludeLeadingDigit, UseParensForNegativeNumbers, GroupDigits)
        SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        If MoagrahCB.Checked Then SetAqdCaption(True) Else SetAqdCaption(False)
    End Sub

    Private Sub ClrTxt(e As Object, n As KeyPressEventArgs) Handles Me.KeyPress
        On Error Resume Next
        Select Case Me.ActiveControl.Name
            Case "AqarNoTx", "MesahTx"
                DigitsOnly(n, "")
            Case "SomPricTx", "EgarPricTx", "VatTaxTx", "EgarNoTaxTx", "ShmalTolTx", "GnobTolTx", "ShrqTolTx", "GrbTolTx"
                DigitsOnly(n, ".")
        End Select
    End Sub

    Private Sub BDelt_Click(ByVal e As Object, ByVal n As System.EventArgs) Handles BDelt.Click
        Try
            RunQerRslt = "1"
            ShowMessage("8" & AqarNamATx.Text, False, True, My.Resources.flash.DialogDlt, Color.Red)
            If DialogMsg.DialogResult = DialogResult.OK Then
                ChekQry = "Delete from Aqar Where Aqar_ID=" & AqarIDTx.Text & " Delete from Qradat Where Af_ID=" & AqarIDTx.Text & " Insert Into FaradyatLog(F_AqarNatlystID,F_User,F_AqarID,F_Dat,F_Log,F_AqarSerial,F_AqarName,F_Price) Values(" & WorkYear & "," & DataModule.LoginUserNo & "," & Val(AqarIDTx.Text) & ",'" & Now & "','" & Text & "',?,?,?)"
                QueryCl.Cmd.Parameters.Clear()
                QueryCl.Cmd.Parameters.AddWithValue("?", AqarNoTx.Text)
                QueryCl.Cmd.Parameters.AddWithValue("?", AqarNamATx.Text)
                QueryCl.Cmd.Parameters.AddWithValue("?", EgarPricTx.Text)
                RunQerRslt = QueryCl.RunDml(ChekQry, False)
                QueryCl.Cmd.Parameters.Clear()
                If RunQerRslt = "Record(s) Updated" Then
                    AradyBindingSource.RemoveCurrent()
                    If AradyBindingSource.Count = 0 Then BNew.PerformClick()
                Else
                    MsgBox(RunQerRslt, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
End Class
