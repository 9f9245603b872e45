Partial Public Class MnThsel
    Inherits System.Windows.Forms.UserControl

    Private SqlCond As String

    Private Sub BStatMentMalk_Click(sender As Object, e As EventArgs) Handles BStatMentMalk.Click
        Try
            Globals.MainModule.grid_Other = ""
            ' Cleared here so conditions added by the details button don't carry into later
            ' balance or details runs.
            SqlCond = ""
            Globals.MainModule.srch_from_to = "فى الفترة" + CStr(Globals.MainModule.Cur_Period) + " الي "
            Globals.MainModule.Main_Stat_Screen_Rpt(New StatMentBalnc())
            Globals.MainModule.Head_Statment = ""
        Catch ex As Exception
            ' MsgBoxRight right-aligns the message text for the Arabic interface.
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub BStatMentBalnc_Click(sender As Object, e As EventArgs) Handles BStatMentBalnc.Click
        ' SqlCond is placed between the date filter and the current-period text, so the balance
        ' view uses whatever conditions SqlCond holds at click time.
        My.Forms.FrmRepV.Get_DataAdapter().SelectCommand.CommandText = "UPDATE dbo.PR_SET_Table SET LST_INST_DATE='" & Now.ToString(Globals.MainModule.DateFormatWithTime) & "'  WHERE LST_INST_DATE>'" & Globals.MainModule.LstPrdLA_RNOW_DAte(Now, Globals.MainModule.DateFormatWithTime) & "'  " & SqlCond & "" & CStr(Globals.MainModule.Cur_Period)
        Globals.MainModule.grid_Value("016", CStr(0), "", "", Globals.MainModule.srch_from_to, My.Forms.FrmRepV.Get_Grids().HrktSndoq, "0", False, Globals.MainModule.grid_result2, Nothing)
    End Sub

    Private Sub BStatMentDiatls_Click(sender As Object, e As EventArgs) Handles BStatMentDiatls.Click
        ' Appends to whatever SqlCond already holds. Only BStatMentMalk clears it, so each click
        ' here adds the store-code condition once more.
        SqlCond = SqlCond + ("" + " AND LEFT(dbo.STORES_Table.STOREsCODE,1)=6" + " ")
        My.Forms.FrmRepV.Get_DataAdapter().SelectCommand.CommandText = "UPDATE dbo.PR_SET_Table SET LST_INST_DATE='" & Now.ToString(Globals.MainModule.DateFormatWithTime) & "'  WHERE LST_INST_DATE>'" & Globals.MainModule.LstPrdLA_RNOW_DAte(Now, Globals.MainModule.DateFormatWithTime) & "'  " & SqlCond & "" & CStr(Globals.MainModule.Cur_Period)
        Globals.MainModule.grid_Value("016", CStr(0), "", "", Globals.MainModule.srch_from_to, My.Forms.FrmRepV.Get_Grids().HrktSndoq, "0", True, Globals.MainModule.grid_result2, Nothing)
    End Sub

End Class
