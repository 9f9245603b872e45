Partial Public Class Arady
    Inherits Form

    Private ReadOnly QueryHelper As ClssQyery


    Private Sub BPrnt_Click(e As Object, n As EventArgs) Handles BPrnt.Click
        Try
            Common.aradyId = Common.NumVal(AqarIDTx.Text, 0)
            Common.RptHeadLine = StrTable.GetStr(272)
            Common.reportAradyAqar = Common.NumVal(MalkIDTx.Text, 0)
            Dim f As New AlbumAll
            f.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub SomPricTx_Validated(e As Object, n As EventArgs) Handles SomPricTx.Validated
        On Error Resume Next

        SomPricTx.Text = FormatNumber(Common.DblVal(SomPricTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
    End Sub


    Private Sub MalkNew_Click(e As Object, n As EventArgs) Handles MalkNew.Click
        Try
            Dim f As New Malak
            f.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub SomPricTx_TextChanged(e As Object, n As EventArgs) Handles SomPricTx.TextChanged
        Try
            If BSav.Enabled = False Then
                SomPricTx.Text = FormatNumber(Common.DblVal(SomPricTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            End If
        Catch ex As Exception
        End Try
    End Sub



    Private Sub BLoction_Click(e As Object, n As EventArgs) Handles BLoction.Click
        Common.gpsLocation(LoctionTx)
    End Sub

    Private Sub BLoction1_Click(e As Object, n As EventArgs) Handles BLoction1.Click
        Common.AddressLction(AdresATx, CityCb, CountryCb)
    End Sub

    Private Sub CountryCb_SelectionChangeCommitted(e As Object, n As EventArgs) Handles CountryCb.SelectionChangeCommitted
        Try
            Dim CounT As New Countries
            If CountryCb.SelectedValue = -1 Then
                CounT.ShowDialog()
                AradyDBDataSet.Countries.Rows.Clear()
                CountriesTableAdapter.Fill(Me.AradyDBDataSet.Countries)
                CountryCb.SelectedValue = CounT.LstBx(StrTable.GetStr(9600), CounT.CountriesBindingSource.Position).Value
            End If
            HitamatPath.Filter = StrTable.GetStr(179192) & CountryCb.SelectedValue & StrTable.GetStr(181456)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub CityCb_SelectionChangeCommitted(e As Object, n As EventArgs) Handles CityCb.SelectionChangeCommitted
        Try
            Dim Cit As New Cities
            If CityCb.SelectedValue = -1 Then
                Cit.CitiesBindingSource.Filter = StrTable.GetStr(181492) & CountryCb.SelectedValue
                Cit.ShowDialog()
                AradyDBDataSet.Cities.Rows.Clear()
                CitiesTableAdapter.Fill(Me.AradyDBDataSet.Cities)
                CityCb.SelectedValue = Cit.LstBx(StrTable.GetStr(9600), Cit.CitiesBindingSource.Position).Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MaaCB_CheckedChanged(e As Object, n As EventArgs) Handles MaaCB.CheckedChanged
        Try
            If MaaCB.Checked = True Then
                MaaCB.Text = StrTable.GetStr(184006)
            Else
                MaaCB.Text = StrTable.GetStr(183182)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub AsfltCB_CheckedChanged(e As Object, n As EventArgs) Handles AsfltCB.CheckedChanged
        Try
            If AsfltCB.Checked = True Then
                AsfltCB.Text = StrTable.GetStr(184006)
            Else
                AsfltCB.Text = StrTable.GetStr(183182)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TasrifCB_CheckedChanged(e As Object, n As EventArgs) Handles TasrifCB.CheckedChanged
        Try
            If TasrifCB.Checked = True Then
                TasrifCB.Text = StrTable.GetStr(184006)
            Else
                TasrifCB.Text = StrTable.GetStr(183182)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub LoadAradyData()
        AradyDBDataSet.Arady.Rows.Clear()
        AradyTableAdapter.SelectCommand.Connection = Common.Conn
        AradyTableAdapter.SelectCommand.CommandText = StrTable.GetStr(169264) & Common.QryFields(StrTable.GetStr(272)) & StrTable.GetStr(186326) & Common.CompanyId & idardy
        AradyTableAdapter.Fill(Me.AradyDBDataSet.Arady)
    End Sub
    Private Sub Arady_Load(e As Object, n As EventArgs)
        Try
            Me.CountriesTableAdapter.SelectCommand.Connection = Common.Conn
            Me.CitiesTableAdapter.SelectCommand.Connection = Common.Conn
            Me.CitiesTableAdapter.SelectCommand.CommandText = StrTable.GetStr(181600)
            Me.CountriesTableAdapter.SelectCommand.CommandText = StrTable.GetStr(181868)
            Me.CountriesTableAdapter.Fill(Me.AradyDBDataSet.Countries)
            Me.CitiesTableAdapter.Fill(Me.AradyDBDataSet.Cities)
            BNew.Enabled = False : BEdt.Enabled = False : BDelt.Enabled = False : BFind.Enabled = False : Tnql.Enabled = False : BPrnt.Enabled = False
            ViowRowLbl.Text = Common.ViewRowText(StrTable.GetStr(272))

            LoadAradyData()
            bindgDatGarid(True, False)
            If MoagrahCB.Checked Then : SetAqdCaption(True) : Else : SetAqdCaption(False)
            End If

            If AradyBindingSource.Count = 0 Then
                BNew.PerformClick()
            Else
                AradyBindingSource.Position = AradyBindingSource.Count
            End If

            TaxEgarLb.Text = StrTable.GetStr(186578) & Common.VatRate & StrTable.GetStr(186598)
            EgarNoTaxTx.Text = FormatNumber(Common.DblVal(EgarPricTx.Text) - Common.DblVal(VatTaxTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub


    Private Sub EgarPricTx_TextChanged(e As Object, n As EventArgs) Handles EgarPricTx.TextChanged
        Try
            If BSav.Enabled = False Then
                EgarPricTx.Text = FormatNumber(Common.DblVal(EgarPricTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                EgarNoTaxTx.Text = FormatNumber(Common.DblVal(EgarPricTx.Text) - Common.DblVal(VatTaxTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EgarPricTx_Validated(e As Object, n As EventArgs) Handles EgarPricTx.Validated
        On Error Resume Next
        EgarPricTx.Text = FormatNumber(Common.DblVal(EgarPricTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)


    End Sub

    Private Sub EgarNoTaxTx_TextChanged(e As Object, n As EventArgs) Handles EgarNoTaxTx.TextChanged
        Try
            If BSav.Enabled = False Then
                EgarNoTaxTx.Text = FormatNumber(Common.DblVal(EgarNoTaxTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            Else
                VatTaxTx.Text = FormatNumber(Common.DblVal(EgarNoTaxTx.Text * (Common.VatRate / 100)), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                EgarPricTx.Text = FormatNumber(Common.DblVal(EgarNoTaxTx.Text) + Common.DblVal(VatTaxTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EgarNoTaxTx_Validated(e As Object, n As EventArgs) Handles EgarNoTaxTx.Validated
        On Error Resume Next
        EgarNoTaxTx.Text = FormatNumber(Common.DblVal(EgarNoTaxTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

    End Sub

    Private Sub VatTaxTx_TextChanged(e As Object, n As EventArgs) Handles VatTaxTx.TextChanged
        Try
            If BSav.Enabled = False Then
                VatTaxTx.Text = FormatNumber(Common.DblVal(VatTaxTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            Else
                EgarPricTx.Text = FormatNumber(Common.DblVal(EgarNoTaxTx.Text) + Common.DblVal(VatTaxTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub VatTaxTx_Validated(e As Object, n As EventArgs) Handles VatTaxTx.Validated
        On Error Resume Next
        VatTaxTx.Text = FormatNumber(Common.DblVal(VatTaxTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

    End Sub
    Private Sub SetAqdCaption(ByVal typAqdHm As Boolean)
        On Error Resume Next
        Dim strAqd, strhm As String
        Select Case AqarStatCB.Text
            Case StrTable.GetStr(183522)
                If typAqdHm = True Then
                    strAqd = StrTable.GetStr(186606) : strhm = StrTable.GetStr(186632)
                Else
                    strAqd = StrTable.GetStr(186644) : strhm = StrTable.GetStr(186658)
                End If
            Case StrTable.GetStr(183540)
                If typAqdHm = True Then
                    strAqd = StrTable.GetStr(186678) : strhm = StrTable.GetStr(186700)
                Else
                    strAqd = StrTable.GetStr(176898) : strhm = StrTable.GetStr(186712)
                End If
            Case StrTable.GetStr(183554)
                If typAqdHm = True Then
                    strAqd = StrTable.GetStr(186732) : strhm = StrTable.GetStr(186758)
                Else
                    strAqd = StrTable.GetStr(186774) : strhm = StrTable.GetStr(186790)
                End If
        End Select
        AqdEgar.Text = strAqd : MoagrahCB.Text = strhm
        If typAqdHm = True Then
            RaqmTx.Text = StrTable.GetStr(183670) : MoagrahCB.BackColor = Color.PaleGreen
        Else
            RaqmTx.Text = "" : MoagrahCB.BackColor = Color.LightCoral
        End If
    End Sub
    Private Sub AqdEgar_Click(e As Object, n As EventArgs) Handles AqdEgar.Click
        Try
            Dim frmAkod As New Akod With {.AkodFiltr = StrTable.GetStr(186814) & AkdNoTx.Text & StrTable.GetStr(133862)}
            If MoagrahCB.Checked = False Then
                frmAkod.typidx = Common.TypeIndex(AqdEgar)
                frmAkod.typidx = Common.TypeIndex(AqdEgar)
                Common.AkodFromAqar = True
                frmAkod.AqarIdAkod = Common.NumVal(AqarIDTx.Text, 0)
                frmAkod.TypAkod = StrTable.GetStr(272)
                frmAkod.AqarNoAkod = AqarNoTx.Text
                frmAkod.AqarNamAkod = AqarNamATx.Text : frmAkod.AqarIdMultiAkod = frmAkod.TypAkod & frmAkod.AqarIdAkod & StrTable.GetStr(130114)
                frmAkod.MalkIdAkod = Common.NumVal(MalkIDTx.Text, 0)
                frmAkod.MalkNoAkod = MalkNoTx.Text
                frmAkod.MalkNamAkod = MalkNamATx.Text
                frmAkod.MultiAkod = 1
                frmAkod.VatTaxAkod = Common.DblVal(VatTaxTx.Text)
                frmAkod.PricEgarAkod = Common.DblVal(EgarPricTx.Text)
            End If
            frmAkod.ShowDialog()
            Dim txth As String = QueryHelper.TxtFn(StrTable.GetStr(186858) & Common.CompanyId & StrTable.GetStr(186952) & Common.NumVal(AqarIDTx.Text, 0) & StrTable.GetStr(187014), False)
            If Trim(txth).Length > 0 Then
                MoagrahCB.Checked = True : SetAqdCaption(True) : AkdNoTx.Text = txth
            Else
                MoagrahCB.Checked = False : SetAqdCaption(False) : AkdNoTx.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub


End Class
