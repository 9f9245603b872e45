Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Public Class Room
    Inherits System.Windows.Forms.Form

    Private ReadOnly myonj As New ClssQyery

    ''' <summary>
    ''' Opens the contract form for this unit, then reads the contract link back from the database,
    ''' so the checkbox and the link show whatever the dialog saved.
    ''' </summary>
    Private Sub AqdEgar_Click(sender As Object, e As EventArgs) Handles AqdEgar.Click
        Try
            '===========================
            Dim ifrm As New Akod With {.AkodFiltr = "Amaken.FacilitiesID like '%" & AkdNoTx.Text & "%'"}
            '=====================
            If MoagrahCB.Checked = False Then
                ' The unit, owner, VAT and rent values are copied in only when no contract is
                ' linked yet, so a new contract starts prefilled. A linked unit opens with only
                ' the filter.
                ifrm.typidx = CalendarIndex(AqdEgar)
                PresetAkod = True
                ifrm.AqarIdAkod = ToInt(AqarIDTx.Text, 0)
                ifrm.TypAkod = "Amaken"
                ifrm.AqarNoAkod = AqarNoTx.Text
                ' The contract's property name joins the unit name, the AsasCB text and the unit
                ' number, with Arabic connecting words between them.
                ifrm.AqarNamAkod = AmarNamTx.Text & " لسنة " & AsasCB.Text & " عدد " & AqarNoTx.Text
                ifrm.AqarIdMultiAkod =
                    ifrm.TypAkod & CType(ifrm.AqarIdAkod, String) & " )"
                ifrm.MalkIdAkod = ToInt(MalkIDTx.Text, 0)
                ifrm.MalkNoAkod = MalkNoTx.Text
                ifrm.MalkNamAkod = MalkNamATx.Text
                ifrm.MultiAkod = 1
                ifrm.VatTaxAkod = ToDbl(VatTaxTx.Text)
                ifrm.PricEgarAkod = ToDbl(EgarPricTx.Text)
            End If
            ifrm.ShowDialog()
            ifrm.Dispose()
            ' The lookup runs after the dialog closes and matches contracts by WorkYear and this
            ' unit's ID. The id it returns becomes the link text.
            Dim TxtFnVar As String = myonj.TxtFn(
                "select Akds.id from Akds where Akds.OperationsID=" & CStr(WorkYear) &
                " And Akds.OwnersID=" & CStr(ToInt(AqarIDTx.Text, 0)) & "", False)
            ' A blank or whitespace result unchecks the box and clears the link, so a unit whose
            ' contract is gone shows as unlinked.
            If Trim(TxtFnVar).Length > 0 Then
                MoagrahCB.Checked = True
                UpdateAqdText(True)
                AkdNoTx.Text = TxtFnVar
            Else
                MoagrahCB.Checked = False
                UpdateAqdText(False)
                AkdNoTx.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub AkdNoTx_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles AkdNoTx.LinkClicked

        ' An empty link has nothing to open, so the click is ignored. Otherwise the button handler
        ' reopens the contract form, filtered on this number.
        If AkdNoTx.Text.Length > 0 Then _
            AqdEgar.PerformClick()
    End Sub

    Private Sub SetRowCount(count As Integer)
        Try

            ' The row count is written under the "Printing" section's Amaken key before Doms_ runs
            ' in the modal wait form. The label then reads the same key back.
            AppIni.WriteString("Printing", "Amaken",
                CStr(ToInt(CType(count, String), 0)))
            Using waitFrm As New WaitForm(AddressOf Doms_)
                waitFrm.ShowDialog(Me)
            End Using

            ViowRowLbl.Text = PrintValue("Amaken")
            MalkBindSor.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TSM1_Click(sender As Object, e As EventArgs) Handles TSM1.Click
        SetRowCount(1)
    End Sub

    Private Sub TSM5_Click(sender As Object, e As EventArgs) Handles TSM5.Click
        SetRowCount(5)
    End Sub

    Private Sub TSM10_Click(sender As Object, e As EventArgs) Handles TSM10.Click
        SetRowCount(10)
    End Sub

    Private Sub TSM25_Click(sender As Object, e As EventArgs) Handles TSM25.Click
        SetRowCount(25)
    End Sub

    Private Sub TSM50_Click(sender As Object, e As EventArgs) Handles TSM50.Click
        SetRowCount(50)
    End Sub

    Private Sub TSM100_Click(sender As Object, e As EventArgs) Handles TSM100.Click
        SetRowCount(100)
    End Sub

    Private Sub TSM500_Click(sender As Object, e As EventArgs) Handles TSM500.Click
        SetRowCount(500)
    End Sub

    Private Sub TSM1000_Click(sender As Object, e As EventArgs) Handles TSM1000.Click
        SetRowCount(1000)
    End Sub

    ''' <summary>
    ''' 0 asks for every row rather than a fixed count.
    ''' </summary>
    Private Sub TSMAll_Click(sender As Object, e As EventArgs) Handles TSMAll.Click
        SetRowCount(0)
    End Sub

    Private Sub RB_Mstagry_Click(sender As Object, e As EventArgs) Handles RB_Mstagry.Click
        PrintCustomerBills("stgryb", "Amaken")
    End Sub

    Private Sub RB_Mosafat_Click(sender As Object, e As EventArgs) Handles RB_Mosafat.Click
        PrintCustomerProperties("Amaken")
    End Sub

    Private Sub AqarStatCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AqarStatCB.SelectedIndexChanged
        ' The contract text is refreshed only while a record is being added or edited, so index
        ' changes made while browsing leave it alone.
        If BSav.Enabled = True Then _
            UpdateAqdText(MoagrahCB.Checked)
    End Sub

End Class
