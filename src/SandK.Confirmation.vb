' Asks the user to confirm a choice on the form, then fills the form's owner and property fields
' from the database for that choice. ShowConfirmMsg picks a text template by matching its first
' argument against groups of fetched strings, and passes the result to ShowBrowse. It then reads
' CustBros.DialogResult and afterwards DialogMsg.DialogResult, so each must be set by the call
' made just before it. On confirmation it either moves SelectedCustId to an id returned by ClsData
' and reruns fun_SearchAsaseMultiMane3, or runs a group-specific query and copies the first row
' into the text boxes.
Imports System.ComponentModel
Imports System.Management
Partial Public Class SandK
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One query helper per form instance. IntFn returns a single integer, and Tbl is read right
    ''' after RunQuery, relying on that call to leave the rows there.
    ''' </summary>
    Private ReadOnly ClsData As New ClssQyery

    ''' <summary>
    ''' بيعرض الرساله التاكيئيه للتحقق من الاختيار
    ''' </summary>
    ''' <param name="n">نص السجل</param>
    Private Sub ShowConfirmMsg(ByVal e As String, ByVal n As String)
        ' Every failure below, including Rows(0) on an empty result, ends in the Catch. Nothing is
        ' rolled back, so fields assigned before an exception keep their new text.
        Try
            ' Stays empty when the first argument matches none of the cases below, and ShowBrowse
            ' then receives an empty string.
            Dim Mshat As String = ""
            ' The same four groups of strings reappear in both query selections further down. A
            ' value added to one Select must be added to all three to keep the browse text and the
            ' query in agreement.
            Select Case e
                Case ClsSt.GetStr(2516), ClsSt.GetStr(272), ClsSt.GetStr(2674), ClsSt.GetStr(2830), ClsSt.GetStr(2730), ClsSt.GetStr(2788), ClsSt.GetStr(3018), ClsSt.GetStr(3034)
                    ' Joins a fetched prefix, the argument, a fetched middle piece and WorkYear,
                    ' in that order.
                    Mshat = ClsSt.GetStr(151360) & e & ClsSt.GetStr(151556) & WorkYear

                Case ClsSt.GetStr(2914), ClsSt.GetStr(2880)
                    ' The argument is spliced between consecutive fetched pieces eight times, and
                    ' WorkYear closes the string.
                    Mshat = ClsSt.GetStr(151592) & e & ClsSt.GetStr(151610) & e & ClsSt.GetStr(151652) & e & ClsSt.GetStr(151746) & e & ClsSt.GetStr(151778) & e & ClsSt.GetStr(151822) & e & ClsSt.GetStr(151938) & e & ClsSt.GetStr(151980) & e & ClsSt.GetStr(152014) & WorkYear
                Case ClsSt.GetStr(2690)
                    ' Differs from the previous case only in the fourth fetched piece, key 152038
                    ' instead of 151746.
                    Mshat = ClsSt.GetStr(151592) & e & ClsSt.GetStr(151610) & e & ClsSt.GetStr(151652) & e & ClsSt.GetStr(152038) & e & ClsSt.GetStr(151778) & e & ClsSt.GetStr(151822) & e & ClsSt.GetStr(151938) & e & ClsSt.GetStr(151980) & e & ClsSt.GetStr(152014) & WorkYear
                Case ClsSt.GetStr(2718)
                    ' The argument is spliced ten times here, with a different run of fetched
                    ' pieces, and WorkYear again comes last.
                    Mshat = ClsSt.GetStr(151592) & e & ClsSt.GetStr(151610) & e & ClsSt.GetStr(152082) & e & ClsSt.GetStr(152178) & e & ClsSt.GetStr(151778) & e & ClsSt.GetStr(152220) & e & ClsSt.GetStr(152296) & e & ClsSt.GetStr(152322) & e & ClsSt.GetStr(152388) & e & ClsSt.GetStr(152432) & e & ClsSt.GetStr(152014) & WorkYear
            End Select

            ShowBrowse(Mshat, e, n)
            ' OK continues to the confirmation message. Cancel and any other result end the method
            ' with no field changed.
            Select Case CustBros.DialogResult
                Case DialogResult.OK
                    ' The message ends with CustBros.BrosNam.Text as it stands after browsing.
                    ShowMessage(ClsSt.GetStr(400542) & CustBros.BrosNam.Text, False, True, My.Resources.MsgInfo, Color.Blue)


                    Select Case DialogMsg.DialogResult

                        ' OK and No share this case and are split again inside. The Cancel case at
                        ' the end of this Select does nothing.
                        Case DialogResult.OK, DialogResult.No

                            If DialogMsg.DialogResult = System.Windows.Forms.DialogResult.OK Then

                                ' The query joins a fetched prefix, the argument, the current
                                ' SelectedCustId, a fetched piece and WorkYear.
                                Dim id As Integer = ClsData.IntFn(ClsSt.GetStr(400634) & e & SelectedCustId & ClsSt.GetStr(400752) & WorkYear, False)
                                ' An id of 1 or more replaces SelectedCustId before the search
                                ' runs, so fun_SearchAsaseMultiMane3 sees the new value. A result
                                ' of 0 or less falls through to the group query with the old id.
                                If id >= 1 Then
                                    SelectedCustId = id
                                    fun_SearchAsaseMultiMane3()
                                Else
                                    ' This is the same per-group query as in the No branch, keyed
                                    ' on SelectedCustId, so both copies must change together.
                                    Select Case e
                                        Case ClsSt.GetStr(2516), ClsSt.GetStr(272), ClsSt.GetStr(2674), ClsSt.GetStr(2830), ClsSt.GetStr(2730), ClsSt.GetStr(2788), ClsSt.GetStr(3018), ClsSt.GetStr(3034)
                                            ClsData.RunQuery(ClsSt.GetStr(151592) & e & ClsSt.GetStr(400790) & e & ClsSt.GetStr(152468) & e & ClsSt.GetStr(400812) & e & ClsSt.GetStr(400838) & e & ClsSt.GetStr(152584) & e & ClsSt.GetStr(152640) & e & ClsSt.GetStr(152702) & SelectedCustId, False)

                                        Case ClsSt.GetStr(2914), ClsSt.GetStr(2880)
                                            ClsData.RunQuery(ClsSt.GetStr(151592) & e & ClsSt.GetStr(400790) & e & ClsSt.GetStr(152724) & e & ClsSt.GetStr(151746) & e & ClsSt.GetStr(400928) & e & ClsSt.GetStr(151938) & e & ClsSt.GetStr(151980) & e & ClsSt.GetStr(152702) & SelectedCustId, False)

                                        Case ClsSt.GetStr(2690)
                                            ' This group sends one fetched query text with the id
                                            ' appended, instead of a spliced template.
                                            ClsData.RunQuery(ClsSt.GetStr(401224) & SelectedCustId, False)


                                        Case ClsSt.GetStr(2718)
                                            ClsData.RunQuery(ClsSt.GetStr(401816) & SelectedCustId, False)

                                    End Select

                                    ' Only the first row is used. An empty result throws here,
                                    ' before any field changes.
                                    Dim Dr As DataRow = ClsData.Tbl.Rows(0)
                                    TypTx.Text = e
                                    ' An Integer 0 assigned to Text becomes the string "0". These
                                    ' fields therefore read as zero, while the others are cleared
                                    ' to empty.
                                    DofatIDTx.Text = 0
                                    DofatIDMultiTx.Text = ""
                                    DofatNoTx.Text = 0
                                    EgarNoTaxTx.Text = 0
                                    VatTaxTx.Text = 0
                                    AkdNoTx.Text = ""
                                    AmelIDTx.Text = 0
                                    AmelNoTX.Text = ""
                                    AmelNamATX.Text = ""
                                    NamTx.Text = ""
                                    MoqablTx.Text = ""
                                    ' The owner fields come from three columns of the row.
                                    ' ToString turns a DBNull value into an empty string.
                                    MalkIDTx.Text = Dr(ClsSt.GetStr(4742)).ToString
                                    MalkNoTX.Text = Dr(ClsSt.GetStr(8630)).ToString
                                    MalkNamATX.Text = Dr(ClsSt.GetStr(8646)).ToString
                                    AqarIDTx.Text = Dr(ClsSt.GetStr(4758)).ToString
                                    ' Built from the argument, the row's property id and a fetched
                                    ' suffix, joined in that order.
                                    AqarIdMultiTx.Text = e & Dr(ClsSt.GetStr(4758)).ToString & ClsSt.GetStr(130114)
                                    AqarNoTX.Text = Dr(ClsSt.GetStr(7954)).ToString
                                    AqarNamATX.Text = Dr(ClsSt.GetStr(7970)).ToString
                                End If

                            ElseIf DialogMsg.DialogResult = System.Windows.Forms.DialogResult.No Then

                                ' No skips the id lookup and always runs the group query. It fills
                                ' the same fields as the OK path does when no id is found.
                                Select Case e
                                    Case ClsSt.GetStr(2516), ClsSt.GetStr(272), ClsSt.GetStr(2674), ClsSt.GetStr(2830), ClsSt.GetStr(2730), ClsSt.GetStr(2788), ClsSt.GetStr(3018), ClsSt.GetStr(3034)
                                        ClsData.RunQuery(ClsSt.GetStr(151592) & e & ClsSt.GetStr(400790) & e & ClsSt.GetStr(152468) & e & ClsSt.GetStr(400812) & e & ClsSt.GetStr(400838) & e & ClsSt.GetStr(152584) & e & ClsSt.GetStr(152640) & e & ClsSt.GetStr(152702) & SelectedCustId, False)
                                    Case ClsSt.GetStr(2914), ClsSt.GetStr(2880)
                                        ClsData.RunQuery(ClsSt.GetStr(151592) & e & ClsSt.GetStr(400790) & e & ClsSt.GetStr(152724) & e & ClsSt.GetStr(151746) & e & ClsSt.GetStr(400928) & e & ClsSt.GetStr(151938) & e & ClsSt.GetStr(151980) & e & ClsSt.GetStr(152702) & SelectedCustId, False)
                                    Case ClsSt.GetStr(2690)
                                        ClsData.RunQuery(ClsSt.GetStr(401224) & SelectedCustId, False)
                                    Case ClsSt.GetStr(2718)
                                        ClsData.RunQuery(ClsSt.GetStr(401816) & SelectedCustId, False)
                                End Select
                                Dim Dr As DataRow = ClsData.Tbl.Rows(0)
                                TypTx.Text = e
                                DofatIDTx.Text = 0
                                DofatIDMultiTx.Text = ""
                                DofatNoTx.Text = 0
                                EgarNoTaxTx.Text = 0
                                VatTaxTx.Text = 0
                                AkdNoTx.Text = ""
                                AmelIDTx.Text = 0
                                AmelNoTX.Text = ""
                                AmelNamATX.Text = ""
                                NamTx.Text = ""
                                MoqablTx.Text = ""
                                MalkIDTx.Text = Dr(ClsSt.GetStr(4742)).ToString
                                MalkNoTX.Text = Dr(ClsSt.GetStr(8630)).ToString
                                MalkNamATX.Text = Dr(ClsSt.GetStr(8646)).ToString
                                AqarIDTx.Text = Dr(ClsSt.GetStr(4758)).ToString
                                AqarIdMultiTx.Text = e & Dr(ClsSt.GetStr(4758)).ToString & ClsSt.GetStr(130114)
                                AqarNoTX.Text = Dr(ClsSt.GetStr(7954)).ToString
                                AqarNamATX.Text = Dr(ClsSt.GetStr(7970)).ToString


                            End If

                        Case DialogResult.Cancel

                    End Select


                ' Cancel from the browse leaves every field untouched.
                Case DialogResult.Cancel
            End Select

        Catch ex As Exception
            ' The message box takes its caption from MainAqar.Text and shows the exception text
            ' right aligned.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)

        End Try
    End Sub
End Class
