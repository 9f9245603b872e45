' Manages one unit's rental contract, the grid's row-view limit and two print actions.
' AqdEgar_Click opens the Akod dialog, prefilling it only when no contract is marked. It then
' queries AqarQry.TxtFn with WorkYear and the unit id, and sets MoagrahCB, SetAqdStat and AkdNoTx
' from the result. SetViewLimit stores a row count in AppIni before SrcMrakez runs under a
' WaitForm, and each TSM item passes its own count.
Imports ExcelDataReader
Imports ZenmeRix.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ
Imports System.ComponentModel

Partial Public Class Mrakez
    Inherits Form

    ''' <summary>
    ''' Opens the contract dialog, then re-reads this unit's contract number through
    ''' AqarQry.TxtFn so that MoagrahCB, AkdNoTx and SetAqdStat reflect whatever the dialog
    ''' saved or removed.
    ''' </summary>
    Private Sub AqdEgar_Click(sender As Object, e As EventArgs) Handles AqdEgar.Click
        Try

            ' AkodFiltr wraps AkdNoTx's current text in two fixed parts, so an empty label leaves
            ' only those fixed parts.
            Dim AkodFrm As New Akod With {.AkodFiltr = lJk1KNiAJ1f(186814) + AkdNoTx.Text + lJk1KNiAJ1f(133862)}

            ' The unit, owner, VAT and rent fields are copied only when no contract is checked;
            ' otherwise the dialog opens with just the filter.
            If MoagrahCB.Checked = False Then
                AkodFrm.typidx = CalendarIndex(AqdEgar)
                PresetAkod = True
                ' ToInt falls back to 0, so an empty or non-numeric id sends 0 to the dialog and
                ' later to the query.
                AkodFrm.AqarIdAkod = ToInt(AqarIDTx.Text, 0)
                AkodFrm.TypAkod = lJk1KNiAJ1f(2830)
                AkodFrm.AqarNoAkod = AqarNoTx.Text
                AkodFrm.AqarNamAkod = AqarNamATx.Text
                ' This joins TypAkod, the unit id and a fixed suffix, so an id of 42 places "42"
                ' between the other two parts.
                AkodFrm.AqarIdMultiAkod = AkodFrm.TypAkod & AkodFrm.AqarIdAkod & lJk1KNiAJ1f(130114)

                AkodFrm.MalkIdAkod = ToInt(MalkIDTx.Text, 0)
                AkodFrm.MalkNoAkod = MalkNoTx.Text
                AkodFrm.MalkNamAkod = MalkNamATx.Text
                AkodFrm.MultiAkod = 1
                AkodFrm.VatTaxAkod = ToDbl(VatTaxTx.Text)
                AkodFrm.PricEgarAkod = ToDbl(EgarPricTx.Text)
            End If

            AkodFrm.ShowDialog()
            ' The dialog is disposed explicitly because a form shown with ShowDialog is not
            ' disposed when it closes.
            AkodFrm.Dispose()

            Dim RVar As String = ""
            RVar = AqarQry.TxtFn(lJk1KNiAJ1f(186858) & WorkYear & lJk1KNiAJ1f(255894) & ToInt(AqarIDTx.Text, 0) & lJk1KNiAJ1f(187014), False)

            ' Because of Trim, a result of only spaces counts as no contract and clears the
            ' checkbox and label.
            If Trim(RVar).Length > 0 Then
                MoagrahCB.Checked = True
                SetAqdStat(True)
                AkdNoTx.Text = RVar
            Else
                MoagrahCB.Checked = False
                SetAqdStat(False)
                AkdNoTx.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub AkdNoTx_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles AkdNoTx.LinkClicked
        ' An empty label has nothing to open. PerformClick runs the same path as the button, so
        ' the state is also refreshed afterwards.
        If AkdNoTx.Text.Length > 0 Then
            AqdEgar.PerformClick()
        End If
    End Sub

    Private Sub SetViewLimit(s As Integer)
        Try
            ' The limit is stored before the wait form runs SrcMrakez. The label and the move to
            ' the last row follow that run.
            AppIni.WriteString(lJk1KNiAJ1f(171472), lJk1KNiAJ1f(2830), CStr(ToInt(CStr(s), 0)))
            Using waitDlg As New WaitForm(AddressOf SrcMrakez)
                waitDlg.ShowDialog(Me)
            End Using
            ViowRowLbl.Text = PrintValue(lJk1KNiAJ1f(2830))
            ' Selects the last row of the reloaded binding source.
            MrakezBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TSM1_Click(sender As Object, e As EventArgs) Handles TSM1.Click
        SetViewLimit(1)
    End Sub

    Private Sub TSM5_Click(sender As Object, e As EventArgs) Handles TSM5.Click
        SetViewLimit(5)
    End Sub

    Private Sub TSM10_Click(sender As Object, e As EventArgs) Handles TSM10.Click
        SetViewLimit(10)
    End Sub

    Private Sub TSM25_Click(sender As Object, e As EventArgs) Handles TSM25.Click
        SetViewLimit(25)
    End Sub

    Private Sub TSM50_Click(sender As Object, e As EventArgs) Handles TSM50.Click
        SetViewLimit(50)
    End Sub

    Private Sub TSM100_Click(sender As Object, e As EventArgs) Handles TSM100.Click
        SetViewLimit(100)
    End Sub

    Private Sub TSM500_Click(sender As Object, e As EventArgs) Handles TSM500.Click
        SetViewLimit(500)
    End Sub

    Private Sub TSM1000_Click(sender As Object, e As EventArgs) Handles TSM1000.Click
        SetViewLimit(1000)
    End Sub

    Private Sub TSMAll_Click(sender As Object, e As EventArgs) Handles TSMAll.Click
        ' The All item passes 0; every other item passes a positive count.
        SetViewLimit(0)
    End Sub

    Private Sub RB_Mstagry_Click(sender As Object, e As EventArgs) Handles RB_Mstagry.Click
        PrintCustomerBills(lJk1KNiAJ1f(162538), lJk1KNiAJ1f(2830))
    End Sub

    Private Sub RB_Mosafat_Click(sender As Object, e As EventArgs) Handles RB_Mosafat.Click
        Try
            ' The adapter's SELECT text is replaced before printing, with the current time
            ' formatted by DateFmt.
            FrmRepV.ReportTA.SelectCommand.CommandText = lJk1KNiAJ1f(140308) & Now.ToString(DateFmt) & lJk1KNiAJ1f(140366) & ToHijri(Now, DateFmt) & lJk1KNiAJ1f(255958) & WorkYear
            ' The report filter is fixed text followed by the current WorkYear.
            Dim RepWhere As String = lJk1KNiAJ1f(256096) & WorkYear
            ShowReport(lJk1KNiAJ1f(257814), CStr(0), lJk1KNiAJ1f(2830), lJk1KNiAJ1f(257846), RepWhere, FrmRepV.AqareDS.Mrakez, lJk1KNiAJ1f(141010), True, "", Nothing)
        Catch ex As Exception
            ' Errors here go to ShowReportError, not to the MsgBox the other handlers use.
            ShowReportError(ex.Message)
        End Try
    End Sub

    Private Sub AqarStatCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AqarStatCB.SelectedIndexChanged
        ' SetAqdStat runs only while BSav is enabled, so changing the status otherwise leaves the
        ' contract-dependent state untouched.
        If BSav.Enabled = True Then
            SetAqdStat(MoagrahCB.Checked)
        End If
    End Sub
End Class
