Imports ZenmeRix.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ
Partial Public Class SandS
    Inherits Form

    Private ReadOnly Qry As New ClssQyery

    Private Sub AmelBros_Click(sender As Object, e As EventArgs) Handles AmelBros.Click
        Try
            ShowBrowse(lJk1KNiAJ1f(154756) & WorkYear, lJk1KNiAJ1f(154964), lJk1KNiAJ1f(154984))
            If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                AmelNoTX.Text = CustBros.BrosNo.Text
                AmelNamATX.Text = CustBros.BrosNam.Text
                AmelIDTx.Text = SelectedCustId
                NamTx.Text = CustBros.BrosNam.Text
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by every property-type menu item. aqarTbl is joined into both the browse query and
    ''' the owner lookup, so each caller passes its own table text and two browse column texts. A
    ''' cancelled browse changes nothing. After OK the property fields fill, and the user is asked
    ''' to confirm loading the owner. Declining keeps the new property but leaves the owner fields
    ''' as they were.
    ''' </summary>
    Private Sub AqarSelect(aqarTbl As String, brosCol1 As String, brosCol2 As String)
        Try
            ShowBrowse(lJk1KNiAJ1f(331306) & aqarTbl & lJk1KNiAJ1f(331484) & WorkYear, brosCol1, brosCol2)
            If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                AqarIDTx.Text = SelectedCustId
                AqarNoTX.Text = CustBros.BrosNo.Text
                AqarNamATX.Text = CustBros.BrosNam.Text
                ' TypTx gets aqarTbl with every occurrence of one fixed text removed. BSav_Click
                ' writes TypTx into the saved record twice.
                TypTx.Text = aqarTbl.Replace(lJk1KNiAJ1f(133862), "")
                ShowMessage(lJk1KNiAJ1f(343848) & CustBros.BrosNam.Text, False, True, My.Resources.MsgInfo, Color.Blue)
                If DialogMsg.DialogResult = Windows.Forms.DialogResult.OK Then
                    ' The owner ID comes back as text from aqarTbl for the selected ID, and the
                    ' next query reads the owner row by that ID.
                    MalkIDTx.Text = Qry.TxtFn(lJk1KNiAJ1f(343922) & aqarTbl & lJk1KNiAJ1f(344014) & SelectedCustId, False)
                    ' If the owner query returns no row, Rows(0) throws and the Catch shows the
                    ' message. MalkIDTx then already holds the new ID, while the owner number,
                    ' name, payment method and bank keep their old values.
                    With Qry.RunQuery(lJk1KNiAJ1f(319448) & MalkIDTx.Text, False).Rows(0)
                        MalkNoTX.Text = .Item(lJk1KNiAJ1f(8630)).ToString
                        MalkNamATX.Text = .Item(lJk1KNiAJ1f(8646)).ToString
                        PayWayCB.Text = .Item(lJk1KNiAJ1f(26516)).ToString
                        BankTx.Text = .Item(lJk1KNiAJ1f(26476)).ToString
                    End With
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' These menu handlers differ only in the three texts they pass to AqarSelect.
    ''' </summary>
    Private Sub Amar_Click(sender As Object, e As EventArgs) Handles Amar.Click
        AqarSelect(lJk1KNiAJ1f(283010), lJk1KNiAJ1f(249238), lJk1KNiAJ1f(154164))
    End Sub


    Private Sub Shaqaq_Click(sender As Object, e As EventArgs) Handles Shaqaq.Click
        AqarSelect(lJk1KNiAJ1f(283028), lJk1KNiAJ1f(331988), lJk1KNiAJ1f(154192))
    End Sub

    Private Sub Grf_Click(sender As Object, e As EventArgs) Handles Grf.Click
        AqarSelect(lJk1KNiAJ1f(283050), lJk1KNiAJ1f(332004), lJk1KNiAJ1f(154216))
    End Sub

    Private Sub Mahal_Click(sender As Object, e As EventArgs) Handles Mahal.Click
        AqarSelect(lJk1KNiAJ1f(283066), lJk1KNiAJ1f(332020), lJk1KNiAJ1f(154242))
    End Sub

    Private Sub Mrakez_Click(sender As Object, e As EventArgs) Handles Mrakez.Click
        AqarSelect(lJk1KNiAJ1f(283084), lJk1KNiAJ1f(332190), lJk1KNiAJ1f(154432))
    End Sub

    Private Sub MardLst_Click(sender As Object, e As EventArgs) Handles MardLst.Click
        AqarSelect(lJk1KNiAJ1f(283104), lJk1KNiAJ1f(332040), lJk1KNiAJ1f(154458))

    End Sub


    Private Sub VillLst_Click(sender As Object, e As EventArgs) Handles VillLst.Click
        AqarSelect(lJk1KNiAJ1f(283120), lJk1KNiAJ1f(332060), lJk1KNiAJ1f(154266))
    End Sub

    Private Sub EstrahaLst_Click(sender As Object, e As EventArgs) Handles EstrahaLst.Click
        AqarSelect(lJk1KNiAJ1f(283140), lJk1KNiAJ1f(332082), lJk1KNiAJ1f(154292))
    End Sub

    Private Sub MazraLst_Click(sender As Object, e As EventArgs) Handles MazraLst.Click
        AqarSelect(lJk1KNiAJ1f(283160), lJk1KNiAJ1f(332108), lJk1KNiAJ1f(154324))
    End Sub

    Private Sub AradyLst_Click(sender As Object, e As EventArgs) Handles AradyLst.Click
        AqarSelect(lJk1KNiAJ1f(283180), lJk1KNiAJ1f(332128), lJk1KNiAJ1f(154352))
    End Sub

    Private Sub WrshLst_Click(sender As Object, e As EventArgs) Handles WrshLst.Click
        AqarSelect(lJk1KNiAJ1f(283198), lJk1KNiAJ1f(332148), lJk1KNiAJ1f(154376))
    End Sub

    Private Sub MostodaLst_Click(sender As Object, e As EventArgs) Handles MostodaLst.Click
        AqarSelect(lJk1KNiAJ1f(283216), lJk1KNiAJ1f(332164), lJk1KNiAJ1f(154402))
    End Sub

    ''' <summary>
    ''' Enter is swallowed so the focused control never gets it, and a key sequence is sent instead.
    ''' PerformClick does nothing on a disabled item, so these shortcuts follow the Enabled states
    ''' set by ThisIsReadOnly. Left runs MovNxt, Right runs Movprv, Up runs MovLast and Down runs
    ''' MovFrst.
    ''' </summary>
    Private Sub SandS_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter : e.SuppressKeyPress = True : SendKeys.Send(lJk1KNiAJ1f(132770))
            Case Keys.F2 : BNew.PerformClick()
            Case Keys.F3 : BEdt.PerformClick()
            Case Keys.F5 : BSav.PerformClick()
            Case Keys.F7 : BFind.PerformClick()
            Case Keys.F8 : BDelt.PerformClick()
            Case Keys.F11 : BPrnt.PerformClick()
            Case Keys.Escape : BExt.PerformClick()
            Case Keys.Left : MovNxt.PerformClick()
            Case Keys.Up : MovLast.PerformClick()
            Case Keys.Right : Movprv.PerformClick()
            Case Keys.Down : MovFrst.PerformClick()
        End Select
    End Sub

    Private Sub SandS_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        On Error Resume Next
        ' On Error Resume Next also covers ActiveControl being Nothing. Only the two controls
        ' matched by name get their key presses filtered through DigitsOnly.
        Select Case Me.ActiveControl.Name
            Case lJk1KNiAJ1f(148486), lJk1KNiAJ1f(342008)
                DigitsOnly(e, lJk1KNiAJ1f(134408))
            Case Else
        End Select
    End Sub

    Private Sub SheqDatDP_ValueChanged(sender As Object, e As EventArgs) Handles SheqDatDP.ValueChanged
        ' DateFmt is the same format BSav_Click uses when it rebuilds this text from the picker
        ' before saving.
        SheqDatTx.Text = SheqDatDP.Value.ToString(DateFmt)
    End Sub

    Private Sub MountTx_Validated(sender As Object, e As EventArgs) Handles MountTx.Validated
        On Error Resume Next
        ' This formats on leaving the box. TextChanged skips formatting while BSav is enabled, so
        ' this handler covers edit mode. For example, 1500 becomes 1500.00 with the locale's digit
        ' grouping. Setting Text raises MountTx_TextChanged, which refreshes the amount in words.
        MountTx.Text = FormatNumber(ToDbl(MountTx.Text), 2)
    End Sub

    Private Sub AmelNew_Click(sender As Object, e As EventArgs) Handles AmelNew.Click
        ' The dialog is modal, and nothing on this form is reloaded after it closes.
        Dim frm As New Syana
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' This follows the same branching as SandS_Load. It also checks the cheque date picker for any
    ''' non-matching method, so a switch away from the matched method starts with a cheque date set.
    ''' </summary>
    Private Sub PayWayCB_TextChanged(sender As Object, e As EventArgs) Handles PayWayCB.TextChanged
        On Error Resume Next
        If PayWayCB.Text = lJk1KNiAJ1f(155290) Then
            Me_ReadOnly(False)
        Else
            SheqNoLb.Text = PayWayCB.Text & lJk1KNiAJ1f(341620)
            Sheq_DatLb.Text = lJk1KNiAJ1f(341634) & PayWayCB.Text & lJk1KNiAJ1f(341654)
            Me_ReadOnly(True)
            SheqDatDP.Checked = True
        End If
    End Sub

    Private Sub BankNew_Click(sender As Object, e As EventArgs) Handles BankNew.Click
        Try
            Dim frm As New Bank
            frm.ShowDialog()
            ' The rows are cleared before the refill so existing banks aren't listed twice. The
            ' refill reuses the connection and command that SandS_Load gave the adapter.
            ZenmeRixDataSet.Bank.Rows.Clear()
            BanksTableAdapter.Fill(ZenmeRixDataSet.Bank)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub ComisionTx_TextChanged(sender As Object, e As EventArgs) Handles ComisionTx.TextChanged
        ' Formatting happens only outside editing. Setting Text raises this handler again, and
        ' that second pass gets text that is already formatted. If anything throws, the commission
        ' resets to 0.
        Try
            If BSav.Enabled = False Then
                ComisionTx.Text = FormatNumber(ToDbl(ComisionTx.Text), 2)
            End If
        Catch ex As Exception
            ComisionTx.Text = 0
        End Try
    End Sub

    Private Sub ComisionTx_Validated(sender As Object, e As EventArgs) Handles ComisionTx.Validated
        On Error Resume Next
        ' This formats on leaving the box, the same way as MountTx_Validated, because TextChanged
        ' leaves the text alone while BSav is enabled.
        ComisionTx.Text = FormatNumber(ToDbl(ComisionTx.Text), 2)
    End Sub


    ''' <summary>
    ''' Picking an owner directly resets the party ID and the property ID, number, name and type to
    ''' 0 or empty. The record then links only to this owner, and the owner's payment method and
    ''' bank fill in from the owner row.
    ''' </summary>
    Private Sub MalkBros_Click(sender As Object, e As EventArgs) Handles MalkBros.Click
        Try
            ShowBrowse(lJk1KNiAJ1f(154512) & WorkYear, lJk1KNiAJ1f(154712), lJk1KNiAJ1f(154730))
            If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                MalkIDTx.Text = SelectedCustId
                MalkNoTX.Text = CustBros.BrosNo.Text
                MalkNamATX.Text = CustBros.BrosNam.Text
                AmelIDTx.Text = 0
                AqarIDTx.Text = 0
                AqarNoTX.Text = 0
                AqarNamATX.Text = ""
                TypTx.Text = ""
                NamTx.Text = CustBros.BrosNam.Text
                ' The return value is ignored, and the row is read through Qry.Tbl instead. If
                ' there is no row, Rows(0) throws and the Catch shows the message, with the owner
                ' fields already replaced.
                Qry.RunQuery(lJk1KNiAJ1f(319448) & MalkIDTx.Text, False)
                With Qry.Tbl.Rows(0)
                    PayWayCB.Text = .Item(lJk1KNiAJ1f(26516)).ToString
                    BankTx.Text = .Item(lJk1KNiAJ1f(26476)).ToString
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub Botn_Bros1_Click(sender As Object, e As EventArgs) Handles Botn_Bros1.Click
        Try
            ' The darker color stays until BrosMenu_Closed restores HeaderColor. The menu opens 28
            ' by 24 pixels from the button's top-left corner.
            Botn_Bros1.BackColor = SystemColors.ControlDarkDark
            ContextMenuStrip1.Show(Botn_Bros1, 28, 24)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BrosMenu_Closed(sender As Object, e As ToolStripDropDownClosedEventArgs) Handles ContextMenuStrip1.Closed
        Botn_Bros1.BackColor = HeaderColor
    End Sub

    ''' <summary>
    ''' This writes the chosen count to the settings file before reloading. The reload runs
    ''' Snd_Sarf_LoadFun inside a modal WaitForm, and the Using block disposes that form after it
    ''' closes. Afterwards the label is refreshed and the last row is selected. TSMAll passes 0.
    ''' </summary>
    Private Sub SetShownRows(rowCount As Integer)
        Try
            AppIni.WriteString(lJk1KNiAJ1f(171472), lJk1KNiAJ1f(2966), ToInt(rowCount, 0))
            Using waitFrm As New WaitForm(AddressOf Snd_Sarf_LoadFun)
                waitFrm.ShowDialog(Me)
            End Using
            ViowRowLbl.Text = PrintValue(lJk1KNiAJ1f(2966))
            SandsBS.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub TSM1_Click(sender As Object, e As EventArgs) Handles TSM1.Click
        SetShownRows(1)
    End Sub

    Private Sub TSM5_Click(sender As Object, e As EventArgs) Handles TSM5.Click
        SetShownRows(5)
    End Sub

    Private Sub TSM10_Click(sender As Object, e As EventArgs) Handles TSM10.Click
        SetShownRows(10)
    End Sub

    Private Sub TSM25_Click(sender As Object, e As EventArgs) Handles TSM25.Click
        SetShownRows(25)
    End Sub

    Private Sub TSM50_Click(sender As Object, e As EventArgs) Handles TSM50.Click
        SetShownRows(50)
    End Sub

    Private Sub TSM100_Click(sender As Object, e As EventArgs) Handles TSM100.Click
        SetShownRows(100)
    End Sub

    Private Sub TSM500_Click(sender As Object, e As EventArgs) Handles TSM500.Click
        SetShownRows(500)
    End Sub

    Private Sub TSM1000_Click(sender As Object, e As EventArgs) Handles TSM1000.Click
        SetShownRows(1000)
    End Sub


End Class
