Partial Public Class Estrha
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Formats the price fields of the current Estrha row, fills the lookup and record tables on
    ''' load, and handles delete, album printing, owner creation and the country and city pickers.
    ''' Estrha_Load points the adapters at Conn, fills countries and cities, loads rows through
    ''' LoadEstrha, then calls SetNavigator(True, False) so the form opens in browse mode. FormatAll
    ''' reruns the number formatting and SetAkdState on every position change. The TextChanged
    ''' handlers reformat only while BSav is disabled, and the Validated handlers format a price
    ''' when focus leaves it. SqlTxt and Result carry the delete statement and its outcome through
    ''' BDelt_Click.
    ''' </summary>
    Private SqlTxt As String
    Private Result As String

    ''' <summary>
    ''' Runs on each move to another row, so the row just shown gets two-decimal prices; for example
    ''' "1500" shows as 1500.00 with the locale's separators.
    ''' </summary>
    Private Sub FormatAll(e As System.Object, n As System.EventArgs) Handles KismAqarTblBindingSource.PositionChanged
        On Error Resume Next
        SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
        EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
        EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
        ' SetAkdState is applied again because MoagrahCB now reflects the newly shown row.
        If MoagrahCB.Checked Then
            SetAkdState(True)
        Else
            SetAkdState(False)
        End If
    End Sub

    Private Sub Estrha_KeyPress(e As System.Object, n As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        On Error Resume Next
        ' The focused control's name picks the filter: the two price boxes pass an empty second
        ' argument to DigitsOnly, the listed checkboxes pass a carriage return and line feed, and
        ' other controls are not filtered.
        Select Case ActiveControl.Name
            Case "SomPricTx", "EgarPricTx"
                DigitsOnly(n, "")
            Case "MoagrahCB", "HadiqaCB", "MlabCB", "BrkatSbahaCB", "MoktbCB", "nakliyaCB", "EmlakCB", "eslakatCB"
                DigitsOnly(n, Chr(13) + Chr(10))
        End Select
    End Sub

    Private Sub BDelt_Click(e As System.Object, n As System.EventArgs) Handles BDelt.Click
        Try
            ' Result is preset, and the current row is removed only when RunDml returns that same
            ' text; any other result is shown to the user. Declining the prompt changes nothing.
            Result = "ÊVrüh"
            ShowMessage(My.Resources.Áa9 + AqarNamATx.Text, False, True, My.Resources.MsgError, Color.Red)
            If My.Forms.DialogMsg.DialogResult = Windows.Forms.DialogResult.OK Then
                ' Each text value is quote-doubled before it is joined with the resource
                ' fragments, and the record ID is also added as an integer, where empty or
                ' non-numeric text gives 0.
                SqlTxt = My.Resources.Efdm0 & Replace(AqarIDTx.Text, "'", "''") & My.Resources.Azm9Z & Replace(AqarIDTx.Text, "'", "''") & My.Resources.Bzm1W & DataModule.LoginUserNo & My.Resources.Ahm8 & BranchID & My.Resources.Ahm8 & ToInt(AqarIDTx.Text, 0) & My.Resources.Lxm4 & Now() & My.Resources.Awm3 & Replace(Text, "'", "''") & My.Resources.Awm3 & Replace(AqarNoTx.Text, "'", "''") & My.Resources.Biqd6 & Replace(AqarNamATx.Text, "'", "''") & My.Resources.Biqd6 & Replace(EgarPricTx.Text, "'", "''") & My.Resources.Bkqd6
                Result = Qry.RunDml(SqlTxt, False)
                If Result = "ÊVrüh" Then
                    KismAqarTblBindingSource.RemoveCurrent()
                    ' Removing the last row switches the form to a new record.
                    If KismAqarTblBindingSource.Count = 0 Then BNew.PerformClick()
                Else
                    MsgBox(Result, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub BPrnt_Click(e As System.Object, n As System.EventArgs) Handles BPrnt.Click
        Try
            ' ItemID, TypID and MalkID must be set before AlbumAll opens, since it is shown
            ' modally right after; "2674" is the same code this file passes to PrintSelect and
            ' PrintValue.
            ItemID = ToInt(AqarIDTx.Text, 0)
            TypID = "2674"
            MalkID = ToInt(MalkIDTx.Text, 0)
            Dim frm As New AlbumAll()
            frm.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub SomPricTx_Validated(e As System.Object, n As System.EventArgs) Handles SomPricTx.Validated
        On Error Resume Next
        SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
    End Sub

    Private Sub MalkNew_Click(e As System.Object, n As System.EventArgs) Handles MalkNew.Click
        Try
            Dim frm As New Malak
            frm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub SomPricTx_TextChanged(e As System.Object, n As System.EventArgs) Handles SomPricTx.TextChanged
        Try
            ' Reformatting is skipped while saving is enabled, so text being typed is left alone
            ' until SomPricTx_Validated formats it.
            If Not BSav.Enabled Then
                SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BLoction_Click(e As System.Object, n As System.EventArgs) Handles BLoction.Click
        SelectMapLocation(LoctionTx)
    End Sub
    Private Sub BLoction1_Click(e As System.Object, n As System.EventArgs) Handles BLoction1.Click
        OpenMap(AdresATx, CityCb, CountryCb)
    End Sub

    Private Sub CountryCb_SelectionChangeCommitted(e As System.Object, n As System.EventArgs) Handles CountryCb.SelectionChangeCommitted
        Try
            Dim tmp As New Countries
            ' Choosing -1 opens the Countries dialog, reloads the country table, and then selects
            ' the dialog's current row.
            If CountryCb.SelectedValue = -1 Then
                tmp.ShowDialog()
                AqarElecDataSet.Countries.Rows.Clear()
                MalkTableAdapter.Fill(AqarElecDataSet.Countries)
                CountryCb.SelectedValue = tmp.LstBx.Item("ã", tmp.FormBS.Position).Value
            End If
            ' Cities are filtered by the selected country, so the city list follows each committed
            ' country change.
            BeldBindingSource.Filter = "ã=" & CountryCb.SelectedValue & "Ê"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub CityCb_SelectionChangeCommitted(e As System.Object, n As System.EventArgs) Handles CityCb.SelectionChangeCommitted
        Try
            Dim tmp As New Cities
            ' The Cities dialog opens already filtered to the current country, and the city table
            ' is refilled before the dialog's current row is selected. Errors here are ignored
            ' without a message.
            If CityCb.SelectedValue = -1 Then
                tmp.FormBS.Filter = "ã=" & CountryCb.SelectedValue
                tmp.ShowDialog()
                AqarElecDataSet.Cities.Rows.Clear()
                HistoryEstrhatTableAdapter1.Fill(AqarElecDataSet.Cities)
                CityCb.SelectedValue = tmp.LstBx.Item("ã", tmp.FormBS.Position).Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MlabCB_CheckedChanged(e As System.Object, n As System.EventArgs) Handles MlabCB.CheckedChanged
        Try
            If MlabCB.Checked Then
                MlabCB.Text = "ÊèÇÄÉ2"
            Else
                MlabCB.Text = "ÊÜáÙ"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub HadiqaCB_CheckedChanged(e As System.Object, n As System.EventArgs) Handles HadiqaCB.CheckedChanged
        Try
            If HadiqaCB.Checked Then
                HadiqaCB.Text = "ÊèÇÄÉ2"
            Else
                HadiqaCB.Text = "ÊÜáÙ"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub BrkatSbahaCB_CheckedChanged(e As System.Object, n As System.EventArgs) Handles BrkatSbahaCB.CheckedChanged
        Try
            If BrkatSbahaCB.Checked Then
                BrkatSbahaCB.Text = "ÊèÇÄÉ2"
            Else
                BrkatSbahaCB.Text = "ÊÜáÙ"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub LoadEstrha()
        ' The table is cleared before Fill, so calling this again replaces the loaded rows instead
        ' of adding to them.
        AqarElecDataSet.Estrha.Rows.Clear()
        EstrhatTableAdapter.SelectCommand.Connection = Conn
        ' The query is built from resource fragments, PrintSelect("2674"), the login user number
        ' and idestra.
        EstrhatTableAdapter.SelectCommand.CommandText = My.Resources.Afj7Z + PrintSelect("2674") + My.Resources.Agj3F & DataModule.LoginUserNo & idestra
        EstrhatTableAdapter.Fill(AqarElecDataSet.Estrha)
    End Sub

    Private Sub Estrha_Load(e As System.Object, n As System.EventArgs) Handles MyBase.Load
        Try
            MalkTableAdapter.SelectCommand.Connection = Conn
            HistoryEstrhatTableAdapter1.SelectCommand.Connection = Conn
            HistoryEstrhatTableAdapter1.SelectCommand.CommandText = My.Resources.Odp7mvwk
            MalkTableAdapter.SelectCommand.CommandText = My.Resources.Ofp9o
            MalkTableAdapter.Fill(AqarElecDataSet.Countries)
            HistoryEstrhatTableAdapter1.Fill(AqarElecDataSet.Cities)
            ' These buttons are disabled first because SetNavigator changes a button only when its
            ' permission code is present; without the code, a button stays disabled.
            BNew.Enabled = False : BEdt.Enabled = False : BDelt.Enabled = False : BFind.Enabled = False : Tnql.Enabled = False : BPrnt.Enabled = False
            ViowRowLbl.Text = PrintValue("2674")
            LoadEstrha()
            SetNavigator(True, False)
            If MoagrahCB.Checked Then
                SetAkdState(True)
            Else
                SetAkdState(False)
            End If
            ' An empty table starts a new record at once; otherwise the binding moves to the end
            ' of the list.
            If KismAqarTblBindingSource.Count = 0 Then
                BNew.PerformClick()
            Else
                KismAqarTblBindingSource.Position = KismAqarTblBindingSource.Count
            End If
            TaxEgarLb.Text = My.Resources.Oeqd2gy9h & VatPercent & My.Resources.Oily2tp
            ' The net amount is the price minus VAT, for example 1000 − 150 = 850.00.
            EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarPricTx.Text) - ToDbl(VatTaxTx.Text), 2)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub EgarPricTx_TextChanged(e As System.Object, n As System.EventArgs) Handles EgarPricTx.TextChanged
        Try
            ' In browse mode each price change also recomputes the net amount, so EgarNoTaxTx
            ' matches the row that is shown.
            If Not BSav.Enabled Then
                EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarPricTx.Text) - ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EgarPricTx_Validated(e As System.Object, n As System.EventArgs) Handles EgarPricTx.Validated
        On Error Resume Next
        ' Formats the price when focus leaves it, also while editing, when the TextChanged handler
        ' does not run its formatting.
        EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)

    End Sub

End Class
