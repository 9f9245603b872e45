Partial Public Class Arady
    Inherits Form

    Private ReadOnly QueryHelper As New ClssQyery


    Private Sub BPrnt_Click(e As Object, n As EventArgs) Handles BPrnt.Click
        Try
            ItemID = ToInt(AqarIDTx.Text, 0)
            TypID = StrTable.GetStr(272)
            MalkID = ToInt(MalkIDTx.Text, 0)
            Dim f As New AlbumAll
            f.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub SomPricTx_Validated(e As Object, n As EventArgs) Handles SomPricTx.Validated
        On Error Resume Next

        SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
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
                SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            End If
        Catch ex As Exception
        End Try
    End Sub



    Private Sub BLoction_Click(e As Object, n As EventArgs) Handles BLoction.Click
        SelectMapLocation(LoctionTx)
    End Sub

    Private Sub BLoction1_Click(e As Object, n As EventArgs) Handles BLoction1.Click
        OpenMap(AdresATx, CityCb, CountryCb)
    End Sub

    Private Sub CountryCb_SelectionChangeCommitted(e As Object, n As EventArgs) Handles CountryCb.SelectionChangeCommitted
        Try
            Dim CounT As New Countries
            If CountryCb.SelectedValue = -1 Then
                CounT.ShowDialog()
                ZenmeRixDataSet.Countries.Rows.Clear()
                OleDbDataAdapter2.Fill(ZenmeRixDataSet.Countries)
                CountryCb.SelectedValue = CounT.LstBx(StrTable.GetStr(9600), CounT.FormBS.Position).Value
            End If
            CityBindingSource.Filter = StrTable.GetStr(179192) & CountryCb.SelectedValue & StrTable.GetStr(181456)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub CityCb_SelectionChangeCommitted(e As Object, n As EventArgs) Handles CityCb.SelectionChangeCommitted
        Try
            Dim Cit As New Cities
            If CityCb.SelectedValue = -1 Then
                Cit.FormBS.Filter = StrTable.GetStr(181492) & CountryCb.SelectedValue
                Cit.ShowDialog()
                ZenmeRixDataSet.Cities.Rows.Clear()
                OleDbDataAdapter3.Fill(ZenmeRixDataSet.Cities)
                CityCb.SelectedValue = Cit.LstBx(StrTable.GetStr(9600), Cit.FormBS.Position).Value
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
        ZenmeRixDataSet.Arady.Rows.Clear()
        OleDbDataAdapter1.SelectCommand.Connection = Conn
        OleDbDataAdapter1.SelectCommand.CommandText = StrTable.GetStr(169264) & PrintSelect(StrTable.GetStr(272)) & StrTable.GetStr(186326) & WorkYear & idardy
        OleDbDataAdapter1.Fill(ZenmeRixDataSet.Arady)
    End Sub
    Private Sub Arady_Load(e As Object, n As EventArgs) Handles MyBase.Load
        Try
            OleDbDataAdapter2.SelectCommand.Connection = Conn
            OleDbDataAdapter3.SelectCommand.Connection = Conn
            OleDbDataAdapter3.SelectCommand.CommandText = StrTable.GetStr(181600)
            OleDbDataAdapter2.SelectCommand.CommandText = StrTable.GetStr(181868)
            OleDbDataAdapter2.Fill(ZenmeRixDataSet.Countries)
            OleDbDataAdapter3.Fill(ZenmeRixDataSet.Cities)
            BNew.Enabled = False : BEdt.Enabled = False : BDelt.Enabled = False : BFind.Enabled = False : Tnql.Enabled = False : BPrnt.Enabled = False
            ViowRowLbl.Text = PrintValue(StrTable.GetStr(272))

            LoadAradyData()
            VlusDs(True, False)
            If MoagrahCB.Checked Then : SetAqdCaption(True) : Else : SetAqdCaption(False)
            End If

            If AradyBindingSource.Count = 0 Then
                BNew.PerformClick()
            Else
                AradyBindingSource.Position = AradyBindingSource.Count
            End If

            TaxEgarLb.Text = StrTable.GetStr(186578) & VatPercent & StrTable.GetStr(186598)
            EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarPricTx.Text) - ToDbl(VatTaxTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub


    Private Sub EgarPricTx_TextChanged(e As Object, n As EventArgs) Handles EgarPricTx.TextChanged
        Try
            If BSav.Enabled = False Then
                EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarPricTx.Text) - ToDbl(VatTaxTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EgarPricTx_Validated(e As Object, n As EventArgs) Handles EgarPricTx.Validated
        On Error Resume Next
        EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)


    End Sub

    Private Sub EgarNoTaxTx_TextChanged(e As Object, n As EventArgs) Handles EgarNoTaxTx.TextChanged
        Try
            If BSav.Enabled = False Then
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            Else
                VatTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text * (VatPercent / 100)), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                EgarPricTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EgarNoTaxTx_Validated(e As Object, n As EventArgs) Handles EgarNoTaxTx.Validated
        On Error Resume Next
        EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

    End Sub

    Private Sub VatTaxTx_TextChanged(e As Object, n As EventArgs) Handles VatTaxTx.TextChanged
        Try
            If BSav.Enabled = False Then
                VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            Else
                EgarPricTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub VatTaxTx_Validated(e As Object, n As EventArgs) Handles VatTaxTx.Validated
        On Error Resume Next
        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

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
                frmAkod.typidx = CalendarIndex(AqdEgar)
                frmAkod.typidx = CalendarIndex(AqdEgar)
                PresetAkod = True
                frmAkod.AqarIdAkod = ToInt(AqarIDTx.Text, 0)
                frmAkod.TypAkod = StrTable.GetStr(272)
                frmAkod.AqarNoAkod = AqarNoTx.Text
                frmAkod.AqarNamAkod = AqarNamATx.Text : frmAkod.AqarIdMultiAkod = frmAkod.TypAkod & frmAkod.AqarIdAkod & StrTable.GetStr(130114)
                frmAkod.MalkIdAkod = ToInt(MalkIDTx.Text, 0)
                frmAkod.MalkNoAkod = MalkNoTx.Text
                frmAkod.MalkNamAkod = MalkNamATx.Text
                frmAkod.MultiAkod = 1
                frmAkod.VatTaxAkod = ToDbl(VatTaxTx.Text)
                frmAkod.PricEgarAkod = ToDbl(EgarPricTx.Text)
            End If
            frmAkod.ShowDialog()
            frmAkod.Dispose()
            Dim txth As String = QueryHelper.TxtFn(StrTable.GetStr(186858) & WorkYear & StrTable.GetStr(186952) & ToInt(AqarIDTx.Text, 0) & StrTable.GetStr(187014), False)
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
