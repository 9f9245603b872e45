Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Public Class Room
    Inherits System.Windows.Forms.Form

    Private ReadOnly myonj As ClssQyery

    Private Sub AqdEgar_Click(sender As Object, e As EventArgs) Handles AqdEgar.Click
        Try
            '===========================
            Dim ifrm As New Akod With {.AkodFiltr = "Amaken.FacilitiesID like '%" & AkdNoTx.Text & "%'"}
            '=====================
            If MoagrahCB.Checked = False Then
                ifrm.typidx = KZ1Vm1fChfdj8egJV0.IMJIJbGpLRK(AqdEgar)
                KZ1Vm1fChfdj8egJV0.eY9I7cJPe3x = True
                ifrm.AqarIdAkod = KZ1Vm1fChfdj8egJV0.l0OITBmKRam(AqarIDTx.Text, 0)
                ifrm.TypAkod = "Amaken"
                ifrm.AqarNoAkod = AqarNoTx.Text
                ifrm.AqarNamAkod = AmarNamTx.Text & " لسنة " & AsasCB.Text & " عدد " & AqarNoTx.Text
                ifrm.AqarIdMultiAkod =
                    ifrm.TypAkod & CType(ifrm.AqarIdAkod, String) & " )"
                ifrm.MalkIdAkod = KZ1Vm1fChfdj8egJV0.l0OITBmKRam(MalkIDTx.Text, 0)
                ifrm.MalkNoAkod = MalkNoTx.Text
                ifrm.MalkNamAkod = MalkNamATx.Text
                ifrm.MultiAkod = 1
                ifrm.VatTaxAkod = KZ1Vm1fChfdj8egJV0.QOmIT2SrgwF(VatTaxTx.Text)
                ifrm.PricEgarAkod = KZ1Vm1fChfdj8egJV0.QOmIT2SrgwF(EgarPricTx.Text)
            End If
            ifrm.ShowDialog()
            Dim TxtFnVar As String = myonj.TxtFn(
                "select Akds.id from Akds where Akds.OperationsID=" & CStr(KZ1Vm1fChfdj8egJV0.ByEIJ2G4YE5) &
                " And Akds.OwnersID=" & CStr(KZ1Vm1fChfdj8egJV0.l0OITBmKRam(AqarIDTx.Text, 0)) & "", False)
            If Trim(TxtFnVar).Length > 0 Then
                MoagrahCB.Checked = True
                u12Iv7dKS2W(True)
                AkdNoTx.Text = TxtFnVar
            Else
                MoagrahCB.Checked = False
                u12Iv7dKS2W(False)
                AkdNoTx.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub AkdNoTx_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles AkdNoTx.LinkClicked

        If AkdNoTx.Text.Length > 0 Then _
            AqdEgar.PerformClick()
    End Sub

    Private Sub SetRowCount(count As Integer)
        Try

            KZ1Vm1fChfdj8egJV0.aP4IJMm0OkN.WriteString("settings", "Amaken",
                CStr(KZ1Vm1fChfdj8egJV0.l0OITBmKRam(CType(count, String), 0)))
            Using waitFrm As New WaitForm(AddressOf wDcIvVbA9q4)
                waitFrm.ShowDialog(Me)
            End Using

            ViowRowLbl.Text = KZ1Vm1fChfdj8egJV0.dx2IJZkj7j5("Amaken")
            YIAayY7HJLq().MoveLast()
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

    Private Sub TSMAll_Click(sender As Object, e As EventArgs) Handles TSMAll.Click
        SetRowCount(0)
    End Sub

    Private Sub RB_Mstagry_Click(sender As Object, e As EventArgs) Handles RB_Mstagry.Click
        KZ1Vm1fChfdj8egJV0.uowIJsNMxR9("stgryb", "Amaken")
    End Sub

    Private Sub RB_Mosafat_Click(sender As Object, e As EventArgs) Handles RB_Mosafat.Click
        KZ1Vm1fChfdj8egJV0.uuSIJN31hjB("Amaken")
    End Sub

    Private Sub AqarStatCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AqarStatCB.SelectedIndexChanged
        If BSav.Enabled = True Then _
            u12Iv7dKS2W(MoagrahCB.Checked)
    End Sub

End Class
