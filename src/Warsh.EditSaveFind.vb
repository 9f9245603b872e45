Imports System.Resources

Partial Public Class Warsh
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Query object this file uses for the duplicate-number check, the insert, the id lookup and
    ''' the update.
    ''' </summary>
    Private ReadOnly DlE As New ClssQyery
    ''' <summary>
    ''' Unit number as it was when editing began. BEdt_Click fills it and BNew_Click clears it, and
    ''' BSav_Click compares against it to decide whether the uniqueness check runs.
    ''' </summary>
    Private Nm As String
    Private SqlTxt As String
    ''' <summary>
    ''' Holds the last RunDml result. BSav_Click first sets it to resource 130146, and a save counts
    ''' as done only when RunDml returns that same string.
    ''' </summary>
    Private Rslt As String
    ''' <summary>
    ''' Unit name as it was when editing began. BSav_Click compares against it to decide whether the
    ''' rename statements are added.
    ''' </summary>
    Private NameCust As String

    Private Sub BEdt_Click(e As Object, n As EventArgs) Handles BEdt.Click
        Try

            ' Both snapshots are taken before the fields become editable, so they still hold the
            ' stored values.
            Nm = AqarNoTx.Text
            NameCust = AqarNamATx.Text
            SetEditMode(False, True)
            Add_New.Text = GetStringResource(134414)
            AqdEgar.Enabled = False
            ' While the unit is leased, the owner browse stays disabled during the edit.
            If MoagrahCB.Checked Then MalkBros.Enabled = False
            ' The picker's check box shows whether the stored text holds a date, so an empty date
            ' stays unchecked.
            If IsDate(DatTx.Text) Then DatDP.Checked = True Else DatDP.Checked = False

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TakeefCB_CheckedChanged(e As Object, n As EventArgs) Handles TakeefCB.CheckedChanged
        Try
            If TakeefCB.Checked Then TakeefCB.Text = GetStringResource(184006) Else TakeefCB.Text = GetStringResource(183182)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BExt_Click(e As Object, n As EventArgs) Handles BExt.Click
        Try
            ' The caption is checked first: with the resource 132728 caption the edit is
            ' cancelled, otherwise the form closes. Closing after a cancel happens only when no
            ' record is left to show.
            If BExt.Text = GetStringResource(132728) Then
                FormBS.CancelEdit()
                SetEditMode(True, False)
                If FormBS.Count = 0 Then Me.Close()
            Else
                Me.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub Warsh_KeyDown(e As Object, n As KeyEventArgs) Handles Me.KeyDown
        ' A shortcut whose button fails is skipped silently.
        On Error Resume Next

        Select Case n.KeyCode
            Case Keys.Enter
                n.SuppressKeyPress = True
                SendKeys.Send(GetStringResource(132770))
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
            Case Keys.F9
                BPrnt.PerformClick()
            Case Keys.Escape
                BExt.PerformClick()
            ' Left goes to MovNxt and Right to Movprv, while Up goes to MovLast and Down to
            ' MovFrst.
            Case Keys.Left
                MovNxt.PerformClick()
            Case Keys.Up
                MovLast.PerformClick()
            Case Keys.Right
                Movprv.PerformClick()
            Case Keys.Down
                MovFrst.PerformClick()
        End Select
    End Sub

    Private Sub BSav_Click(e As Object, n As EventArgs) Handles BSav.Click

        Try

            Rslt = GetStringResource(130146)
            ' The picker's value is copied into DatTx before validation, so the statement below
            ' reads DatTx. An unchecked picker saves an empty date.
            If DatDP.Checked Then DatTx.Text = DatDP.Value.ToString(DateFmt) Else DatTx.Text = ""

            ' Checks run in order and each one exits before any database write. Trim makes a
            ' number of only spaces count as empty.
            If Trim(AqarNoTx.Text).Length < 1 Then
                ShowMessage(GetStringResource(184020), False, False, My.Resources.MsgInfo, Color.Blue)
                AqarNoTx.Focus() : Exit Sub
            ElseIf ToInt(MalkIDTx.Text, 0) = 0 Then
                ShowMessage(GetStringResource(184064), False, False, My.Resources.MsgInfo, Color.Blue)
                MalkBros.PerformClick() : Exit Sub
            ElseIf AqarNamATx.Text.Length < 4 Then
                ShowMessage(GetStringResource(184110), False, False, My.Resources.MsgInfo, Color.Blue)
                AqarNamATx.Focus() : Exit Sub
            ElseIf AqarNoTx.Text <> Nm Then
                If Not (DlE.IntFn(GetStringResource(272036) & AqarNoTx.Text & GetStringResource(169704) & WorkYear, False) < 1) Then
                    ShowMessage(GetStringResource(184250), False, False, My.Resources.MsgInfo, Color.Blue) : Exit Sub
                End If
            End If
            ' A missing or non-numeric id gives 0 here, which marks a new unit. A row is inserted
            ' first, and its id is read back by year and number so the update below has a row to
            ' target.
            If ToInt(AqarIDTx.Text, 0) < 1 Then
                Rslt = DlE.RunDml(GetStringResource(272132) & ToInt(WorkYear, 0) & GetStringResource(130114) & ToInt(MalkIDTx.Text, 0) & GetStringResource(130120) & AqarNoTx.Text & GetStringResource(130138), False)
                ' A failed insert ends the save with no message and leaves the form in edit mode.
                If Rslt <> GetStringResource(130146) Then Exit Sub
                AqarIDTx.Text = DlE.IntFn(GetStringResource(272244) & WorkYear & GetStringResource(184518) & AqarNoTx.Text & GetStringResource(133862), False)
            End If
            ' A single update writes every field. The row is chosen by AqarIDTx, which is appended
            ' last.
            SqlTxt = GetStringResource(272340) & ToInt(MalkIDTx.Text, 0) & GetStringResource(134510) & ToInt(WorkYear, 0) & GetStringResource(134540) & ToInt(BranchId, 0) & GetStringResource(184604) & AqarNoTx.Text & GetStringResource(150524) & AqarNamATx.Text & GetStringResource(184632) & SakNoTx.Text & GetStringResource(150638) & FormatDate(DatTx.Text, GetStringResource(142192)) & GetStringResource(150660) & DatTx.Text & GetStringResource(184660) & AqarStatCB.Text & GetStringResource(184728) & WaghhCB.Text & GetStringResource(184756) & ToDbl(SomPricTx.Text) & GetStringResource(184786) & ToDbl(EgarPricTx.Text) & GetStringResource(184818) & ToDbl(VatTaxTx.Text) & GetStringResource(184842) & ToDbl(ShmalTolTx.Text) & GetStringResource(180010) & ToDbl(GnobTolTx.Text) & GetStringResource(180038) & ToDbl(ShrqTolTx.Text) & GetStringResource(180066) & ToDbl(GrbTolTx.Text) & GetStringResource(180092) & ToDbl(MesahTx.Text) & GetStringResource(253524) & NotsTx.Text & GetStringResource(170364) & AdresATx.Text & GetStringResource(180154) & ToInt(CountryCb.SelectedValue, 0) & GetStringResource(180188) & ToInt(CityCb.SelectedValue, 0) & GetStringResource(253548) & AqarAgeTx.Text & GetStringResource(253578) & LoctionTx.Text & GetStringResource(270076) & TashtebTypCB.Text & GetStringResource(249818) & BoolToInt(TakeefCB.Checked) & GetStringResource(270116) & ToInt(RomAddTx.Text, 0) & GetStringResource(249932) & ToInt(HamamatAddTx.Text, 0) & GetStringResource(253788) & AqarGhrdTX.Text & GetStringResource(250002) & AqarIDTx.Text

            ' Rename statements are added only when the old name was longer than two characters
            ' and has changed. Each statement pairs the new name with the old one.
            If NameCust <> AqarNamATx.Text And NameCust.Length > 2 Then
                SqlTxt &= GetStringResource(185044) & AqarNamATx.Text & GetStringResource(185112) & NameCust & GetStringResource(185152) & AqarNamATx.Text & GetStringResource(185112) & NameCust & GetStringResource(185230) & AqarNamATx.Text & GetStringResource(185112) & NameCust & GetStringResource(185308) & AqarNamATx.Text & GetStringResource(185112) & NameCust & GetStringResource(185394) & AqarNamATx.Text & GetStringResource(185112) & NameCust & GetStringResource(185474)

            End If

            Rslt = DlE.RunDml(SqlTxt, False)
            ' On success the form returns to view mode and the binder commits. On failure the
            ' returned text is shown and editing continues.
            If Rslt = GetStringResource(130146) Then
                SetEditMode(True, False)
                FormBS.EndEdit()
            Else
                MsgBox(Rslt, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BFind_Click(e As Object, n As EventArgs) Handles BFind.Click
        Try

            ' The browse runs only while the button shows the resource 147018 caption.
            If BFind.Text = GetStringResource(147018) Then
                ShowBrowse(GetStringResource(272396) & WorkYear, GetStringResource(185876), GetStringResource(154266))
                If CustBros.DialogResult = DialogResult.OK Then
                    ' The picked id is looked up in the binder column named by resource 4758.
                    Dim ind = FormBS.Find(GetStringResource(4758), SelectedCustId)
                    FormBS.Position = ind
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' On every record move the four amounts are shown again with two decimals, and the lease
    ''' captions follow the leased box.
    ''' </summary>
    Private Sub FormatPrices(e As Object, n As EventArgs) Handles FormBS.PositionChanged
        On Error Resume Next
        Me.SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
        Me.EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
        Me.VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
        Me.EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)

        If MoagrahCB.Checked Then UpdtWarshLbl(True) Else UpdtWarshLbl(False)
    End Sub

    Private Sub Warsh_KeyPress(e As Object, n As KeyPressEventArgs) Handles Me.KeyPress
        On Error Resume Next
        ' Keys are filtered by the focused control's name. If nothing has focus, the error is
        ' skipped. The first two names get an empty second argument, and the other eight get
        ' resource 134408.
        Select Case ActiveControl.Name
            Case GetStringResource(183320), GetStringResource(185900)
                DigitsOnly(n, "")
            Case GetStringResource(138378), GetStringResource(138470), GetStringResource(183474), GetStringResource(178792), GetStringResource(178774), GetStringResource(178812), GetStringResource(178836), GetStringResource(178858)
                DigitsOnly(n, GetStringResource(134408))
        End Select
    End Sub

End Class
