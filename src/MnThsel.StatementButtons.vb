' Three button handlers on this user control prepare report "016". One clears the shared SqlCond
' filter, sets RepTitle and shows a HrktSndoq control. The other two put command text into
' FrmRepV's ComTA select command and then call ShowReport, so the report depends on SqlCond and
' RepTitle from earlier clicks.
Partial Public Class MnThsel
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Filter text shared by the handlers: it is appended to the command text and is emptied only
    ''' by BStatMentMalk_Click.
    ''' </summary>
    Private SqlCond As String

    Private Sub BStatMentMalk_Click(sender As Object, e As EventArgs) Handles BStatMentMalk.Click
        Try
            grid_Other = ""
            SqlCond = ""
            ' RepTitle is reused by both ShowReport calls, so this click must come first for the
            ' title to hold WorkYear.
            RepTitle = "فى الفترة" + CStr(WorkYear) + " الي "
            ShowControl(New HrktSndoq())
            Head_Statment = ""
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub BStatMentBalnc_Click(sender As Object, e As EventArgs) Handles BStatMentBalnc.Click
        ' Built by string concatenation in this order: current date, Hijri-converted date,
        ' SqlCond, then WorkYear.
        My.Forms.FrmRepV.ComTA.SelectCommand.CommandText = "UPDATE dbo.PR_SET_Table SET LST_INST_DATE='" & Now.ToString(DateFmt) & "'  WHERE LST_INST_DATE>'" & ToHijri(Now, DateFmt) & "'  " & SqlCond & "" & CStr(WorkYear)
        ShowReport("016", CStr(0), "", "", RepTitle, My.Forms.FrmRepV.AqareDS.HrktSndoq, "0", False, RepSubSql, Nothing)
    End Sub

    Private Sub BStatMentDiatls_Click(sender As Object, e As EventArgs) Handles BStatMentDiatls.Click
        ' The clause is appended again on every click, so two clicks without a reset put it in
        ' SqlCond twice.
        SqlCond = SqlCond + ("" + " AND LEFT(dbo.STORES_Table.STOREsCODE,1)=6" + " ")
        My.Forms.FrmRepV.ComTA.SelectCommand.CommandText = "UPDATE dbo.PR_SET_Table SET LST_INST_DATE='" & Now.ToString(DateFmt) & "'  WHERE LST_INST_DATE>'" & ToHijri(Now, DateFmt) & "'  " & SqlCond & "" & CStr(WorkYear)
        ' This call matches the one in BStatMentBalnc_Click except that its eighth argument is
        ' True.
        ShowReport("016", CStr(0), "", "", RepTitle, My.Forms.FrmRepV.AqareDS.HrktSndoq, "0", True, RepSubSql, Nothing)
    End Sub

End Class
