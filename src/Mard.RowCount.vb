' Click and selection handlers on this form hand off to shared helpers. The two menu items call
' HideWinDocOp with 0 or 1000, and one radio button prints customer bills with fixed arguments.
' The other radio button opens a browse dialog; on OK it refills a report table with the chosen
' customer's rows before showing the report. A combo change reruns AkdStat only while the save
' button is enabled.
Partial Public Class Mard
    Inherits System.Windows.Forms.Form

    Private Sub all(ByVal e As System.Object, ByVal n As System.EventArgs) Handles TSMAll.Click
        HideWinDocOp(0)
    End Sub


    Private Sub k1000(ByVal e As System.Object, ByVal n As System.EventArgs) Handles TSM1000.Click
        HideWinDocOp(1000)
    End Sub



    Private Sub mogt(ByVal e As System.Object, ByVal n As System.EventArgs) Handles RB_Mstagry.Click
        PrintCustomerBills("", "99")
    End Sub

    Private Sub mosf(ByVal e As System.Object, ByVal n As System.EventArgs) Handles RB_Mosafat.Click
        Try
            ShowBrowse("" & WorkYear, "", "")
            ' Cancelling the browse dialog skips all loading, leaving the report data unchanged.
            If CustBros.DialogResult = DialogResult.OK Then

                FrmRepV.ReportTA.SelectCommand.CommandText = "SELECT [MID],[DID],[Details],[Moa],[Dayen],[Laf] from Mard where MDesc=?"
                ' Clearing first keeps the single ? placeholder bound only to the selected id on
                ' repeated clicks.
                FrmRepV.ReportTA.SelectCommand.Parameters.Clear()
                FrmRepV.ReportTA.SelectCommand.Parameters.AddWithValue("?", SelectedCustId)
                ' Emptied before Fill so the table holds only this query's rows.
                FrmRepV.AqareDS.Mrakez.Rows.Clear()
                FrmRepV.ReportTA.SelectCommand.Connection = Conn
                FrmRepV.ReportBS.DataMember = "MID"
                FrmRepV.ReportTA.Fill(FrmRepV.AqareDS.Mrakez)
                FrmRepV.ComTA.SelectCommand.CommandText = "SELECT Top 60 [MoveID],[DocNo],[MDate],[Moa],[Dayen],[MoveDpin] from Move where MDesc='" & Now.ToString(DateFmt) & _
                "' AND MoveID='" & ToHijri(Now, DateFmt) & "" & WorkYear
                ShowReport("No Results Matched", CStr(SelectedCustId), "99", "", "" & SelectedCustId, FrmRepV.AqareDS.Mard, "Mard", True, "", Nothing)
            End If
        Catch ex As Exception
            ' Any failure in the browse, query or report goes to ShowReportError instead of
            ' escaping the click handler.
            ShowReportError(ex.Message)
        End Try

    End Sub

    Private Sub o2mdz(ByVal e As System.Object, ByVal n As System.EventArgs) Handles AqarStatCB.SelectedIndexChanged
        If BSav.Enabled = True Then
            AkdStat(MoagrahCB.Checked)
        End If
    End Sub

End Class
