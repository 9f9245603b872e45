Partial Public Class Warsh
    Inherits System.Windows.Forms.Form

    Private Sub tsm500_click(ByVal e As Object, ByVal n As System.EventArgs) Handles TSM500.Click
        ReportModuleType(500)

    End Sub
    Private Sub tsm1000_click(ByVal e As Object, ByVal n As System.EventArgs) Handles TSM1000.Click
        ReportModuleType(1000)

    End Sub


    Private Sub tsmAllModule_click(ByVal e As Object, ByVal n As System.EventArgs) Handles TSMAll.Click
        ReportModuleType(0)
    End Sub

    Private Sub RB_Mstagry_CheckedChanged(ByVal e As Object, ByVal n As System.EventArgs) Handles RB_Mstagry.Click
        DACola.OpenReport("Mstagry", "")
    End Sub

    Private Sub RB_Mosafat_CheckedChanged(ByVal e As Object, ByVal n As System.EventArgs) Handles RB_Mosafat.Click
        Try
            ' The filter reads the current user code at click time, so the report only lists that
            ' user's type 1 workshop rows.
            FrmRepV.WarshDataAdapter.SelectCommand.CommandText = "SELECT * FROM WarshView WHERE Today>'" & Now.ToString(DACola.gCDT_FORMAT) & "' and Today<='" & DACola.DateToText(Now, DACola.gCDT_FORMAT) & "' and TypeWarsh=1 and UserCode=" & CStr(DACola.CurrentUserCode)
            ' The group filter is passed to ShowReport separately rather than added to the select
            ' text above.
            Dim NCode As String = " and AqarGroup=" & CStr(DACola.CurrentGroup)
            DACola.ShowReport(" and AqarTypeCod=1", CStr(0), "", " and TypeWarsh=1 ", NCode, FrmRepV.ReportDataSet.Warsh, "RepWarsh", True, "", Nothing)
        Catch ex As Exception
            ' Errors are shown to the user instead of leaving the click handler.
            DACola.ShowError(ex.Message)
        End Try
    End Sub

    Private Sub cbotype_SelectedIndexChanged(ByVal e As Object, ByVal n As System.EventArgs) Handles AqarStatCB.SelectedIndexChanged
        ' Option visibility is refreshed only while BSav is enabled; otherwise a status change
        ' leaves the options as they are.
        If BSav.Enabled Then
            CHideRBCO1(MoagrahCB.Checked)

        End If

    End Sub

End Class
