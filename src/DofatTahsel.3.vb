Partial Public Class DofatTahsel
    Inherits System.Windows.Forms.UserControl

    Private Sub jXyIWuxV24q(sender As Object, e As EventArgs) Handles ErrTxt.TextChanged
        Try
            If ErrTxt.Text.Contains(Ri3I) Then
                ErrTxt.BackColor = Color.Green
            Else
                ErrTxt.BackColor = Color.Red
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub wh7IWSD4PRq(sender As Object, e As EventArgs) Handles TDial.Click
        Try
            SndMob(MobilTx.Text, True, "", "")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub LGMIWolB65Z(sender As Object, e As EventArgs) Handles SndDGV.Sorted
        Try
            Dim C As String = ""
            ' A click on either column switches between its two sort orders.
            Select Case SndDGV.SortedColumn.DataPropertyName
                Case KabNo
                    If SndView.Sort = W31 Then
                        SndView.Sort = W32
                    Else
                        SndView.Sort = W31
                    End If
                Case Kababd
                    If SndView.Sort = W30 Then
                        SndView.Sort = W33
                    Else
                        SndView.Sort = W30
                    End If
            End Select
            Filtr = SndDGV.SortedColumn.DataPropertyName & W36 & Replace(SndDGV.SortOrder.ToString, W34, "")
            ' If the box was checked, unchecking it runs aHrIWpjgJy0, which unticks every row, so
            ' sorting drops the selection.
            TypSerch.Checked = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub aHrIWpjgJy0(sender As Object, e As EventArgs) Handles TypSerch.CheckedChanged
        Try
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
    Private Sub DLiIWUb6fej(sender As Object, e As EventArgs) Handles PrntTBtn.Click
        Try
            Dim kabdtr, sndkhtr, total As Double
            ' Clears receipts left from an earlier print so they are not printed again.
            SndRegDS.Snd_Kabd.Rows.Clear()
            Dim bno As Integer = BillInt(BillNoTx.Text, 0)
            ' Totals restart here so that repeated prints do not add up.
            DofatKabadst = 0 : Fotrkabd = 0
            For i As Integer = 0 To SndDGV.RowCount - 1
                If SndDGV(W21, i).Value = True Then
                    Snd_KabdBs.AddNew()
                    ' Once bno is positive, each ticked row takes the next number. With 100 in
                    ' BillNoTx, three rows get 101, 102 and 103. A zero or invalid box makes the
                    ' first ticked row use its own W38 value, and later rows count up from that.
                    If bno > 0 Then
                        bno += 1
                    Else
                        bno = SndDGV(W38, i).Value.ToString
                    End If
                    Snd_KabdBs.Current(W37) = bno
                    Snd_KabdBs.Current(W42) = Today.ToString(Regdate)
                    Snd_KabdBs.Current(W43) = SndDGV(W39, i).Value.ToString
                    Snd_KabdBs.Current(W44) = W45
                    Snd_KabdBs.Current(W46) = SndTypFun(SndDGV(W60, i).Value.ToString)
                    kabdtr = SndTypFun(SndDGV(W61, i).Value.ToString)
                    DofatKabadst += SndTypFun(SndDGV(W60, i).Value.ToString)
                    Fotrkabd += SndTypFun(SndDGV(W61, i).Value.ToString)
                    ' When the W61 amount is above zero, the W45 default type is overwritten and
                    ' the extra fields are filled. Otherwise they stay unset.
                    If kabdtr > 0 Then
                        Snd_KabdBs.Current(W44) = W62
                        Snd_KabdBs.Current(W64) = W63 & KhznaNo
                        Snd_KabdBs.Current(W61) = kabdtr
                        Snd_KabdBs.Current(W65) = W66
                        Snd_KabdBs.Current(W40) = SndTypFun(SndDGV(W40, i).Value.ToString)
                    End If
                    Snd_KabdBs.Current(W67) = W69 & SndDGV(BillTyp, i).Value.ToString & W68 & SndDGV(RegNo, i).Value.ToString & W70 & CDate(SndDGV(W47, i).Value.ToString).ToShortDateString & W71 & CDate(SndDGV(W48, i).Value.ToString).ToShortDateString & W72 & SndDGV(W49, i).Value.ToString
                    ' A missing setting reads as 0, which leaves the name blank.
                    If IniSettings.GetInteger(W94, W96, 0) = 0 Then
                        Snd_KabdBs.Current(Wname) = ""
                    Else
                        Snd_KabdBs.Current(Wname) = SndDGV(Wname, i).Value.ToString
                    End If
                    Snd_KabdBs.Current(BillTyp) = SndDGV(BillTyp, i).Value.ToString
                    Snd_KabdBs.Current(RegNo) = SndDGV(RegNo, i).Value.ToString
                    Snd_KabdBs.Current(W49) = SndDGV(W49, i).Value.ToString
                    Snd_KabdBs.Current(W73) = RomanNumerals.ToRoman(SndTypFun(SndDGV(W60, i).Value.ToString))
                End If
            Next
            ' Commits the last added row before Count is checked.
            Snd_KabdBs.EndEdit()
            Dim KbadNo As String = IniSettings.GetString(W92, W95, W99)
            ' With no ticked rows, this returns before the query is set or the counter is saved.
            If Snd_KabdBs.Count < 1 Then
                MsgW(W152, False, False, Bserch, Color.Blue) : Return
            Else
                FrmRepV.Snd_KabdTbl.SelectCommand.CommandText = W153 & KbadNo & W154 & IniSettings.GetString(W92, W97, "") & W155 &
                BranchNo
            End If
            ' The last number is saved back only when the box started positive, so the next print
            ' continues from 103.
            If BillInt(BillNoTx.Text, 0) > 0 Then
                IniSettings.WriteString(W94, W50, CStr(bno)) : BillNoTx.Text = bno
            End If
            If IniSettings.GetInteger(W92, W93, 0) = 0 Then
                MsgPrint(KbadNo, W41, W156, SndRegDS.Snd_Kabd, W92, False, "")
            Else
                MsgPrint(KbadNo, W41, W157, SndRegDS.Snd_Kabd, W92, False, "")
            End If
        Catch ex As Exception
            ErrMsg(ex.Message)
        End Try
    End Sub
End Class
