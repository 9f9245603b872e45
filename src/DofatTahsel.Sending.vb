' Handles a user control's grid of rows to be sent. Sorting the grid toggles and records the sort,
' a check box ticks or unticks every row, and a toolbar button turns the ticked rows into new
' records for a printed report. The print path reads the W21 tick column row by row, fills
' DofatTbl6BindingSource and the running totals SumTotal and SumVat, then sets the report query
' and calls CallReport. Sorting also unchecks the tick box, so a selection made before a sort does
' not survive it. Each handler catches its own exceptions; all but ErrTxt_TextChanged report them,
' and that one drops them silently.
Partial Public Class DofatTahsel
    Inherits System.Windows.Forms.UserControl

    Private Sub ErrTxt_TextChanged(sender As Object, e As EventArgs) Handles ErrTxt.TextChanged
        Try
            ' The box turns green only when its text contains Ri3I anywhere; any other text,
            ' including empty text, turns it red.
            If ErrTxt.Text.Contains(Ri3I) Then
                ErrTxt.BackColor = Color.Green
            Else
                ErrTxt.BackColor = Color.Red
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TDial_Click(sender As Object, e As EventArgs) Handles TDial.Click
        Try
            DialNumber.Dial(MobilTx.Text, True, "", "")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub SndDGV_Sorted(sender As Object, e As EventArgs) Handles SndDGV.Sorted
        Try
            Dim C As String = ""
            ' Each sort on a KabNo or Kababd column flips the binding source's Sort between two
            ' fixed strings, so a second sort reverses the first; other columns keep whatever sort
            ' the grid applied.
            Select Case SndDGV.SortedColumn.DataPropertyName
                Case KabNo
                    If SndDGVBindingSource.Sort = W31 Then
                        SndDGVBindingSource.Sort = W32
                    Else
                        SndDGVBindingSource.Sort = W31
                    End If
                Case Kababd
                    If SndDGVBindingSource.Sort = W30 Then
                        SndDGVBindingSource.Sort = W33
                    Else
                        SndDGVBindingSource.Sort = W30
                    End If
            End Select
            ' RepSubSql records the sorted column and its direction as text: W34 is removed from
            ' the SortOrder name before it is appended after W36.
            RepSubSql = SndDGV.SortedColumn.DataPropertyName & W36 & Replace(SndDGV.SortOrder.ToString, W34, "")
            ' If the box was checked, unchecking it runs TypSerch_CheckedChanged, which unticks every row, so
            ' sorting drops the selection.
            TypSerch.Checked = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub TypSerch_CheckedChanged(sender As Object, e As EventArgs) Handles TypSerch.CheckedChanged
        Try
            ' Every row's W21 cell takes the box's new state; with no rows both loops do nothing.
            If TypSerch.Checked = True Then
                For t As Integer = 0 To SndDGV.RowCount - 1
                    SndDGV(W21, t).Value = True
                Next
            Else
                For t As Integer = 0 To SndDGV.RowCount - 1
                    SndDGV(W21, t).Value = False
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub PrntTBtn_Click(sender As Object, e As EventArgs) Handles PrntTBtn.Click
        Try
            Dim kabdtr, sndkhtr, total As Double
            DatabaseDataSet.Snd_Kabd.Rows.Clear()
            Dim bno As Integer = ToInt(BillNoTx.Text, 0)
            ' Totals are reset here so they cover only the rows ticked in this run.
            SumTotal = 0 : SumVat = 0
            For i As Integer = 0 To SndDGV.RowCount - 1
                If SndDGV(W21, i).Value = True Then
                    DofatTbl6BindingSource.AddNew()
                    ' With BillNoTx at 100 and three ticked rows, bno becomes 101, 102 and 103.
                    ' With 0, the first ticked row takes its W38 value, say 50, and later rows
                    ' count on from it as 51 and 52.
                    If bno > 0 Then
                        bno += 1
                    Else
                        bno = SndDGV(W38, i).Value.ToString
                    End If
                    DofatTbl6BindingSource.Current(W37) = bno
                    DofatTbl6BindingSource.Current(W42) = Today.ToString(DateFmt)
                    DofatTbl6BindingSource.Current(W43) = SndDGV(W39, i).Value.ToString
                    DofatTbl6BindingSource.Current(W44) = W45
                    DofatTbl6BindingSource.Current(W46) = ToDbl(SndDGV(W60, i).Value.ToString)
                    kabdtr = ToDbl(SndDGV(W61, i).Value.ToString)
                    SumTotal += ToDbl(SndDGV(W60, i).Value.ToString)
                    SumVat += ToDbl(SndDGV(W61, i).Value.ToString)
                    ' A positive W61 amount overwrites the W44 value set above with W62 and fills
                    ' the W64, W61, W65 and W40 fields; otherwise W44 keeps W45.
                    If kabdtr > 0 Then
                        DofatTbl6BindingSource.Current(W44) = W62
                        DofatTbl6BindingSource.Current(W64) = W63 & KhznaNo
                        DofatTbl6BindingSource.Current(W61) = kabdtr
                        DofatTbl6BindingSource.Current(W65) = W66
                        DofatTbl6BindingSource.Current(W40) = ToDbl(SndDGV(W40, i).Value.ToString)
                    End If
                    DofatTbl6BindingSource.Current(W67) = W69 & SndDGV(BillTyp, i).Value.ToString & W68 & SndDGV(RegNo, i).Value.ToString & W70 & CDate(SndDGV(W47, i).Value.ToString).ToShortDateString & W71 & CDate(SndDGV(W48, i).Value.ToString).ToShortDateString & W72 & SndDGV(W49, i).Value.ToString
                    ' Wname is left blank unless the AppIni W94/W96 integer is nonzero.
                    If AppIni.GetInteger(W94, W96, 0) = 0 Then
                        DofatTbl6BindingSource.Current(Wname) = ""
                    Else
                        DofatTbl6BindingSource.Current(Wname) = SndDGV(Wname, i).Value.ToString
                    End If
                    DofatTbl6BindingSource.Current(BillTyp) = SndDGV(BillTyp, i).Value.ToString
                    DofatTbl6BindingSource.Current(RegNo) = SndDGV(RegNo, i).Value.ToString
                    DofatTbl6BindingSource.Current(W49) = SndDGV(W49, i).Value.ToString
                    DofatTbl6BindingSource.Current(W73) = NumToWords(ToDbl(SndDGV(W60, i).Value.ToString))
                End If
            Next
            ' Commits the last added row before the count below is checked.
            DofatTbl6BindingSource.EndEdit()
            Dim KbadNo As String = AppIni.GetString(W92, W95, W99)
            ' With no rows, the message is shown and the method returns before the report query is
            ' set or the bill number is saved.
            If DofatTbl6BindingSource.Count < 1 Then
                ShowMessage(W152, False, False, My.Resources.MsgInfo, Color.Blue) : Return
            Else
                FrmRepV.ReportTA.SelectCommand.CommandText = W153 & KbadNo & W154 & AppIni.GetString(W92, W97, "") & W155 &
                BranchId
            End If
            ' The number is saved back only when BillNoTx held a positive starting number; the
            ' last number used, 103 in the example above, becomes both the stored value and the
            ' box text.
            If ToInt(BillNoTx.Text, 0) > 0 Then
                AppIni.WriteString(W94, W50, CStr(bno)) : BillNoTx.Text = bno
            End If
            ' The AppIni W92/W93 setting picks between the W156 and W157 reports.
            If AppIni.GetInteger(W92, W93, 0) = 0 Then
                CallReport(KbadNo, W41, W156, DatabaseDataSet.Snd_Kabd, W92, False, "")
            Else
                CallReport(KbadNo, W41, W157, DatabaseDataSet.Snd_Kabd, W92, False, "")
            End If
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub
End Class
