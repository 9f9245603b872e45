' Menu clicks pick how many rows the view shows, two report radio buttons start customer bills or
' a filtered report, and a combo change refreshes a label.
Partial Public Class Warsh
    Inherits System.Windows.Forms.Form

    Private Sub tsm500_click(ByVal e As Object, ByVal n As System.EventArgs) Handles TSM500.Click
        SetViowRows(500)

    End Sub
    Private Sub tsm1000_click(ByVal e As Object, ByVal n As System.EventArgs) Handles TSM1000.Click
        SetViowRows(1000)

    End Sub


    Private Sub tsmAllModule_click(ByVal e As Object, ByVal n As System.EventArgs) Handles TSMAll.Click
        ' The all-rows item passes 0 instead of a count.
        SetViowRows(0)
    End Sub

    Private Sub RB_Mstagry_CheckedChanged(ByVal e As Object, ByVal n As System.EventArgs) Handles RB_Mstagry.Click
        PrintCustomerBills("Mstagry", "")
    End Sub

    Private Sub RB_Mosafat_CheckedChanged(ByVal e As Object, ByVal n As System.EventArgs) Handles RB_Mosafat.Click
        Try
            ' The select text is set before ShowReport runs: Today above Now in DateFmt and up to
            ' ToHijri of Now, type 1 only, for the logged-in user.
            FrmRepV.ReportTA.SelectCommand.CommandText = "SELECT * FROM WarshView WHERE Today>'" & Now.ToString(DateFmt) & "' and Today<='" & ToHijri(Now, DateFmt) & "' and TypeWarsh=1 and UserCode=" & CStr(DataModule.LoginUserNo)
            Dim NCode As String = " and AqarGroup=" & CStr(WorkYear)
            ShowReport(" and AqarTypeCod=1", CStr(0), "", " and TypeWarsh=1 ", NCode, FrmRepV.AqareDS.Warsh, "RepWarsh", True, "", Nothing)
        Catch ex As Exception
            ' Any failure while setting up or showing the report reaches ShowReportError as its
            ' message only.
            ShowReportError(ex.Message)
        End Try
    End Sub

    Private Sub cbotype_SelectedIndexChanged(ByVal e As Object, ByVal n As System.EventArgs) Handles AqarStatCB.SelectedIndexChanged
        ' The label is refreshed only while BSav is enabled, using MoagrahCB's check state.
        If BSav.Enabled Then
            UpdtWarshLbl(MoagrahCB.Checked)

        End If

    End Sub

End Class
