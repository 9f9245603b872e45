
' Handles the key, payment-way and browse events of the SandK form. The two payment browse buttons
' open a picker, read the picked row id from SelectedCustId, run a query through ClssQyery, and
' copy the returned row into the form's text boxes. The key handlers turn function and arrow keys
' into clicks on the form's command buttons. A timer re-checks activation on each tick and swaps
' in the ActivPro control when a check fails. MountTx keeps the amount-in-words text and the
' pre-tax amount in step with the total.
Partial Public Class SandK
    Inherits Form

    ''' <summary>
    ''' Each RunQuery call leaves its result in Tbl. The payment lookup and the timer's IntFn call
    ''' share this instance, so Tbl holds whichever ran last.
    ''' </summary>
    Private ReadOnly MainQuery As New ClssQyery
    ''' <summary>
    ''' Used only by the Amel picker, so loading an Amel row does not overwrite MainQuery.Tbl.
    ''' </summary>
    Private ReadOnly AmelQuery As New ClssQyery

    Private Sub MostodaLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MostodaLst.Click
        ' Passes column names without a table prefix, while the Mrakez and Mardod handlers pass
        ' table-qualified names.
        BrosByTable("ID", "Text")
    End Sub

    Private Sub Botn_Bros3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Botn_Bros3.Click
        Try
            Dim Fitrt As New DofatBros
            ' Both a positive Aqar id and a type are required before browsing. `And` evaluates
            ' both sides, so ToInt runs even when TypTx is empty.
            If ToInt(AqarIDTx.Text, 0) > 0 And TypTx.Text <> "" Then
                ' The type's single quotes are doubled so the value stays one SQL string literal.
                ' The id goes through Val, so only its leading numeric part is used.
                Fitrt.DofatTbleTA.SelectCommand.CommandText = "select * from Dofat where Cus1ID = " & Val(AqarIDTx.Text) & " and Type = '" & TypTx.Text.Replace("'", "''") & "'"


                If (Fitrt.ShowDialog = Windows.Forms.DialogResult.OK) Then

                    ' Runs only after the dialog returns OK and reads the chosen payment id from
                    ' SelectedCustId. The inner joins drop a payment whose AmelID or Cus1ID has no
                    ' matching Amel or Mal row, and then nothing is filled.
                    MainQuery.RunQuery("select Dofat.*,Amel.Name as AmeName,Mal.Name as MalName from Dofat inner join Amel on Amel.ID=Dofat.AmelID inner join Mal on Mal.ID=Dofat.Cus1ID where Dofat.ID = " & SelectedCustId, False)
                    ' A count other than 1 leaves every field unchanged.
                    If MainQuery.Tbl.Rows.Count = 1 Then
                        With MainQuery.Tbl.Rows(0)

                            AkdNoTx.Text = .Item("SanadNo").ToString()
                            DofatIDTx.Text = .Item("ID").ToString()
                            ' Builds the single-item form of a quoted, comma-terminated id list,
                            ' e.g. id 12 becomes '12',.
                            DofatIDMultiTx.Text = "'" & .Item("ID").ToString() & "',"
                            DofatNoTx.Text = .Item("No").ToString()
                            AmelIDTx.Text = .Item("AmelID").ToString()
                            AmelNoTX.Text = .Item("AmelNo").ToString()
                            AmelNamATX.Text = .Item("AmelNam").ToString()
                            MalkIDTx.Text = .Item("MalkID").ToString()
                            MalkNoTX.Text = .Item("MalkNo").ToString()
                            MalkNamATX.Text = .Item("MalkNam").ToString()
                            AqarIDTx.Text = .Item("Cus1ID").ToString()
                            ' Joins type text, Aqar id and a trailing comma, e.g. type A with id 7
                            ' becomes A7,.
                            AqarIdMultiTx.Text = .Item("Type").ToString() + .Item("Cus1ID").ToString() + ","
                            AqarNoTX.Text = .Item("Cus1No").ToString()
                            AqarNamATX.Text = .Item("Cus1Nam").ToString()
                            NamTx.Text = .Item("AmelNam").ToString()
                            TypTx.Text = .Item("Type").ToString()
                            ' The pre-tax amount is Total minus TotalTax, e.g. 1150 and 150 give
                            ' 1000.00.
                            EgarNoTaxTx.Text = FormatNumber(ToDbl(.Item("Total").ToString) - ToDbl(.Item("TotalTax").ToString), 2)
                            VatTaxTx.Text = FormatNumber(ToDbl(.Item("TotalTax").ToString), 2)
                            MountTx.Text = FormatNumber(ToDbl(.Item("Total").ToString), 2)
                            MoqablTx.Text = "جزء من الدفعات المسددة عن العقد رقم " & DofatNoTx.Text & " الخاصة بالمشروع " & AqarNamATX.Text & " الوحدة رقم " & .Item("Wahda").ToString & " بمبنى رقم " & .Item("Mabna").ToString & " بحي " & AkdNoTx.Text

                        End With
                    End If
                End If
            ElseIf AqarNoTX.Text.Length < 1 Then
                ' Reached when the id or type is missing and the account number box is empty.
                ShowMessage("ادخل اسم الحساب ", False, False, My.Resources.MsgInfo, Drawing.Color.Black)
            ElseIf AqarNoTX.Text.Contains("'") Then
                ' A quote in the account number makes the code refuse to open it.
                ShowMessage("لا استطيع فتح الحساب محتوي علي ارقام متعددة", False, False, My.Resources.MsgInfo, Drawing.Color.Black)
            End If
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub Botn_Bros4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Botn_Bros4.Click
        Try
            ' Lists every Amel row except the one whose ID equals WorkYear.
            ShowBrowse("select * from Amel where ID <> " & WorkYear, "Amel", "ID")
            If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                AmelQuery.RunQuery("select * from Amel where ID = " & SelectedCustId, False)
                ' Rows(0) throws if the picked id has no row, and the Catch then shows the
                ' message.
                With AmelQuery.Tbl.Rows(0)
                    AmelIDTx.Text = SelectedCustId
                    AmelNoTX.Text = .Item("AmelNo").ToString()
                    AmelNamATX.Text = .Item("AmelNam").ToString()
                    NamTx.Text = .Item("AmelNam").ToString()

                    ' Clears the owner, Aqar, contract and payment fields, which came from the
                    ' previously chosen Amel.
                    MalkIDTx.Text = ""
                    MalkNoTX.Text = ""
                    MalkNamATX.Text = ""
                    AqarIDTx.Text = ""
                    AqarNoTX.Text = ""
                    AqarNamATX.Text = ""
                    AkdNoTx.Text = ""
                    DofatIDTx.Text = ""
                    DofatNoTx.Text = ""
                    TypTx.Text = ""
                End With
            End If
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub SandK_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' Any error in the mapped button clicks is skipped silently.
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                e.SuppressKeyPress = True
                ' Sending a Tab character makes Enter move focus to the next control.
                SendKeys.Send(Chr(9))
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
            Case Keys.F11
                BPrnt.PerformClick()
            Case Keys.Escape
                BExt.PerformClick()
            Case Keys.Left
                ' The left arrow triggers MovNxt and the right arrow triggers Movprv.
                MovNxt.PerformClick()
            Case Keys.Up
                MovLast.PerformClick()
            Case Keys.Right
                Movprv.PerformClick()
            Case Keys.Down
                MovFrst.PerformClick()
        End Select
    End Sub

    Private Sub SandK_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        On Error Resume Next
        ' ActiveControl can be Nothing; On Error Resume Next then skips the Select.
        Select Case Me.ActiveControl.Name
            Case "MountTx", "VatTaxTx"
                ' Chr(8) is the backspace character, passed along with the key to DigitsOnly.
                DigitsOnly(e, Chr(8))
        End Select

    End Sub

    Private Sub SheqDatDP_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SheqDatDP.ValueChanged
        ' Keeps the text copy of the cheque date in the DateFmt format.
        SheqDatTx.Text = SheqDatDP.Value.ToString(DateFmt)
    End Sub

    Private Sub Mrakez_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Mrakez.Click
        BrosByTable("Mrakez.ID", "Mrakez.Name")
    End Sub

    Private Sub MardLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MardLst.Click
        BrosByTable("Mardod.ID", "Mardod.Name")
    End Sub

    Private Sub PayWayCB_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PayWayCB.TextChanged
        On Error Resume Next
        ' One exact payment-way text hides the extra fields. Any other text relabels the number
        ' and date captions from the chosen way and shows the fields with the date checked.
        If PayWayCB.Text = "نقدي" Then
            Fun_Visble(False)
        Else
            SheqNoLb.Text = PayWayCB.Text & " رقم"
            Sheq_DatLb.Text = "تاريخ " & PayWayCB.Text
            Fun_Visble(True)
            SheqDatDP.Checked = True
        End If
    End Sub


    Private Sub BankNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BankNew.Click
        Try
            Dim FrmStp As New Bank
            ' Clearing before Fill keeps the refreshed Bank table from stacking new rows on top of
            ' the old ones after the dialog adds banks.
            FrmStp.ShowDialog()

            ZenmeRixDataSet.Bank.Rows.Clear()
            OleDbDataAdapter8.Fill(ZenmeRixDataSet.Bank)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub CheckTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles CheckTimer.Tick
        Try
            ' isnull makes VerChk 0 when no Emp row matches WorkYear.
            Dim VerChk As Integer = MainQuery.IntFn("select isnull(max(VerChk),0)VerChk from Emp where No = " & WorkYear, False)
            ' The date checks run only when DemoVer is empty and CheckOnline is true; otherwise
            ' only the VerChk count is checked.
            If MainAqar.DemoVer.Text = "" And SettForm.CheckOnline Then
                ' Fails when the network date is more than four days past today, or when the two
                ' UpToDateTimeNet results fall on different days. Each failing path resets
                ' ActiveOnline, writes 0 to the ini, and hides the main panels behind ActivPro.
                If DateDiff(DateInterval.Day, Today, SettForm.GetDateNet(False)) > 4 Or DateDiff(DateInterval.Day, SettForm.UpToDateTimeNet(True), SettForm.UpToDateTimeNet(False)) <> 0 Then
                    SettForm.ActiveOnline = False
                    AppIni.WriteInteger("", "", 0)
                    ShowControl(New ActivPro)
                    MainAqar.Panel1.Visible = False
                    MainAqar.HeadrBN.Visible = False
                    ShowMessage("انتهت المدة المُحدده للبرنامج تحويل للمبرمج للحصول علي رقم تفعيل ", False, False, My.Resources.MsgError, Drawing.Color.[Red])
                ElseIf DateDiff(DateInterval.Day, ClsConst.ExpiredSign, ClsConst.TodaySign) > 0 Then
                    SettForm.ActiveOnline = False
                    AppIni.WriteInteger("", "", 0)
                    ShowControl(New ActivPro)
                    MainAqar.Panel1.Visible = False
                    MainAqar.HeadrBN.Visible = False
                    ShowMessage("انتهت المدة المُحدده للبرنامج تحويل للمبرمج للحصول علي رقم تفعيل ", False, False, My.Resources.MsgError, Drawing.Color.[Red])
                End If
            Else
                ' VerChk is compared with MaxRows; any larger value deactivates.
                If VerChk > MaxRows Then
                    SettForm.ActiveOnline = False
                    AppIni.WriteInteger("", "", 0)
                    ShowMessage("برنامج تم إلغاؤه بسبب انتهاء مدة رخصة المُستخدم ", False, False, My.Resources.MsgError, Drawing.Color.[Red])
                    ShowControl(New ActivPro)
                    MainAqar.Panel1.Visible = False
                    MainAqar.HeadrBN.Visible = False
                End If
            End If
        Catch ex As Exception
            ' Errors on a tick only beep, so the next tick retries.
            Beep()
        End Try

    End Sub


    Private Sub Botn_Bros1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Botn_Bros1.Click
        Try
            ' Darkened while the menu is open; the matching Closed handler restores HeaderColor.
            Botn_Bros1.BackColor = SystemColors.ControlDarkDark
            ContextMenuStrip3.Show(Botn_Bros1, 28, 24)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub QBot1C_Closed(ByVal sender As Object, ByVal e As ToolStripDropDownClosedEventArgs) Handles ContextMenuStrip3.Closed
        Botn_Bros1.BackColor = HeaderColor

    End Sub


    Private Sub Botn_Bros5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Botn_Bros5.Click
        Try
            ' Same open/close colour pairing as Botn_Bros1, for ContextMenuStrip4.
            Botn_Bros5.BackColor = SystemColors.ControlDarkDark
            ContextMenuStrip4.Show(Botn_Bros5, 28, 24)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub GBot5C_Closed(ByVal sender As Object, ByVal e As ToolStripDropDownClosedEventArgs) Handles ContextMenuStrip4.Closed
        Botn_Bros5.BackColor = HeaderColor
    End Sub

    Private Sub MountTx_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MountTx.TextChanged
        Try
            ' CDbl throws on empty or non-numeric text, and the Catch then clears the words.
            MontTX.Text = NumToWords(CDbl(MountTx.Text))
            ' Reformatting happens only while BSav is disabled. Assigning MountTx.Text re-enters
            ' this handler.
            If Not BSav.Enabled Then
                MountTx.Text = FormatNumber(ToDbl(MountTx.Text), 2)
                ' The pre-tax amount is the total minus the VAT, e.g. 1150 and 150 give 1000.00.
                EgarNoTaxTx.Text = FormatNumber(ToDbl(MountTx.Text) - ToDbl(VatTaxTx.Text), 2)
            End If
        Catch oex As Exception
            MontTX.Text = ""
        End Try
    End Sub
End Class
