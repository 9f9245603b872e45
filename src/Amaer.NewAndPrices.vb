Partial Public Class Amaer
    Inherits System.Windows.Forms.Form

    Private ReadOnly ClsSql As New ClssQyery
    Dim AddSql As String
    Dim AddResult As String

    ''' <summary>
    ''' Runs for the find button. The lookup only opens while the button shows its search caption,
    ''' and the record moves only when the browse dialog closes with OK, to the row whose _Row
    ''' matches the id that was picked.
    ''' </summary>
    Private Sub BTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BFind.Click
        Try
            If BFind.Text = "بحـــث    " Then
                ShowBrowse("موظف:" & vbNewLine & WorkYear, "عقـار", "مسـلسل")
                If My.Forms.CustBros.DialogResult = DialogResult.OK Then
                    Dim NxtPosi As Integer : NxtPosi = Mst_BindingSource.Find("_Row", SelectedCustId)
                    Mst_BindingSource.Position = NxtPosi
                End If
            End If
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try

    End Sub
    ''' <summary>
    ''' Despite its name, this runs on every record move. It reformats the four money fields to two
    ''' decimals and sets the contract state from MoagrahCB.
    ''' </summary>
    Private Sub InpNumb_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Mst_BindingSource.PositionChanged
        ' If one line fails, execution resumes at the next line, so the other fields are still
        ' formatted.
        On Error Resume Next
        ' Setting these fields raises their TextChanged handlers, which only reformat while BSav
        ' is disabled.
        SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
        EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
        EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
        If MoagrahCB.Checked Then SetAqdState(True) Else SetAqdState(False)
    End Sub
    Private Sub Input_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        On Error Resume Next
        ' The key is filtered by the name of the focused control. Controls that are not listed
        ' accept any key.
        Select Case ActiveControl.Name
            Case "AqarNamATx", "GllstAdress"
                ' The two name and address boxes pass an empty allowed set. The boxes in the next
                ' case pass a list of ranges and symbols.
                DigitsOnly(e, "") : Exit Sub
            Case "LoctionTx", "NoteAqar", "SohadTx", "AdresATx", "AqarIDTx", "BaladIdTx", "PadnidTx"
                DigitsOnly(e, "A-Z,a-z,0-9,+,-,=,/,',*, ,@,#,!")
        End Select
    End Sub
    ''' <summary>
    ''' Runs for the delete button. The user confirms first, then three reference counts are read.
    ''' If any count is non-zero the record is kept; otherwise the statement runs and the row is
    ''' removed.
    ''' </summary>
    Private Sub BNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BDelt.Click
        Try
            ' This text is set first so that a declined confirmation falls through to the message
            ' box at the end, with no row removed.
            AddResult = "إلغاء"
            ShowMessage("هل تريد حذف العقار: " & _
                                     AqarNamATx.Text, False, True, My.Resources.AlertImg, Color.Red)
            If My.Forms.DialogMsg.DialogResult = DialogResult.OK Then
                ' ToInt defaults to 0, so an empty or non-numeric id is queried as AqarID=0. The
                ' three counts cover rows in Aqars, rows joined to Cards and rows joined to
                ' ForActs.
                Dim FyTtlPlceMNex As Integer = ClsSql.IntFn("SELECT COUNT(Aqars.AqarID) FROM Aqars WHERE Aqars.AqarID=" & ToInt(AqarIDTx.Text, 0), False)
                Dim CardPlceMNex As Integer = ClsSql.IntFn("SELECT Count(Aqars.AqarID) FROM Aqars INNER JOIN Cards ON Aqars.AqarID = Cards.AqarID WHERE Aqars.AqarID=" & ToInt(AqarIDTx.Text, 0), False)
                Dim ForActsPlceMNex As Integer = ClsSql.IntFn("SELECT Count(Aqars.AqarID) FROM Aqars INNER JOIN ForActs ON Aqars.AqarID = ForActs.AqarID WHERE Aqars.AqarID=" & ToInt(AqarIDTx.Text, 0), False)
                ' Any non-zero count blocks the delete. The message joins each non-zero label with
                ' its count and no space; for example, two Cards rows add the maintenance label
                ' followed by "2".
                If FyTtlPlceMNex + CardPlceMNex + ForActsPlceMNex > 0 Then
                    Dim FyTtlPlceMNexMsgBxs, CardPlceMNexMsgBxs, ForActsPlceMNexMsgBxs As String
                    If FyTtlPlceMNex > 0 Then FyTtlPlceMNexMsgBxs = "العقد" + CStr(FyTtlPlceMNex) Else FyTtlPlceMNexMsgBxs = ""
                    If CardPlceMNex > 0 Then CardPlceMNexMsgBxs = "الصيانة" + CStr(CardPlceMNex) Else CardPlceMNexMsgBxs = ""
                    If ForActsPlceMNex > 0 Then ForActsPlceMNexMsgBxs = "مراسلة" + CStr(ForActsPlceMNex) Else ForActsPlceMNexMsgBxs = ""
                    ShowMessage("هذا العقار يحتوي علي " & FyTtlPlceMNexMsgBxs & CardPlceMNexMsgBxs & _
                                           ForActsPlceMNexMsgBxs, False, False, My.Resources.AlertImg, Color.Red)
                    ' Leaving here skips the result check below, so the bound row stays.
                    Exit Sub
                Else
                    ' Single quotes in text values are doubled before they go into the statement.
                    AddSql = "" & ToInt(AqarIDTx.Text, 0) & "" & ToInt(AqarIDTx.Text, 0) & _
                             "" & WorkYear & "" & DataModule.LoginUserNo & _
                             "" & ToInt(AqarIDTx.Text, 0) & "" & Now & _
                             "" & Text.Replace("'", "''") & "" & AqarNoTx.Text.Replace("'", "''") & _
                             "" & AqarNamATx.Text.Replace("'", "''") & "" & EgarPricTx.Text.Replace("'", "''") & ""
                    ' RunDml returns a status string, not a row count.
                    AddResult = ClsSql.RunDml(AddSql, False)
                End If


            End If
            ' Only the exact text "Record(s) Updated" counts as success. Any other text, including
            ' the preset cancel text, is shown to the user.
            If AddResult = "Record(s) Updated" Then
                Mst_BindingSource.RemoveCurrent()
                ' When the last record is removed, the new button is clicked so the form does not
                ' sit on an empty list.
                If Mst_BindingSource.Count = 0 Then BNew.PerformClick()
            Else
                MsgBox(AddResult, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub BPics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BPrnt.Click
        Try
            ' These shared values are set before the album dialog opens modally.
            ItemID = ToInt(AqarIDTx.Text, 0)
            TypID = "عقارات"
            MalkID = ToInt(MalkIDTx.Text, 0)
            Dim AlbmAl As New AlbumAll
            AlbmAl.ShowDialog()
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub


    ''' <summary>
    ''' Despite its name, this handles Validated and reformats the price when focus leaves the box.
    ''' </summary>
    Private Sub SomPricTx_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SomPricTx.Validated
        On Error Resume Next
        SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
    End Sub
    Private Sub ColbMalakBTn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MalkNew.Click
        Try
            Dim Malk As New Malak
            Malk.ShowDialog()
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Despite its name, this handles TextChanged. It reformats only while BSav is disabled, so
    ''' typing in edit mode is not rewritten mid-entry.
    ''' </summary>
    Private Sub SomPricTx_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles SomPricTx.TextChanged
        Try
            If BSav.Enabled = False Then SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub LocationBTn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BLoction.Click
        SelectMapLocation(LoctionTx)
    End Sub

    Private Sub LocationBTn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BLoction1.Click
        OpenMap(AdresATx, CityCb, CountryCb)
    End Sub
    Private Sub NewCountryBTn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountryCb.SelectionChangeCommitted
        Try
            Dim Counrty As New Countries
            ' A value of -1 opens the countries dialog. The table is then cleared and refilled,
            ' and the entry at the dialog's current position is selected.
            If CountryCb.SelectedValue = -1 Then
                Counrty.ShowDialog()
                ' Clearing before Fill makes the table match the database, including rows deleted
                ' in the dialog.
                ZenmeRixDataSet.Countries.Rows.Clear()
                Tnql_TableAdapter.Fill(ZenmeRixDataSet.Countries)
                CountryCb.SelectedValue = Counrty.LstBx("", Counrty.FormBS.Position).Value
            End If
            ' The filter uses the selected value after the branch above, so a newly added country
            ' is used.
            Mst_BindingSource1.Filter = "AqarID=" & CountryCb.SelectedValue & " AND PgeNo=9"
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as the country box, but the cities dialog is first filtered to the current
    ''' country. Errors here are swallowed without a message.
    ''' </summary>
    Private Sub NewCityBTn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CityCb.SelectionChangeCommitted
        Try
            Dim PelsNew As New Cities
            If CityCb.SelectedValue = -1 Then
                PelsNew.FormBS.Filter = "Countries.CountriesID=" & CountryCb.SelectedValue
                PelsNew.ShowDialog()
                ZenmeRixDataSet.Cities.Rows.Clear()
                MostagryTableAdapter.Fill(ZenmeRixDataSet.Cities)
                CityCb.SelectedValue = PelsNew.LstBx("", PelsNew.FormBS.Position).Value
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub EgarPricTx_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles EgarPricTx.TextChanged
        Try
            ' Outside edit mode, the price is reformatted and the net is recomputed as price minus
            ' VAT. For example, 115 - 15 gives 100.00.
            If BSav.Enabled = False Then
                EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarPricTx.Text) - ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EgarPricTx_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles EgarPricTx.Validated
        On Error Resume Next
        EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
    End Sub
    Private Sub EgarNoTaxTx_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles EgarNoTaxTx.TextChanged
        Try
            ' In edit mode, VAT is net × VatPercent / 100 and price is net + VAT. For example, net
            ' 1000 at 15 gives VAT 150.00 and price 1,150.00. Setting VatTaxTx raises its handler,
            ' which sets the same price again.
            If BSav.Enabled = False Then
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
            Else
                ' CDbl throws on non-numeric text. The empty Catch then leaves VAT and price
                ' unchanged.
                VatTaxTx.Text = FormatNumber(ToDbl(CStr(CDbl(EgarNoTaxTx.Text) * (VatPercent / 100))), 2)
                EgarPricTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub EgarNoTaxTx_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles EgarNoTaxTx.Validated
        On Error Resume Next
        EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
    End Sub

    ''' <summary>
    ''' When VAT is edited directly in edit mode, the net stays and the price becomes net + VAT. For
    ''' example, 1000 + 100 gives 1,100.00.
    ''' </summary>
    Private Sub VatTaxTx_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles VatTaxTx.TextChanged
        Try
            If BSav.Enabled = False Then
                VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
            Else
                EgarPricTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub VatTaxTx_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles VatTaxTx.Validated
        ' Any error is ignored and the text stays as typed.
        On Error Resume Next
        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
    End Sub
End Class
