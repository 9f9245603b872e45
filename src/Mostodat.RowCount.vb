' Handles menu items and buttons on the Mostodat form. Three row-count menu items each pass a
' fixed number to TxNIaf, and two radio buttons start printouts. The report button sets the report
' adapter's query text from the current date, in DateFmt and its ToHijri form, and from WorkYear.
' It then shows the report filtered by the selected customer.
Imports AtiHqc5ImvPlXPnd3X
Partial Class Mostodat
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Private Sub TSM500_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSM500.Click
        Call TxNIaf(500)
    End Sub

    Private Sub TSM1000_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSM1000.Click
        Call TxNIaf(1000)
    End Sub

    Private Sub TSMAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMAll.Click
        ' The All item passes 0 where the other items pass 500 or 1000.
        Call TxNIaf(0)
    End Sub

    Private Sub RB_Mstagry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Mstagry.Click
        PrintCustomerBills(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(147880), iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2788))
    End Sub

    Private Sub RB_Mosafat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Mosafat.Click
        Try
            ' The query text must be set before ShowReport so the report runs with today's dates
            ' and WorkYear.
            FrmRepV.ReportTA.SelectCommand.CommandText = iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140308) & Now.ToString(DateFmt) & iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140366) & ToHijri(Now, DateFmt) & iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(270762) & WorkYear

            ' The filter is a fixed prefix followed directly by SelectedCustId.
            Dim filterText As String = iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(270904) & SelectedCustId
            ShowReport(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(271574), 0, iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2788), iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(271612), filterText, FrmRepV.AqareDS.Mostodat, iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(141010), True, "", Nothing)
        Catch ex As Exception
            ' An exception from building the query or showing the report reaches ShowReportError
            ' as its message only.
            ShowReportError(ex.Message)
        End Try
    End Sub

    Private Sub AqarStatCB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AqarStatCB.SelectedIndexChanged
        ' While BSav is disabled, changing the selection does nothing.
        If BSav.Enabled Then Call MoagrahTxIaf(MoagrahCB.Checked)
    End Sub

#End Region
End Class
