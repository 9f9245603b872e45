Partial Public Class Mostodat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles deleting, printing, price formatting and VAT arithmetic, country and city lookups,
    ''' contract linking and grid reloads for the property form. The price handlers depend on
    ''' BSav.Enabled. In browse mode (BSav disabled) they only reformat to two decimals. In edit
    ''' mode, changing the net rent recalculates VAT and gross, and changing VAT recalculates gross.
    ''' MoagrahTxIaf sets the contract button and rented checkbox captions from AqarStatCB and the
    ''' rented flag. AqdEgar_Click re-queries the contract number after its dialog to set that flag.
    ''' The TSM menu items pass a row count to TxNIaf, which stores it and refills the grid.
    ''' </summary>
    Private ReadOnly QueryCls As New ClssQyery
    Private InsSqlTx, MsgTx As String

    Private Sub BDelt_Click(ByVal e As Object, ByVal n As EventArgs) Handles BDelt.Click
        Try
            ' MsgTx is seeded with the same text used at the comparison below. RunDml's result
            ' must equal it for the delete to count as done.
            MsgTx = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146)
            ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(255468) & AqarNamATx.Text, False, True, My.Resources.MsgError, System.Drawing.Color.Red)
            If DialogMsg.DialogResult = DialogResult.OK Then
                ' The ID is converted with ToInt. The number, name and price texts have single
                ' quotes doubled so they fit inside quoted SQL literals. Branch, user, time and
                ' the form caption are also written into the statement.
                InsSqlTx = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(185980) & ToInt(AqarIDTx.Text, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(270574) & ToInt(AqarIDTx.Text, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186156) & BranchId & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130114) & DataModule.LoginUserNo & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130114) & ToInt(AqarIDTx.Text, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130120) & Now & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130128) & Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130128) & Replace(AqarNoTx.Text, "'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(129074) & Replace(AqarNamATx.Text, "'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(129074) & Replace(EgarPricTx.Text, "'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(180774)
                MsgTx = QueryCls.RunDml(InsSqlTx, False)
                If MsgTx = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146) Then
                    ' The bound row is removed only after the database reports success. If that
                    ' empties the list, BNew starts a fresh record.
                    MftyhBindingSource.RemoveCurrent()
                    If MftyhBindingSource.Count = 0 Then BNew.PerformClick()
                Else
                    MsgBox(MsgTx, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub BPrnt_Click(ByVal e As Object, ByVal n As EventArgs) Handles BPrnt.Click
        Try
            ' These shared values are set before AlbumAll opens, so they hold this record's ID,
            ' type and owner while the dialog is shown.
            ItemID = ToInt(AqarIDTx.Text, 0)
            TypID = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2788)
            MalkID = ToInt(MalkIDTx.Text, 0)
            Dim Frm As New AlbumAll
            Frm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub SomPricTx_TextChanged(ByVal e As Object, ByVal n As EventArgs) Handles SomPricTx.TextChanged
        Try
            ' Reformats only in browse mode. In edit mode, typing is left alone and the Validated
            ' handler formats the value once focus leaves. Exceptions are ignored.
            If BSav.Enabled = False Then SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SomPricTx_Validated(ByVal e As Object, ByVal n As EventArgs) Handles SomPricTx.Validated
        On Error Resume Next
        SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
    End Sub

    Private Sub MalkNew_Click(ByVal e As Object, ByVal n As EventArgs) Handles MalkNew.Click
        Try
            Dim Frm As New Malak
            Frm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub BLoction_Click(ByVal e As Object, ByVal n As EventArgs) Handles BLoction.Click
        SelectMapLocation(LoctionTx)
    End Sub

    Private Sub BLoction1_Click(ByVal e As Object, ByVal n As EventArgs) Handles BLoction1.Click
        OpenMap(AdresATx, CityCb, CountryCb)
    End Sub

    Private Sub CountryCb_SelectionChangeCommitted(ByVal e As Object, ByVal n As EventArgs) Handles CountryCb.SelectionChangeCommitted
        Try
            ' Picking the -1 entry opens the Countries dialog. The Countries table is then cleared
            ' and refilled so the reloaded rows replace the old ones instead of adding to them.
            Dim FrmCountries As New Countries
            If CountryCb.SelectedValue = -1 Then
                FrmCountries.ShowDialog()
                ZenmeRixDataSet.Countries.Rows.Clear()
                OleDbDataAdapter_Mst_doc.Fill(ZenmeRixDataSet.Countries)
                ' Selects the value from the dialog grid row at FormBS.Position, which assumes the
                ' grid rows follow the binding order.
                CountryCb.SelectedValue = FrmCountries.LstBx.Rows(FrmCountries.FormBS.Position).Cells(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(9600)).Value
            End If
            ' Runs on every committed selection, not only the -1 case. It limits
            ' MftyhGrMoasasBindingSource2 to rows matching the chosen country.
            MftyhGrMoasasBindingSource2.Filter = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(179192) & CountryCb.SelectedValue & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(181456)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub CityCb_SelectionChangeCommitted(ByVal e As Object, ByVal n As EventArgs) Handles CityCb.SelectionChangeCommitted
        Try
            Dim FrmCities As New Cities
            If CityCb.SelectedValue = -1 Then
                ' The city dialog is filtered to the current country before it is shown. Errors in
                ' this handler are swallowed without a message.
                FrmCities.FormBS.Filter = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(181492) & CountryCb.SelectedValue
                FrmCities.ShowDialog()
                ZenmeRixDataSet.Cities.Rows.Clear()
                OleDbDataAdapter_Mstgr.Fill(ZenmeRixDataSet.Cities)
                CityCb.SelectedValue = FrmCities.LstBx.Rows(FrmCities.FormBS.Position).Cells(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(9600)).Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub EgarPricTx_TextChanged(ByVal e As Object, ByVal n As EventArgs) Handles EgarPricTx.TextChanged
        Try
            ' In browse mode the net rent is derived from gross minus VAT. For example, gross 115
            ' and VAT 15 give a net of 100.00.
            If BSav.Enabled = False Then
                EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarPricTx.Text) - ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EgarPricTx_Validated(ByVal e As Object, ByVal n As EventArgs) Handles EgarPricTx.Validated
        On Error Resume Next
        EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
    End Sub

    Private Sub EgarNoTaxTx_TextChanged(ByVal e As Object, ByVal n As EventArgs) Handles EgarNoTaxTx.TextChanged
        Try
            If BSav.Enabled = False Then
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
            Else
                ' In edit mode VAT = net × VatPercent / 100, then gross = net + VAT. For example,
                ' net 1000 at 15 percent gives VAT 150.00 and gross 1,150.00. Setting VatTaxTx
                ' raises its own handler, which writes the same gross again. Non-numeric input
                ' makes the handler fail silently and leaves the fields as they were.
                VatTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text * (VatPercent / 100)), 2)
                EgarPricTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EgarNoTaxTx_Validated(ByVal e As Object, ByVal n As EventArgs) Handles EgarNoTaxTx.Validated
        On Error Resume Next
        EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
    End Sub

    Private Sub VatTaxTx_TextChanged(ByVal e As Object, ByVal n As EventArgs) Handles VatTaxTx.TextChanged
        Try
            If BSav.Enabled = False Then
                VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
            Else
                ' A manual VAT change in edit mode keeps the net fixed and rebuilds gross from it.
                EgarPricTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub VatTaxTx_Validated(ByVal e As Object, ByVal n As EventArgs) Handles VatTaxTx.Validated
        On Error Resume Next
        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
    End Sub

    ''' <summary>
    ''' The captions are chosen by AqarStatCB text across three cases and by the rented flag e. With
    ''' any other status the two locals stay Nothing, so both captions become empty. The flag alone
    ''' sets RaqmTx and the checkbox colour: green when rented, light coral otherwise.
    ''' </summary>
    Private Sub MoagrahTxIaf(ByVal e As Boolean)
        On Error Resume Next
        Dim AqdText As String
        Dim VtifText As String
        Select Case AqarStatCB.Text
            Case AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(183522)
                If e = True Then
                    AqdText = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186606)
                    VtifText = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186632)
                Else
                    AqdText = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186644)
                    VtifText = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186658)
                End If
            Case AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(183540)
                If e = True Then
                    AqdText = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186678)
                    VtifText = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186700)
                Else
                    AqdText = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(176898)
                    VtifText = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186712)
                End If
            Case AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(183554)
                If e = True Then
                    AqdText = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186732)
                    VtifText = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186758)
                Else
                    AqdText = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186774)
                    VtifText = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186790)
                End If
        End Select
        AqdEgar.Text = AqdText
        MoagrahCB.Text = VtifText
        If e = True Then
            RaqmTx.Text = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(183670)
            MoagrahCB.BackColor = Color.PaleGreen
        Else
            RaqmTx.Text = ""
            MoagrahCB.BackColor = Color.LightCoral
        End If
    End Sub

    Private Sub AqdEgar_Click(ByVal e As Object, ByVal n As EventArgs) Handles AqdEgar.Click
        Try
            Dim Frm As New Akod
            ' The contract form is always filtered by AkdNoTx. Only when the property is not
            ' already rented is it also preset with this record's ID, number, names, VAT and rent,
            ' with MultiAkod set to 1.
            Frm.AkodFiltr = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186814) & AkdNoTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(133862)
            If MoagrahCB.Checked = False Then
                Frm.typidx = CalendarIndex(AqdEgar)
                PresetAkod = True
                Frm.AqarIdAkod = ToInt(AqarIDTx.Text, 0)
                Frm.TypAkod = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2788)
                Frm.AqarNoAkod = AqarNoTx.Text
                Frm.AqarNamAkod = AqarNamATx.Text
                ' AqarIdMultiAkod is the type text, then the property ID, then a fixed suffix.
                Frm.AqarIdMultiAkod = Frm.TypAkod & Frm.AqarIdAkod & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130114)
                Frm.MalkIdAkod = ToInt(MalkIDTx.Text, 0)
                Frm.MalkNoAkod = MalkNoTx.Text
                Frm.MalkNamAkod = MalkNamATx.Text
                Frm.MultiAkod = 1
                Frm.VatTaxAkod = ToDbl(VatTaxTx.Text)
                Frm.PricEgarAkod = ToDbl(EgarPricTx.Text)
            End If
            Frm.ShowDialog()
            Frm.Dispose()
            ' After the dialog, the contract number for this branch and property is read again. A
            ' non-blank result marks the property rented and shows the number; blank clears both.
            Dim AkdNo As String = QueryCls.TxtFn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186858) & BranchId & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(270694) & ToInt(AqarIDTx.Text, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(187014), False)
            If Trim(AkdNo).Length > 0 Then
                MoagrahCB.Checked = True
                MoagrahTxIaf(True)
                AkdNoTx.Text = AkdNo
            Else
                MoagrahCB.Checked = False
                MoagrahTxIaf(False)
                AkdNoTx.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub AkdNoTx_LinkClicked(ByVal e As Object, ByVal n As LinkLabelLinkClickedEventArgs) Handles AkdNoTx.LinkClicked
        ' Reopens the contract flow only when the link shows a contract number.
        If AkdNoTx.Text.Length > 0 Then AqdEgar.PerformClick()
    End Sub

    Private Sub TxNIaf(ByVal e As Integer)
        Try
            ' The chosen count is stored in settings before FillingGrid runs under a modal
            ' WaitForm. The Using block disposes that form afterwards. Then the row label is
            ' refreshed and the binding moves to the last record.
            AppIni.WriteString(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(171472), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2788), ToInt(e, 0))
            Using Frm = New WaitForm(AddressOf FillingGrid)
                Frm.ShowDialog(Me)
            End Using
            ViowRowLbl.Text = PrintValue(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2788))
            MftyhBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Each TSM menu item passes its fixed count (1, 5, 10, 25, 50 or 100) to TxNIaf.
    ''' </summary>
    Private Sub Mostodat_LnkRcrd1_Clickd(ByVal e As Object, ByVal n As EventArgs) Handles TSM1.Click
        TxNIaf(1)
    End Sub

    Private Sub Mostodat_LnkRcrd5_Clickd(ByVal e As Object, ByVal n As EventArgs) Handles TSM5.Click
        TxNIaf(5)
    End Sub

    Private Sub Mostodat_LnkRcrd10_Clickd(ByVal e As Object, ByVal n As EventArgs) Handles TSM10.Click
        TxNIaf(10)
    End Sub

    Private Sub Mostodat_LnkRcrd25_Clickd(ByVal e As Object, ByVal n As EventArgs) Handles TSM25.Click
        TxNIaf(25)
    End Sub

    Private Sub Mostodat_LnkRcrd50_Clickd(ByVal e As Object, ByVal n As EventArgs) Handles TSM50.Click
        TxNIaf(50)
    End Sub

    Private Sub Mostodat_LnkRcrd100_Clickd(ByVal e As Object, ByVal n As EventArgs) Handles TSM100.Click
        TxNIaf(100)
    End Sub

End Class
