Partial Public Class SandS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This query helper is used for the duplicate-number check, the new-ID lookup and every
    ''' insert, update and delete on this form.
    ''' </summary>
    Private ReadOnly CSand As New ClssQyery
    ''' <summary>
    ''' SSand holds the voucher number from when editing began. BNew sets it empty and BEdt sets the
    ''' current number, so a voucher keeping its number skips the duplicate check.
    ''' </summary>
    Private SSand As String
    ''' <summary>
    ''' QrySandNew is a reused buffer for the save batch, the delete batch and the print query.
    ''' </summary>
    Private QrySandNew As String
    ''' <summary>
    ''' Res holds the text RunDml returns. Success is detected by comparing it with one fixed text,
    ''' and each save or delete first presets Res to that text.
    ''' </summary>
    Private Res As String

    ''' <summary>The text, or nullText when it is empty (a date left blank is saved as nullText).</summary>
    Private Function IsNull(value As String, nullText As String) As String
        If String.IsNullOrEmpty(value) Then Return nullText Else Return value
    End Function

    ''' <summary>
    ''' Checks run in a fixed order: number present, amount not zero, name long enough, number not
    ''' taken. A new voucher then gets a placeholder row. Last, one batch updates the row and writes
    ''' a log entry.
    ''' </summary>
    Private Sub BSav_Click(sender As Object, e As EventArgs) Handles BSav.Click
        Try

            Res = AppStr.GetText(130146)
            ' DatTx is always refilled from the picker, so the saved date is the picker's value
            ' even when the picker is unchecked.
            DatTx.Text = DatDP.Value.ToString(DateFmt)
            If SandNoTx.Text.Length < 1 Then ShowMessage(AppStr.GetText(338982), False, False, My.Resources.MsgInfo, drawing.Color.Blue) : SandNoTx.Focus() : Exit Sub

            ' For the matched payment method, the bank and cheque fields are cleared. The cheque
            ' date is unchecked too, so the next block blanks SheqDatTx.
            If PayWayCB.Text = AppStr.GetText(155290) Then
                BankTx.Text = ""
                SheqNoTx.Text = ""
                SheqDatDP.Checked = False

            End If
            If SheqDatDP.Checked Then
                SheqDatTx.Text = SheqDatDP.Value.ToString(DateFmt)

            Else
                ' An empty SheqDatTx is replaced by the null text through IsNull when the update
                ' is built.
                SheqDatTx.Text = ""
            End If

            ' ToDbl turns empty or non-numeric text into a value that is checked here. A zero
            ' amount stops the save and puts focus on the amount.
            If ToDbl(MountTx.Text) = 0 Then ShowMessage(AppStr.GetText(342748), False, False, My.Resources.MsgInfo, drawing.Color.Blue) : MountTx.Focus() : Exit Sub
            ' A name shorter than 3 characters stops the save and opens the BSyana lookup so a
            ' name can be picked.
            If NamTx.Text.Length < 3 Then ShowMessage(AppStr.GetText(342792), False, False, My.Resources.MsgInfo, drawing.Color.Blue) : BSyana.PerformClick() : Exit Sub
            ' Both conditions must hold. A new voucher, with SSand empty, is always checked, and a
            ' count of 1 or more for the same number and year blocks the save.
            If SandNoTx.Text <> SSand Then If Not CSand.IntFn(AppStr.GetText(342844) & SandNoTx.Text & AppStr.GetText(169704) & WorkYear, False) < 1 Then ShowMessage(AppStr.GetText(339126), False, False, My.Resources.MsgInfo, drawing.Color.Blue) : Exit Sub

            ' The Then branch is empty, so a fixed text is prefixed only when the commission is
            ' above 0.
            If Not ToDbl(ComisionTx.Text) > 0 Then Else ComisionTx.Text = AppStr.GetText(146022) & ComisionTx.Text

            ' An ID below 1 marks a new voucher. A row holding only the year and number is
            ' inserted first, so the update below always has a row to target. If the insert
            ' doesn't report success, the save stops with no message.
            If ToInt(SandIDTx.Text, 0) < 1 Then
                Res = CSand.RunDml(AppStr.GetText(342946) & ToInt(WorkYear, 0) & AppStr.GetText(130120) & SandNoTx.Text & AppStr.GetText(130138), False)
                If Res = AppStr.GetText(130146) Then Else Exit Sub


                ' The new ID is read back by year and number. The duplicate check above found no
                ' other voucher with that number this year.
                SandIDTx.Text = CSand.IntFn(AppStr.GetText(343048) & WorkYear & AppStr.GetText(142824) & SandNoTx.Text & AppStr.GetText(133862), False)


            End If

            ' ToInt turns empty or non-numeric IDs into 0, and IsNull swaps an empty date for the
            ' null text. TypTx is joined directly before the property ID in one of the values.
            QrySandNew = AppStr.GetText(343154) & WorkYear & AppStr.GetText(134540) & BranchId & AppStr.GetText(343220) & SandNoTx.Text & AppStr.GetText(330190) & IsNull(DatTx.Text, AppStr.GetText(142192)) & AppStr.GetText(150660) & DatTx.Text & AppStr.GetText(343248) & NamTx.Text & AppStr.GetText(343272) & ToInt(MoassaIDTx.Text, 0) & AppStr.GetText(318296) & ToInt(AmelIDTx.Text, 0) & AppStr.GetText(134484) & ToInt(AqarIDTx.Text, 0) & AppStr.GetText(184604) & AqarNoTX.Text & AppStr.GetText(150524) & AqarNamATX.Text & AppStr.GetText(318544) & TypTx.Text & ToInt(AqarIDTx.Text, 0) & AppStr.GetText(330278) & ToInt(MalkIDTx.Text, 0) & AppStr.GetText(343302) & PayWayCB.Text & AppStr.GetText(343330) & SheqNoTx.Text & AppStr.GetText(340046) & BankTx.Text & AppStr.GetText(340072) & IsNull(SheqDatTx.Text, AppStr.GetText(142192)) & AppStr.GetText(340102) & SheqDatTx.Text & AppStr.GetText(340136) & ToDbl(MountTx.Text) & AppStr.GetText(343358) & ToDbl(ComisionTx.Text) & AppStr.GetText(343388) & MoqablTx.Text & AppStr.GetText(134628) & TypTx.Text & AppStr.GetText(343416) & ToInt(SandIDTx.Text, 0)
            ' A second statement goes into the same batch. It records the year, branch, ID,
            ' current time, the form caption, the key fields and Add_New.Text, so one RunDml call
            ' both updates the row and logs it.
            QrySandNew &= AppStr.GetText(186156) & WorkYear & AppStr.GetText(130114) & BranchId & AppStr.GetText(130114) & ToInt(SandIDTx.Text, 0) & AppStr.GetText(130120) & Now & AppStr.GetText(130128) & Text & AppStr.GetText(130128) & SandNoTx.Text & AppStr.GetText(129074) & DatTx.Text & AppStr.GetText(129074) & NamTx.Text & AppStr.GetText(129074) & MountTx.Text & AppStr.GetText(129074) & AqarNamATX.Text & AppStr.GetText(129074) & MoqablTx.Text & AppStr.GetText(130128) & Add_New.Text & AppStr.GetText(130138)
            Res = CSand.RunDml(QrySandNew, False)
            ' On success the form returns to browse mode and the binding-source edit is committed.
            ' Otherwise the returned text is shown and the form stays in edit mode.
            If Res = AppStr.GetText(130146) Then
                ThisIsReadOnly(True, False)
                SandsBS.EndEdit()


            Else

                MsgBox(Res, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
            End If
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)

        End Try
    End Sub

    Private Sub BExt_Click(sender As Object, e As EventArgs) Handles BExt.Click
        Try
            ' BExt's caption is set by ThisIsReadOnly from BSav's state. When it matches this
            ' text, the edit is cancelled and browse mode returns. If no vouchers remain, as after
            ' cancelling the first new entry, the form closes. Any other caption closes the form.
            If BExt.Text = AppStr.GetText(132728) Then
                ThisIsReadOnly(True, False)
                SandsBS.CancelEdit()
                If SandsBS.Count = 0 Then Me.Close()


            Else
                Me.Close()

            End If

        Catch expr As Exception
            MsgBox(expr.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
        End Try

    End Sub


    Private Sub BDelt_Click(sender As Object, e As EventArgs) Handles BDelt.Click
        Try

            Res = AppStr.GetText(130146)
            ShowMessage(AppStr.GetText(343452) & SandNoTx.Text & AppStr.GetText(343512) & NamTx.Text, False, True, My.Resources.MsgError, Color.Red)
            If DialogMsg.DialogResult() = System.Windows.Forms.DialogResult.OK Then


                ' The delete and a log statement run as one batch, by ID, keyed like the save log
                ' but with a different closing text.
                QrySandNew = AppStr.GetText(343524) & ToInt(SandIDTx.Text, 0)
                QrySandNew &= AppStr.GetText(186156) & WorkYear & AppStr.GetText(130114) & BranchId & AppStr.GetText(130114) & ToInt(SandIDTx.Text, 0) & AppStr.GetText(130120) & Now & AppStr.GetText(130128) & Text & AppStr.GetText(130128) & SandNoTx.Text & AppStr.GetText(129074) & DatTx.Text & AppStr.GetText(129074) & NamTx.Text & AppStr.GetText(129074) & MountTx.Text & AppStr.GetText(129074) & AqarNamATX.Text & AppStr.GetText(129074) & MoqablTx.Text & AppStr.GetText(180774)
                Res = CSand.RunDml(QrySandNew, False)

                If Res = AppStr.GetText(130146) Then
                    ' After a successful delete the row leaves the binding source. Removing the
                    ' last one starts a new voucher, the same as an empty year in SandS_Load.
                    SandsBS.RemoveCurrent()

                    If SandsBS.Count = 0 Then
                        BNew.PerformClick()

                        Exit Sub
                    End If

                Else

                    MsgBox(Res, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)

                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)

        End Try


    End Sub

    Private Sub BFind_Click(sender As Object, e As EventArgs) Handles BFind.Click
        Try
            ' The caption is set by Tnql_TextChanged according to the filter. On a match the
            ' search runs against SandsBS, and otherwise the filter is cleared so every loaded row
            ' shows again.
            If BFind.Text = AppStr.GetText(147018) Then
                SearchFilterSource(AppStr.GetText(138356), AppStr.GetText(282392), SandsBS, AppStr.GetText(25800), AppStr.GetText(89274), AppStr.GetText(45506), True, False, False)
            Else
                SandsBS.Filter = ""
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub BPrnt_Click(sender As Object, e As EventArgs) Handles BPrnt.Click
        Try

            Dim SheqNo As String = AppStr.GetText(155290)
            Dim SheqDat As String = ""
            Dim BankNam As String = ""
            ' Only payment index 0 prints the fixed text with an empty date and bank. Any other
            ' index passes the three label captions into the header query.
            If PayWayCB.SelectedIndex > 0 Then
                SheqNo = SheqNoLb.Text
                SheqDat = Sheq_DatLb.Text
                BankNam = BankLb.Text
            End If
            FrmRepV.HeadrTA.SelectCommand.CommandText = AppStr.GetText(284848) & SheqNo & AppStr.GetText(149840) & SheqDat & AppStr.GetText(149872) & BankNam & AppStr.GetText(149904) & WorkYear
            ' The report totals come from the amount alone, and VAT is set to 0 for these
            ' vouchers.
            SumTotal = ToDbl(MountTx.Text)
            SumVat = 0

            Dim MalkNamAqr As String = ""
            ' A settings value of 0 leaves the owner part out. Any other value wraps the owner
            ' name in fixed texts.
            If AppIni.GetInteger(AppStr.GetText(141166), AppStr.GetText(211250), 0) = 0 Then
                MalkNamAqr = ""
            Else
                MalkNamAqr = AppStr.GetText(146718) & MalkNamATX.Text & AppStr.GetText(343598)
            End If

            ' The detail query carries the user name, the owner part, the property name and the
            ' amount in words from MontTX, and it selects the voucher by ID.
            QrySandNew = AppStr.GetText(343628) & MainAqar.UsrNamTx.Text & AppStr.GetText(343672) & MalkNamAqr & AppStr.GetText(130120) & AqarNamATX.Text & AppStr.GetText(308198) & MontTX.Text & AppStr.GetText(343708) & ToInt(SandIDTx.Text, 0)

            ' A settings value chooses between two report layouts. All other arguments are the
            ' same.
            If AppIni.GetInteger(AppStr.GetText(211126), AppStr.GetText(211152), 0) = 0 Then
                ShowReport(AppStr.GetText(226298), SandNoTx.Text, AppStr.GetText(2966), AppStr.GetText(343792), QrySandNew, FrmRepV.AqareDS.Snd_Sarf, AppStr.GetText(211126), False, "", Nothing)
            Else
                ShowReport(AppStr.GetText(226298), SandNoTx.Text, AppStr.GetText(2966), AppStr.GetText(343820), QrySandNew, FrmRepV.AqareDS.Snd_Sarf, AppStr.GetText(211126), False, "", Nothing)
            End If

        Catch ex As Exception
            ' Report errors go to ShowReportError instead of the MsgBox used elsewhere.
            ShowReportError(ex.Message)
        End Try
    End Sub
End Class
