Imports ZenmeRix.SharedClass
Imports ZenmeRix.clsStrings
Partial Public Class Mostodat
    Inherits Form

    Private ReadOnly WftI9KDZD1B As ClssQyery
    Private p1nI9LjwMrh As String
    Private DW8I9OXrkbs As String
    Private zGvI9R1vOpB As String
    Private M1vI9Grkli8 As String

    Private Sub add_New_Click(sender As Object, e As EventArgs) Handles BEdt.Click
        Try
            p1nI9LjwMrh = AqarNoTx.Text
            M1vI9Grkli8 = AqarNamATx.Text
            RecStatus(False, True)
            Add_New.Text = My.Resources.menadoob_1
            AqdEgar.Enabled = False
            If MoagrahCB.Checked Then MalkBros.Enabled = False
            If IsDate(DatTx.Text) Then DatDP.Checked = True Else DatDP.Checked = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TakeefCB_CheckedChanged(sender As Object, e As EventArgs) Handles TakeefCB.CheckedChanged
        Try
            If TakeefCB.Checked Then
                TakeefCB.Text = My.Resources.taamk
            Else
                TakeefCB.Text = My.Resources.Fark
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub Bebext_Click(sender As Object, e As EventArgs) Handles BExt.Click
        Try
            If BExt.Text = My.Resources.ElgaeSawaa Then
                CmntdBY.CancelEdit()
                RecStatus(True, False)
                If CmntdBY.Count = 0 Then Close()
            Else : Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub


    Private Sub ChnkRentStatus(sender As Object, n As KeyEventArgs)
        On Error Resume Next
        Select Case n.KeyCode
            Case Keys.Enter
                n.SuppressKeyPress = True
                SendKeys.Send("{tab}")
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


    Private Sub BSav_Click(sender As Object, e As EventArgs) Handles BSav.Click
        Try
            zGvI9R1vOpB = My.Resources.okeey
            If DatDP.Checked Then DatTx.Text = DatDP.Value.ToString(MyFormarsdat) Else DatTx.Text = ""
            If Trim(AqarNoTx.Text).Length < 1 Then MsgX(My.Resources.MndobBlank, False, False, , Color.Blue) : AqarNoTx.Focus() : Exit Sub
            If lG(MalkIDTx.Text) = 0 Then MsgX(My.Resources.adkhalAlmalek, False, False, , Color.Blue) : MalkBros.PerformClick() : Exit Sub
            If AqarNamATx.Text.Length < 4 Then MsgX(My.Resources.AqarNameE, False, False, , Color.Blue) : AqarNamATx.Focus() : Exit Sub

            If AqarNoTx.Text <> p1nI9LjwMrh Then If WftI9KDZD1B.IntFn(My.Resources.menAqardy & AqarNoTx.Text & My.Resources.LBranch & PcBranch, False) >= 1 Then MsgX(My.Resources.ExistMndobNo, False, False, , Color.Blue) : Exit Sub
            If lG(AqarIDTx.Text) < 1 Then
                zGvI9R1vOpB = WftI9KDZD1B.RunDml(My.Resources.delMostadTrans & lG(PcBranch) & My.Resources.LMalkID & lG(MalkIDTx.Text) & My.Resources.LAqarNO & AqarNoTx.Text & My.Resources.LAqardName, False)
                If zGvI9R1vOpB <> My.Resources.okeey Then Exit Sub
                AqarIDTx.Text = WftI9KDZD1B.IntFn(My.Resources.AddMandob & PcBranch & My.Resources.AddMandobNo & AqarNoTx.Text & My.Resources.AddMandobEnd, False)
            End If
            DW8I9OXrkbs = My.Resources.EdtMostadat & lG(MalkIDTx.Text) & My.Resources.lg2 & lG(PcBranch) & My.Resources.lg3 & lG(PcUser) & My.Resources.SetAqarNo & AqarNoTx.Text _
                     & My.Resources.SetAqarName & AqarNamATx.Text & My.Resources.setDT & SakNoTx.Text & My.Resources.Sakdate & FDate(DatTx.Text, SQLdataT) _
                     & My.Resources.comma & DatTx.Text & My.Resources.AqarStat & AqarStatCB.Text & My.Resources.Waghh & WaghhCB.Text & My.Resources.SomPric & NumVal(SomPricTx.Text) & My.Resources.EgarPrice & NumVal(EgarPricTx.Text) & My.Resources.VatTax & NumVal(VatTaxTx.Text) & My.Resources.ShmlTol & NumVal(ShmalTolTx.Text) & My.Resources.GnoobTol & NumVal(GnobTolTx.Text) & My.Resources.ShraqTol & NumVal(ShrqTolTx.Text) & My.Resources.GrbTol & NumVal(GrbTolTx.Text) & My.Resources.masahh & NumVal(MesahTx.Text)
            DW8I9OXrkbs = DW8I9OXrkbs & My.Resources.notes & NotsTx.Text & My.Resources.adress & AdresATx.Text & My.Resources.ResC & lG(CountryCb.SelectedValue) & My.Resources.Ahyia & lG(CityCb.SelectedValue) _
                             & My.Resources.gnsAgara & AqarAgeTx.Text & My.Resources.mqs_no & LoctionTx.Text & My.Resources.tashotyb & TashtebTypCB.Text & My.Resources.TakeefKahrba & BoolVal(TakeefCB.Checked) _
                             & My.Resources.ramAdad & lG(RomAddTx.Text) & My.Resources.ramHmm & lG(HamamatAddTx.Text) _
                             & My.Resources.garagetyp & AqarGhrdTX.Text & My.Resources.AqarID & AqarIDTx.Text

            If M1vI9Grkli8 <> AqarNamATx.Text And M1vI9Grkli8.Length > 2 Then DW8I9OXrkbs = DW8I9OXrkbs & My.Resources.childorderTransUpdate & AqarNamATx.Text & My.Resources.FromChildordTransColumnToUpdate & M1vI9Grkli8 & My.Resources.childordTrans2 & AqarNamATx.Text & My.Resources.FromChildordTransColumnToUpdate & M1vI9Grkli8 & My.Resources.childordTrans3 & AqarNamATx.Text & My.Resources.FromChildordTransColumnToUpdate & M1vI9Grkli8 & My.Resources.childordTrans4 & AqarNamATx.Text & My.Resources.FromChildordTransColumnToUpdate & M1vI9Grkli8 & My.Resources.childordTransupdate2 & AqarNamATx.Text & My.Resources.FromChildordTransColumnToUpdate & M1vI9Grkli8 & My.Resources.childordTransupdate3

            zGvI9R1vOpB = WftI9KDZD1B.RunDml(DW8I9OXrkbs, False)
            If zGvI9R1vOpB = My.Resources.okeey Then RecStatus(True, False) : CmntdBY.EndEdit() Else MsgBox(zGvI9R1vOpB, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub Findbutton_Click(sender As Object, e As EventArgs) Handles BFind.Click
        Try
            If BFind.Text = My.Resources.Bahtha Then
                FindInGridAqarINMostah(My.Resources.AqarNoinMostah & PcBranch, My.Resources.KhedmatbahtHa, My.Resources.bahthMaAqar)

                If MainAqar.CustBros.DialogResult = DialogResult.OK Then

                    Dim i As Integer = CmntdBY.Find(My.Resources.ID, gg7)
                    CmntdBY.Position = i
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TxtLeave(sender As Object, e As EventArgs)
        On Error Resume Next
        SomPricTx.Text = FormatNumber(NumVal(SomPricTx.Text), 2)
        EgarPricTx.Text = FormatNumber(NumVal(EgarPricTx.Text), 2)
        VatTaxTx.Text = FormatNumber(NumVal(VatTaxTx.Text), 2)
        EgarNoTaxTx.Text = FormatNumber(NumVal(EgarNoTaxTx.Text), 2)
        If MoagrahCB.Checked Then ret2zrb(True) Else ret2zrb(False)
    End Sub

    Private Sub PressEnterMostodtFrm(sender As Object, n As KeyPressEventArgs)
        On Error Resume Next
        Select Case Me.ActiveControl.Name
            Case My.Resources.SakNoT, My.Resources.SComgD : vIInt(n, "")
            Case My.Resources.SomPricN, My.Resources.EgarPriceN, My.Resources.VatTaxN, My.Resources.ShmlTolN, My.Resources.GnoobTolN, My.Resources.ShraqTolN, My.Resources.GrbTolN, My.Resources.msahh : vIInt(n, My.Resources.NumKeys)
        End Select
    End Sub
End Class
