Imports AtiHqc5ImvPlXPnd3X
Partial Class Mostodat
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Private Sub TSM500_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSM500.Click
        Call TxNIg5VSc9t(500)
    End Sub

    Private Sub TSM1000_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSM1000.Click
        Call TxNIg5VSc9t(1000)
    End Sub

    Private Sub TSMAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMAll.Click
        ' The all-rows option passes 0 instead of a row count.
        Call TxNIg5VSc9t(0)
    End Sub

    Private Sub RB_Mstagry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Mstagry.Click
        KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.uowIJsNMxR9(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(147880), iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2788))
    End Sub

    Private Sub RB_Mosafat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Mosafat.Click
        Try
            ' The command text is rebuilt on every click, so the query always takes the date and
            ' time at the moment of the click.
            FrmRepV.QTuFsJ7iCM6().SelectCommand.CommandText = iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140308) & Now.ToString(KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.UnHIJ0oCD5G) & iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140366) & KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.mXqITtGKXhl(Now, KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.UnHIJ0oCD5G) & iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(270762) & KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.ByEIJ2G4YE5

            Dim filterText As String = iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(270904) & KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.gg7IJJ25XRh
            KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.gZEITpKuKO2(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(271574), 0, iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2788), iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(271612), filterText, FrmRepV.uRFabLZUbe3().Mostodat, iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(141010), True, "", Nothing)
        Catch ex As Exception
            KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.dEQIT5RDK3l(ex.Message)
        End Try
    End Sub

    Private Sub AqarStatCB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AqarStatCB.SelectedIndexChanged
        ' The view is refreshed only while BSav is enabled. Otherwise a change of selection here
        ' has no effect.
        If BSav.Enabled Then Call elKIgRHtGNA(MoagrahCB.Checked)
    End Sub

#End Region
End Class
