Imports System.Resources

Partial Public Class Warsh
    Inherits System.Windows.Forms.Form

    Private ReadOnly DlE As ClssQyery
    Private Nm As String
    Private SqlTxt As String
    Private Rslt As String
    Private NameCust As String

    Private Sub BEdt_Click(e As Object, n As EventArgs) Handles BEdt.Click
        Try

            Nm = AqarNoTx.Text
            NameCust = AqarNamATx.Text
            tbuI95Vkv8c(False, True)
            Add_New.Text = GetStringResource(134414)
            AqdEgar.Enabled = False
            If MoagrahCB.Checked Then MalkBros.Enabled = False
            If IsDate(DatTx.Text) Then DatDP.Checked = True Else DatDP.Checked = False

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TakeefCB_CheckedChanged(e As Object, n As EventArgs) Handles TakeefCB.CheckedChanged
        Try
            If TakeefCB.Checked Then TakeefCB.Text = GetStringResource(184006) Else TakeefCB.Text = GetStringResource(183182)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BExt_Click(e As Object, n As EventArgs) Handles BExt.Click
        Try
            If BExt.Text = GetStringResource(132728) Then
                YIAayY7HJLq().CancelEdit()
                tbuI95Vkv8c(True, False)
                If YIAayY7HJLq().Count = 0 Then Me.Close()
            Else
                Me.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub Warsh_KeyDown(e As Object, n As KeyEventArgs)
        On Error Resume Next

        Select Case n.KeyCode
            Case Keys.Enter
                n.SuppressKeyPress = True
                SendKeys.Send(GetStringResource(132770))
            Case Keys.F2
                BNew.PerformClick()
            Case Keys.F3
                BEdt.PerformClick()
            Case Keys.F5
                BSav.PerformClick()
            Case Keys.F7
                BFind.PerformClick()
            Case Keys.F8
                BDelt.PerformClick()
            Case Keys.F9
                BPrnt.PerformClick()
            Case Keys.Escape
                BExt.PerformClick()
            Case Keys.Left
                MovNxt.PerformClick()
            Case Keys.Up
                MovLast.PerformClick()
            Case Keys.Right
                Movprv.PerformClick()
            Case Keys.Down
                MovFrst.PerformClick()
        End Select
    End Sub

    Private Sub BSav_Click(e As Object, n As EventArgs) Handles BSav.Click

        Try

            Rslt = GetStringResource(130146)
            If DatDP.Checked Then DatTx.Text = DatDP.Value.ToString(Module1.DefDateFormat) Else DatTx.Text = ""

            If Trim(AqarNoTx.Text).Length < 1 Then
                Module1.MsgShow(GetStringResource(184020), False, False, Ik9euk1VLTFsdKqwSJ.Dajg8cXjqtAQHnbFNw.xYrIRNQSbN(), Color.Blue)
                AqarNoTx.Focus() : Exit Sub
            ElseIf Module1.ToInt32(MalkIDTx.Text, 0) = 0 Then
                Module1.MsgShow(GetStringResource(184064), False, False, Ik9euk1VLTFsdKqwSJ.Dajg8cXjqtAQHnbFNw.xYrIRNQSbN(), Color.Blue)
                MalkBros.PerformClick() : Exit Sub
            ElseIf AqarNamATx.Text.Length < 4 Then
                Module1.MsgShow(GetStringResource(184110), False, False, Ik9euk1VLTFsdKqwSJ.Dajg8cXjqtAQHnbFNw.xYrIRNQSbN(), Color.Blue)
                AqarNamATx.Focus() : Exit Sub
            ElseIf AqarNoTx.Text <> Nm Then
                If Not (DlE.IntFn(GetStringResource(272036) & AqarNoTx.Text & GetStringResource(169704) & Module1.ByEIJ2G4YE5, False) < 1) Then
                    Module1.MsgShow(GetStringResource(184250), False, False, Ik9euk1VLTFsdKqwSJ.Dajg8cXjqtAQHnbFNw.xYrIRNQSbN(), Color.Blue) : Exit Sub
                End If
            End If
            If Module1.ToInt32(AqarIDTx.Text, 0) < 1 Then
                Rslt = DlE.RunDml(GetStringResource(272132) & Module1.ToInt32(Module1.ByEIJ2G4YE5, 0) & GetStringResource(130114) & Module1.ToInt32(MalkIDTx.Text, 0) & GetStringResource(130120) & AqarNoTx.Text & GetStringResource(130138), False)
                If Rslt <> GetStringResource(130146) Then Exit Sub
                AqarIDTx.Text = DlE.IntFn(GetStringResource(272244) & Module1.ByEIJ2G4YE5 & GetStringResource(184518) & AqarNoTx.Text & GetStringResource(133862), False)
            End If
            SqlTxt = GetStringResource(272340) & Module1.ToInt32(MalkIDTx.Text, 0) & GetStringResource(134510) & Module1.ToInt32(Module1.ByEIJ2G4YE5, 0) & GetStringResource(134540) & Module1.ToInt32(Module1.wUAIJBIUTeF, 0) & GetStringResource(184604) & AqarNoTx.Text & GetStringResource(150524) & AqarNamATx.Text & GetStringResource(184632) & SakNoTx.Text & GetStringResource(150638) & Module1.QDate(DatTx.Text, GetStringResource(142192)) & GetStringResource(150660) & DatTx.Text & GetStringResource(184660) & AqarStatCB.Text & GetStringResource(184728) & WaghhCB.Text & GetStringResource(184756) & Module1.QDbl(SomPricTx.Text) & GetStringResource(184786) & Module1.QDbl(EgarPricTx.Text) & GetStringResource(184818) & Module1.QDbl(VatTaxTx.Text) & GetStringResource(184842) & Module1.QDbl(ShmalTolTx.Text) & GetStringResource(180010) & Module1.QDbl(GnobTolTx.Text) & GetStringResource(180038) & Module1.QDbl(ShrqTolTx.Text) & GetStringResource(180066) & Module1.QDbl(GrbTolTx.Text) & GetStringResource(180092) & Module1.QDbl(MesahTx.Text) & GetStringResource(253524) & NotsTx.Text & GetStringResource(170364) & AdresATx.Text & GetStringResource(180154) & Module1.ToInt32(CountryCb.SelectedValue, 0) & GetStringResource(180188) & Module1.ToInt32(CityCb.SelectedValue, 0) & GetStringResource(253548) & AqarAgeTx.Text & GetStringResource(253578) & LoctionTx.Text & GetStringResource(270076) & TashtebTypCB.Text & GetStringResource(249818) & Module1.ODbToInt32(TakeefCB.Checked) & GetStringResource(270116) & Module1.ToInt32(RomAddTx.Text, 0) & GetStringResource(249932) & Module1.ToInt32(HamamatAddTx.Text, 0) & GetStringResource(253788) & AqarGhrdTX.Text & GetStringResource(250002) & AqarIDTx.Text

            If NameCust <> AqarNamATx.Text And NameCust.Length > 2 Then
                SqlTxt &= GetStringResource(185044) & AqarNamATx.Text & GetStringResource(185112) & NameCust & GetStringResource(185152) & AqarNamATx.Text & GetStringResource(185112) & NameCust & GetStringResource(185230) & AqarNamATx.Text & GetStringResource(185112) & NameCust & GetStringResource(185308) & AqarNamATx.Text & GetStringResource(185112) & NameCust & GetStringResource(185394) & AqarNamATx.Text & GetStringResource(185112) & NameCust & GetStringResource(185474)

            End If

            Rslt = DlE.RunDml(SqlTxt, False)
            If Rslt = GetStringResource(130146) Then
                tbuI95Vkv8c(True, False)
                YIAayY7HJLq().EndEdit()
            Else
                MsgBox(Rslt, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BFind_Click(e As Object, n As EventArgs) Handles BFind.Click
        Try

            If BFind.Text = GetStringResource(147018) Then
                Module1.Yh6ITS3cTP9(GetStringResource(272396) & Module1.ByEIJ2G4YE5, GetStringResource(185876), GetStringResource(154266))
                If CustBros.DialogResult = DialogResult.OK Then
                    Dim ind = YIAayY7HJLq().Find(GetStringResource(4758), Module1.gg7IJJ25XRh)
                    YIAayY7HJLq().Position = ind
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub FormatPrices(e As Object, n As EventArgs)
        On Error Resume Next
        Me.SomPricTx.Text = FormatNumber(Module1.QDbl(SomPricTx.Text), 2)
        Me.EgarPricTx.Text = FormatNumber(Module1.QDbl(EgarPricTx.Text), 2)
        Me.VatTaxTx.Text = FormatNumber(Module1.QDbl(VatTaxTx.Text), 2)
        Me.EgarNoTaxTx.Text = FormatNumber(Module1.QDbl(EgarNoTaxTx.Text), 2)

        If MoagrahCB.Checked Then H25IMcmhGvn(True) Else H25IMcmhGvn(False)
    End Sub

    Private Sub Warsh_KeyPress(e As Object, n As KeyPressEventArgs)
        On Error Resume Next
        Select Case ActiveControl.Name
            Case GetStringResource(183320), GetStringResource(185900)
                Module1.NumberOnly(n, "")
            Case GetStringResource(138378), GetStringResource(138470), GetStringResource(183474), GetStringResource(178792), GetStringResource(178774), GetStringResource(178812), GetStringResource(178836), GetStringResource(178858)
                Module1.NumberOnly(n, GetStringResource(134408))
        End Select
    End Sub

End Class
