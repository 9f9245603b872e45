Partial Public Class Amaer
    Inherits System.Windows.Forms.Form

    Private ReadOnly ClsSql As ClssQyery
    Dim AddSql As String
    Dim AddResult As String

    Private Sub BTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BFind.Click
        Try
            If BFind.Text = "رنا" Then
                DnyaStrCng.nBusAoct.FindCu("موظف:" & vbNewLine & DnyaStrCng.nBusAoct.UsrID, "عقـار", "مسـلسل")
                If My.Forms.CustBros.DialogResult = DialogResult.OK Then
                    Dim NxtPosi As Integer : NxtPosi = BndngSrc.Find("_Row", DnyaStrCng.nBusAoct.FndRowID)
                    BndngSrc.Position = NxtPosi
                End If
            End If
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try

    End Sub
    Private Sub InpNumb_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        On Error Resume Next
        SomPricTx.Text = FormatNumber(DnyaStrCng.nBusAoct.MntghlStrSngl(SomPricTx.Text), 2)
        EgarPricTx.Text = FormatNumber(DnyaStrCng.nBusAoct.MntghlStrSngl(EgarPricTx.Text), 2)
        VatTaxTx.Text = FormatNumber(DnyaStrCng.nBusAoct.MntghlStrSngl(VatTaxTx.Text), 2)
        EgarNoTaxTx.Text = FormatNumber(DnyaStrCng.nBusAoct.MntghlStrSngl(EgarNoTaxTx.Text), 2)
        If MoagrahCB.Checked Then ActRntLbTx(True) Else ActRntLbTx(False)
    End Sub
    Private Sub Input_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        On Error Resume Next
        Select Case ActiveControl.Name
            Case "AqarNamATx", "GllstAdress"
                DnyaStrCng.nBusAoct.NmrTxChngd(e, "") : Exit Sub
            Case "LoctionTx", "NoteAqar", "SohadTx", "AdresATx", "AqarIDTx", "BaladIdTx", "PadnidTx"
                DnyaStrCng.nBusAoct.NmrTxChngd(e, "A-Z,a-z,0-9,+,-,=,/,',*, ,@,#,!")
        End Select
    End Sub
    Private Sub BNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BDelt.Click
        Try
            AddResult = "إلغاء"
            DnyaStrCng.nBusAoct.GtCnfrmBox_msg("هل تريد حذف العقار: " & _
                                     AqarNamATx.Text, False, True, My.Resources.AlertImg, Color.Red)
            If My.Forms.DialogMsg.DialogResult = DialogResult.OK Then
                Dim FyTtlPlceMNex As Integer = ClsSql.IntFn("SELECT COUNT(Aqars.AqarID) FROM Aqars WHERE Aqars.AqarID=" & DnyaStrCng.nBusAoct.CllCmpny(AqarIDTx.Text, 0), False)
                Dim CardPlceMNex As Integer = ClsSql.IntFn("SELECT Count(Aqars.AqarID) FROM Aqars INNER JOIN Cards ON Aqars.AqarID = Cards.AqarID WHERE Aqars.AqarID=" & DnyaStrCng.nBusAoct.CllCmpny(AqarIDTx.Text, 0), False)
                Dim ForActsPlceMNex As Integer = ClsSql.IntFn("SELECT Count(Aqars.AqarID) FROM Aqars INNER JOIN ForActs ON Aqars.AqarID = ForActs.AqarID WHERE Aqars.AqarID=" & DnyaStrCng.nBusAoct.CllCmpny(AqarIDTx.Text, 0), False)
                If FyTtlPlceMNex + CardPlceMNex + ForActsPlceMNex > 0 Then
                    Dim FyTtlPlceMNexMsgBxs, CardPlceMNexMsgBxs, ForActsPlceMNexMsgBxs As String
                    If FyTtlPlceMNex > 0 Then FyTtlPlceMNexMsgBxs = "العقد" + CStr(FyTtlPlceMNex) Else FyTtlPlceMNexMsgBxs = ""
                    If CardPlceMNex > 0 Then CardPlceMNexMsgBxs = "الصيانة" + CStr(CardPlceMNex) Else CardPlceMNexMsgBxs = ""
                    If ForActsPlceMNex > 0 Then ForActsPlceMNexMsgBxs = "مراسلة" + CStr(ForActsPlceMNex) Else ForActsPlceMNexMsgBxs = ""
                    DnyaStrCng.nBusAoct.GtCnfrmBox_msg("هذا العقار يحتوي علي " & FyTtlPlceMNexMsgBxs & CardPlceMNexMsgBxs & _
                                           ForActsPlceMNexMsgBxs, False, False, My.Resources.AlertImg, Color.Red)
                    Exit Sub
                Else
                    AddSql = "" & DnyaStrCng.nBusAoct.CllCmpny(AqarIDTx.Text, 0) & "" & DnyaStrCng.nBusAoct.CllCmpny(AqarIDTx.Text, 0) & _
                             "" & DnyaStrCng.nBusAoct.UsrID & "" & DnyaStrCng.nBusAoct.UsrGrpID & _
                             "" & DnyaStrCng.nBusAoct.CllCmpny(AqarIDTx.Text, 0) & "" & Now & _
                             "" & Text.Replace("'", "''") & "" & AqarNoTx.Text.Replace("'", "''") & _
                             "" & AqarNamATx.Text.Replace("'", "''") & "" & EgarPricTx.Text.Replace("'", "''") & ""
                    AddResult = ClsSql.RunDml(AddSql, False)
                End If


            End If
            If AddResult = "إلغاء" Then
                BndngSrc.RemoveCurrent()
                If BndngSrc.Count = 0 Then BNew.PerformClick()
            Else
                MsgBox(AddResult, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub BPics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BPrnt.Click
        Try
            DnyaStrCng.nBusAoct.PnGllry_IdnNam = DnyaStrCng.nBusAoct.CllCmpny(AqarIDTx.Text, 0)
            DnyaStrCng.nBusAoct.PnGllry_PgeFirst = "عقارات"
            DnyaStrCng.nBusAoct.PnGllry_PgeSecont = DnyaStrCng.nBusAoct.CllCmpny(MalkIDTx.Text, 0)
            Dim AlbmAl As New AlbumAll
            AlbmAl.ShowDialog()
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub


    Private Sub SomPricTx_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SomPricTx.Validated
        On Error Resume Next
        SomPricTx.Text = FormatNumber(DnyaStrCng.nBusAoct.MntghlStrSngl(SomPricTx.Text), 2)
    End Sub
    Private Sub ColbMalakBTn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MalkNew.Click
        Try
            Dim Malk As New Malak
            Malk.ShowDialog()
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub SomPricTx_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles SomPricTx.TextChanged
        Try
            If BSav.Enabled = False Then SomPricTx.Text = FormatNumber(DnyaStrCng.nBusAoct.MntghlStrSngl(SomPricTx.Text), 2)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub LocationBTn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BLoction.Click
        DnyaStrCng.nBusAoct.LcTnBTn_Clck(LoctionTx)
    End Sub

    Private Sub LocationBTn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BLoction1.Click
        DnyaStrCng.nBusAoct.AdrsBTn_Clck(AdresATx, CityCb, CountryCb)
    End Sub
    Private Sub NewCountryBTn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountryCb.SelectionChangeCommitted
        Try
            Dim Counrty As New Countries
            If CountryCb.SelectedValue = -1 Then
                Counrty.ShowDialog()
                SedAqarsDta.Countries.Rows.Clear()
                Me.CountriesTbTbleAdapter.Fill(Me.SedAqarsDta.Countries)
                CountryCb.SelectedValue = Counrty.LstBx("", Counrty.BndngSrc.Position).Value
            End If
            CountriesBndngSrc.Filter = "AqarID=" & CountryCb.SelectedValue & " AND PgeNo=9"
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub
    Private Sub NewCityBTn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CityCb.SelectionChangeCommitted
        Try
            Dim PelsNew As New Cities
            If CityCb.SelectedValue = -1 Then
                PelsNew.BndngSrc.Filter = "Countries.CountriesID=" & CountryCb.SelectedValue
                PelsNew.ShowDialog()
                SedAqarsDta.Cities.Rows.Clear()
                Me.CitiesTbTbleAdapter.Fill(Me.SedAqarsDta.Cities)
                CityCb.SelectedValue = PelsNew.LstBx("", PelsNew.BndngSrc.Position).Value
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub EgarPricTx_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles EgarPricTx.TextChanged
        Try
            If BSav.Enabled = False Then
                EgarPricTx.Text = FormatNumber(DnyaStrCng.nBusAoct.MntghlStrSngl(EgarPricTx.Text), 2)
                EgarNoTaxTx.Text = FormatNumber(DnyaStrCng.nBusAoct.MntghlStrSngl(EgarPricTx.Text) - DnyaStrCng.nBusAoct.MntghlStrSngl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EgarPricTx_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles EgarPricTx.Validated
        On Error Resume Next
        EgarPricTx.Text = FormatNumber(DnyaStrCng.nBusAoct.MntghlStrSngl(EgarPricTx.Text), 2)
    End Sub
    Private Sub EgarNoTaxTx_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles EgarNoTaxTx.TextChanged
        Try
            If BSav.Enabled = False Then
                EgarNoTaxTx.Text = FormatNumber(DnyaStrCng.nBusAoct.MntghlStrSngl(EgarNoTaxTx.Text), 2)
            Else
                VatTaxTx.Text = FormatNumber(DnyaStrCng.nBusAoct.MntghlStrSngl(CStr(CDbl(EgarNoTaxTx.Text) * (DnyaStrCng.nBusAoct.VatRate / 100))), 2)
                EgarPricTx.Text = FormatNumber(DnyaStrCng.nBusAoct.MntghlStrSngl(EgarNoTaxTx.Text) + DnyaStrCng.nBusAoct.MntghlStrSngl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub EgarNoTaxTx_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles EgarNoTaxTx.Validated
        On Error Resume Next
        EgarNoTaxTx.Text = FormatNumber(DnyaStrCng.nBusAoct.MntghlStrSngl(EgarNoTaxTx.Text), 2)
    End Sub

    Private Sub VatTaxTx_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles VatTaxTx.TextChanged
        Try
            If BSav.Enabled = False Then
                VatTaxTx.Text = FormatNumber(DnyaStrCng.nBusAoct.MntghlStrSngl(VatTaxTx.Text), 2)
            Else
                EgarPricTx.Text = FormatNumber(DnyaStrCng.nBusAoct.MntghlStrSngl(EgarNoTaxTx.Text) + DnyaStrCng.nBusAoct.MntghlStrSngl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub VatTaxTx_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles VatTaxTx.Validated
        On Error Resume Next
        VatTaxTx.Text = FormatNumber(DnyaStrCng.nBusAoct.MntghlStrSngl(VatTaxTx.Text), 2)
    End Sub
End Class
