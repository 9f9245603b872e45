Partial Public Class Mostodat
    Inherits Form

    ''' <summary>
    ''' Handles editing, cancelling, saving, searching and keyboard shortcuts for the property
    ''' record form bound to MftyhBindingSource. BEdt_Click records the current number and name in
    ''' OldAqarNo and OldAqarName. BSav_Click compares against them to decide whether to check that
    ''' the number is unique and whether to carry a rename into related rows, so these checks depend
    ''' on Edit having run first. Save builds one SQL batch from resource fragments and form values
    ''' and runs it through Qry.RunDml. Success is judged by the result equalling the okeey
    ''' resource. EnableTools switches the form between browse and edit states.
    ''' </summary>
    Private ReadOnly Qry As New ClssQyery
    Private OldAqarNo As String
    Private DmlSql As String
    Private DmlResult As String
    Private OldAqarName As String

    ''' <summary>
    ''' Takes the snapshot before edit mode starts, then disables the contract button. The owner
    ''' picker is also locked while the property is marked as rented.
    ''' </summary>
    Private Sub BEdt_Click(sender As Object, e As EventArgs) Handles BEdt.Click
        Try
            OldAqarNo = AqarNoTx.Text
            OldAqarName = AqarNamATx.Text
            EnableTools(False, True)
            Add_New.Text = My.Resources.menadoob_1
            AqdEgar.Enabled = False
            If MoagrahCB.Checked Then MalkBros.Enabled = False
            ' The date picker is ticked only when DatTx parses as a date. BSav_Click writes an
            ' empty DatTx whenever it is unticked, so a blank date stays blank.
            If IsDate(DatTx.Text) Then DatDP.Checked = True Else DatDP.Checked = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TakeefCB_CheckedChanged(sender As Object, e As EventArgs) Handles TakeefCB.CheckedChanged
        Try
            If TakeefCB.Checked Then
                TakeefCB.Text = My.Resources.taamk
            Else
                TakeefCB.Text = My.Resources.Fark
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' When the button shows the cancel caption, pending edits are dropped and browse mode returns.
    ''' The form then closes if no records remain. With any other caption it simply closes.
    ''' </summary>
    Private Sub Bebext_Click(sender As Object, e As EventArgs) Handles BExt.Click
        Try
            If BExt.Text = My.Resources.ElgaeSawaa Then
                MftyhBindingSource.CancelEdit()
                EnableTools(True, False)
                If MftyhBindingSource.Count = 0 Then Close()
            Else : Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub


    ''' <summary>
    ''' Enter is suppressed and turned into Tab, so it moves focus instead of reaching the control.
    ''' Function keys click the toolbar buttons. The arrows map Left to MovNxt, Right to Movprv, Up
    ''' to MovLast and Down to MovFrst.
    ''' </summary>
    Private Sub ChnkRentStatus(sender As Object, n As KeyEventArgs) Handles Me.KeyDown
        On Error Resume Next
        Select Case n.KeyCode
            Case Keys.Enter
                n.SuppressKeyPress = True
                SendKeys.Send("{tab}")
            Case Keys.F2 : BNew.PerformClick()
            Case Keys.F3 : BEdt.PerformClick()
            Case Keys.F5 : BSav.PerformClick()
            Case Keys.F7 : BFind.PerformClick()
            Case Keys.F8 : BDelt.PerformClick()
            Case Keys.F9 : BPrnt.PerformClick()
            Case Keys.Escape : BExt.PerformClick()
            Case Keys.Left : MovNxt.PerformClick()
            Case Keys.Up : MovLast.PerformClick()
            Case Keys.Right : Movprv.PerformClick()
            Case Keys.Down : MovFrst.PerformClick()
        End Select
    End Sub


    Private Sub BSav_Click(sender As Object, e As EventArgs) Handles BSav.Click
        Try
            DmlResult = My.Resources.okeey
            ' DatTx is synced from the picker first, so the SQL below uses the picker's value
            ' formatted with DateFmt.
            If DatDP.Checked Then DatTx.Text = DatDP.Value.ToString(DateFmt) Else DatTx.Text = ""
            ' Checks run in order: number, owner, name. Each failure shows a message, focuses the
            ' field or opens the owner browser, and exits before any database call.
            If Trim(AqarNoTx.Text).Length < 1 Then ShowMessage(My.Resources.MndobBlank, False, False, My.Resources.MsgInfo, Color.Blue) : AqarNoTx.Focus() : Exit Sub
            If ToInt(MalkIDTx.Text) = 0 Then ShowMessage(My.Resources.adkhalAlmalek, False, False, My.Resources.MsgInfo, Color.Blue) : MalkBros.PerformClick() : Exit Sub
            ' A name shorter than four characters is rejected. For example, "abc" (length 3) stops
            ' the save.
            If AqarNamATx.Text.Length < 4 Then ShowMessage(My.Resources.AqarNameE, False, False, My.Resources.MsgInfo, Color.Blue) : AqarNamATx.Focus() : Exit Sub

            ' The uniqueness count runs only when the number differs from OldAqarNo. If it returns
            ' 1 or more in this branch, the save is refused.
            If AqarNoTx.Text <> OldAqarNo Then If Qry.IntFn(My.Resources.menAqardy & AqarNoTx.Text & My.Resources.LBranch & BranchId, False) >= 1 Then ShowMessage(My.Resources.ExistMndobNo, False, False, My.Resources.MsgInfo, Color.Blue) : Exit Sub
            ' An AqarIDTx value below 1 means the record has no ID yet. The delMostadTrans
            ' statement runs first, and the save stops unless it returns okeey. Then the integer
            ' returned by the AddMandob query becomes the ID used at the end of the update.
            If ToInt(AqarIDTx.Text) < 1 Then
                DmlResult = Qry.RunDml(My.Resources.delMostadTrans & ToInt(BranchId) & My.Resources.LMalkID & ToInt(MalkIDTx.Text) & My.Resources.LAqarNO & AqarNoTx.Text & My.Resources.LAqardName, False)
                If DmlResult <> My.Resources.okeey Then Exit Sub
                AqarIDTx.Text = Qry.IntFn(My.Resources.AddMandob & BranchId & My.Resources.AddMandobNo & AqarNoTx.Text & My.Resources.AddMandobEnd, False)
            End If
            ' Number fields pass through ToInt or ToDbl, while text fields go in as typed. The
            ' fragments must stay in this order because each resource piece comes before the value
            ' that follows it.
            DmlSql = My.Resources.EdtMostadat & ToInt(MalkIDTx.Text) & My.Resources.lg2 & ToInt(BranchId) & My.Resources.lg3 & ToInt(DataModule.LoginUserNo) & My.Resources.SetAqarNo & AqarNoTx.Text _
                     & My.Resources.SetAqarName & AqarNamATx.Text & My.Resources.setDT & SakNoTx.Text & My.Resources.Sakdate & FormatDate(DatTx.Text, DateFmt) _
                     & My.Resources.comma & DatTx.Text & My.Resources.AqarStat & AqarStatCB.Text & My.Resources.Waghh & WaghhCB.Text & My.Resources.SomPric & ToDbl(SomPricTx.Text) & My.Resources.EgarPrice & ToDbl(EgarPricTx.Text) & My.Resources.VatTax & ToDbl(VatTaxTx.Text) & My.Resources.ShmlTol & ToDbl(ShmalTolTx.Text) & My.Resources.GnoobTol & ToDbl(GnobTolTx.Text) & My.Resources.ShraqTol & ToDbl(ShrqTolTx.Text) & My.Resources.GrbTol & ToDbl(GrbTolTx.Text) & My.Resources.masahh & ToDbl(MesahTx.Text)
            DmlSql = DmlSql & My.Resources.notes & NotsTx.Text & My.Resources.adress & AdresATx.Text & My.Resources.ResC & ToInt(CountryCb.SelectedValue) & My.Resources.Ahyia & ToInt(CityCb.SelectedValue) _
                             & My.Resources.gnsAgara & AqarAgeTx.Text & My.Resources.mqs_no & LoctionTx.Text & My.Resources.tashotyb & TashtebTypCB.Text & My.Resources.TakeefKahrba & BoolToInt(TakeefCB.Checked) _
                             & My.Resources.ramAdad & ToInt(RomAddTx.Text) & My.Resources.ramHmm & ToInt(HamamatAddTx.Text) _
                             & My.Resources.garagetyp & AqarGhrdTX.Text & My.Resources.AqarID & AqarIDTx.Text

            ' Runs only when the name changed and the old name is longer than two characters. It
            ' appends five update fragments, each swapping OldAqarName for the new name, so the
            ' rename runs in the same batch as the main update.
            If OldAqarName <> AqarNamATx.Text And OldAqarName.Length > 2 Then DmlSql = DmlSql & My.Resources.childorderTransUpdate & AqarNamATx.Text & My.Resources.FromChildordTransColumnToUpdate & OldAqarName & My.Resources.childordTrans2 & AqarNamATx.Text & My.Resources.FromChildordTransColumnToUpdate & OldAqarName & My.Resources.childordTrans3 & AqarNamATx.Text & My.Resources.FromChildordTransColumnToUpdate & OldAqarName & My.Resources.childordTrans4 & AqarNamATx.Text & My.Resources.FromChildordTransColumnToUpdate & OldAqarName & My.Resources.childordTransupdate2 & AqarNamATx.Text & My.Resources.FromChildordTransColumnToUpdate & OldAqarName & My.Resources.childordTransupdate3

            DmlResult = Qry.RunDml(DmlSql, False)
            ' On success the form returns to browse mode and commits the binding edit. On failure
            ' the returned text is shown and the form stays in edit mode.
            If DmlResult = My.Resources.okeey Then EnableTools(True, False) : MftyhBindingSource.EndEdit() Else MsgBox(DmlResult, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Searching works only while BFind shows the search caption. The browse list is limited to
    ''' BranchId, and on OK the binding moves to the row whose ID equals SelectedCustId.
    ''' </summary>
    Private Sub Findbutton_Click(sender As Object, e As EventArgs) Handles BFind.Click
        Try
            If BFind.Text = My.Resources.Bahtha Then
                ShowBrowse(My.Resources.AqarNoinMostah & BranchId, My.Resources.KhedmatbahtHa, My.Resources.bahthMaAqar)

                If CustBros.DialogResult = DialogResult.OK Then

                    Dim i As Integer = MftyhBindingSource.Find(My.Resources.ID, SelectedCustId)
                    MftyhBindingSource.Position = i
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every record move: reformats the amounts to two decimals and refreshes the rented
    ''' captions through MoagrahTxIaf.
    ''' </summary>
    Private Sub TxtLeave(sender As Object, e As EventArgs) Handles MftyhBindingSource.PositionChanged
        On Error Resume Next
        SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
        EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
        EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
        If MoagrahCB.Checked Then MoagrahTxIaf(True) Else MoagrahTxIaf(False)
    End Sub

    ''' <summary>
    ''' Key presses are filtered by the active control's name. Two fields call DigitsOnly with an
    ''' empty extra set. The price and length fields pass NumKeys as the extra set.
    ''' </summary>
    Private Sub PressEnterMostodtFrm(sender As Object, n As KeyPressEventArgs) Handles Me.KeyPress
        On Error Resume Next
        Select Case Me.ActiveControl.Name
            Case My.Resources.SakNoT, My.Resources.SComgD : DigitsOnly(n, "")
            Case My.Resources.SomPricN, My.Resources.EgarPriceN, My.Resources.VatTaxN, My.Resources.ShmlTolN, My.Resources.GnoobTolN, My.Resources.ShraqTolN, My.Resources.GrbTolN, My.Resources.msahh : DigitsOnly(n, My.Resources.NumKeys)
        End Select
    End Sub
End Class
