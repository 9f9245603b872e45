Partial Public Class Vailge
    Inherits Form

    Private ReadOnly CustClss As ClssQyery
    Dim OldCode As String
    Dim ItmSqlTxt, RetTxt, CustSakText As String

    Private Sub BSav_Click(ByVal e As System.Object, ByVal n As System.EventArgs) Handles BSav.Click
        Try
            RetTxt = LangResStr(130146)
            If DatDP.Checked = True Then
                DatTx.Text = DatDP.Value.ToString(_RegDfString)
            Else
                DatTx.Text = ""
            End If
            If (Trim(AqarNoTx.Text)).Length < 1 Then
                MsginfoClr(LangResStr(184020), False, False, MsgImg, Color.Blue)
                AqarNoTx.Focus() : Exit Sub
            ElseIf LongFn(MalkIDTx.Text, 0) = 0 Then
                MsginfoClr(LangResStr(184064), False, False, MsgImg, Color.Blue)
                MalkBros.PerformClick() : Exit Sub
            ElseIf AqarNamATx.Text.Length < 4 Then
                MsginfoClr(LangResStr(184110), False, False, MsgImg, Color.Blue)
                AqarNamATx.Focus() : Exit Sub
            End If
            If AqarNoTx.Text <> OldCode Then
                If CustClss.IntFn(LangResStr(274292) + AqarNoTx.Text + LangResStr(169704) + CStr(StoreNowID), False
                                    ) < 1 Then
                Else
                    MsginfoClr(LangResStr(184250), False, False, MsgImg, Color.Blue)
                    Exit Sub
                End If
            End If

            If LongFn(AqarIDTx.Text, 0) < 1 Then ' اضافة سجل جديد
                RetTxt = CustClss.RunDml(LangResStr(274390) + CStr(LongFn(StoreNowID, 0)) +
                          LangResStr(130114) + CStr(LongFn(MalkIDTx.Text, 0)) +
                          LangResStr(130120) + AqarNoTx.Text + LangResStr(130138), False)
                If RetTxt <> LangResStr(130146) Then Exit Sub
                AqarIDTx.Text = CustClss.IntFn(LangResStr(274504) + CStr(StoreNowID) +
                          LangResStr(184518) + AqarNoTx.Text + LangResStr(133862), False)
            End If

            ' تحديث البيانات
            ItmSqlTxt = LangResStr(274602) + CStr(LongFn(MalkIDTx.Text, 0)) +
            LangResStr(134510) + CStr(LongFn(StoreNowID, 0)) +
            LangResStr(134540) + CStr(LongFn(wWashID, 0)) +
            LangResStr(184604) + AqarNoTx.Text +
                    LangResStr(150524) + AqarNamATx.Text +
                    LangResStr(184632) + SakNoTx.Text +
                    LangResStr(150638) + DateSql2(DatTx.Text, LangResStr(142192)) +
                    LangResStr(150660) + DatTx.Text +
                    LangResStr(184660) + AqarStatCB.Text +
                    LangResStr(184728) + WaghhCB.Text +
                    LangResStr(249780) + TashtebTypCB.Text +
                    LangResStr(264872) + AqarAgeTx.Text +
                    LangResStr(184756) + CStr(txtCurrFn(SomPricTx.Text)) +
                    LangResStr(184786) + CStr(txtCurrFn(EgarPricTx.Text)) +
                    LangResStr(184818) + CStr(txtCurrFn(VatTaxTx.Text)) +
                    LangResStr(184842) + CStr(txtCurrFn(ShmalTolTx.Text)) +
                    LangResStr(180010) + CStr(txtCurrFn(GnobTolTx.Text)) +
                    LangResStr(180038) + CStr(txtCurrFn(ShrqTolTx.Text)) +
                    LangResStr(180066) + CStr(txtCurrFn(GrbTolTx.Text)) +
                    LangResStr(180092) + CStr(txtCurrFn(MesahTx.Text)) +
                    LangResStr(262822) + CStr(LongFn(MagalsAddTx.Text, 0)) +
                    LangResStr(262854) + CStr(LongFn(NomAddTx.Text, 0)) +
                    LangResStr(262880) + CStr(LongFn(MaishaAddTx.Text, 0)) +
                    LangResStr(262912) + CStr(LongFn(MatabkhAddTx.Text, 0)) +
                    LangResStr(249932) + CStr(LongFn(HamamatAddTx.Text, 0)) +
                    LangResStr(262946) + CStr(LongFn(SharfatAddTx.Text, 0)) +
                    LangResStr(262980) + CStr(LongFn(GrafSumTx.Text, 0)) +
                    LangResStr(274660) + BaytTypCB.Text +
                    LangResStr(249818) + CStr(BoolTo01(TakeefCB.Checked)) +
                    LangResStr(274690) + CStr(BoolTo01(ScurtyRoomCB.Checked)) +
                    LangResStr(274724) + CStr(BoolTo01(KhadmRoomCB.Checked)) +
                    LangResStr(274756) + CStr(BoolTo01(BrkatSbahaCB.Checked)) +
                    LangResStr(274790) + CStr(BoolTo01(CarKrageCB.Checked)) +
                    LangResStr(265022) + CStr(BoolTo01(HadiqaCB.Checked)) +
                    LangResStr(180116) + LoctionTx.Text +
                    LangResStr(170494) + NotsTx.Text +
                    LangResStr(260928) + AqarGhrdTX.Text +
                    LangResStr(170364) + AdresATx.Text +
                    LangResStr(180154) + CStr(LongFn(CountryCb.SelectedValue, 0)) +
                    LangResStr(180188) + CStr(LongFn(CityCb.SelectedValue, 0)) +
                    LangResStr(185008) + AqarIDTx.Text
            If CustSakText <> AqarNamATx.Text And CustSakText.Length > 2 Then
                ItmSqlTxt &= LangResStr(185044) + AqarNamATx.Text +
                     LangResStr(185112) + CustSakText +
                     LangResStr(185152) + AqarNamATx.Text +
                     LangResStr(185112) + CustSakText +
                     LangResStr(185230) + AqarNamATx.Text +
                     LangResStr(185112) + CustSakText +
                     LangResStr(185308) + AqarNamATx.Text +
                     LangResStr(185112) + CustSakText +
                     LangResStr(185394) + AqarNamATx.Text +
                     LangResStr(185112) + CustSakText +
                     LangResStr(185474)
            End If

            RetTxt = CustClss.RunDml(ItmSqlTxt, False)
            If RetTxt = LangResStr(130146) Then
                ButtonEnabled(True, False)
                AqarBinding().EndEdit()
            Else
                MsgBox(RetTxt, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BFind_Click(ByVal e As System.Object, ByVal n As System.EventArgs) Handles BFind.Click
        Try
            If BFind.Text = LangResStr(147018) Then
                InputBoxPass(LangResStr(274820) + CStr(StoreNowID), LangResStr(185876), LangResStr(154266))
                If CustBros.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    Dim pos As Integer = AqarBinding().Find(LangResStr(4758), KeyJustDig)
                    AqarBinding().Position = pos
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TxtChnBalce(e As Object, n As EventArgs)
        On Error Resume Next
        SomPricTx.Text = FormatNumber(txtCurrFn(SomPricTx.Text), 2)
        EgarPricTx.Text = FormatNumber(txtCurrFn(EgarPricTx.Text), 2)
        If MoagrahCB.Checked = True Then
            CheckFe(True)
        Else
            CheckFe(False)
        End If
    End Sub

    Private Sub CustBtn_CrVaild(e As Object, n As KeyPressEventArgs)
        On Error Resume Next
        Select Case ActiveControl.Name
            Case LangResStr(185900), LangResStr(183320)
                VFileds(n, "")
            Case LangResStr(183474), LangResStr(138378), LangResStr(178812), LangResStr(178858),
                            LangResStr(178836), LangResStr(178792), LangResStr(178774), LangResStr(138470)
                VFileds(n, LangResStr(134408))
        End Select

    End Sub


End Class
