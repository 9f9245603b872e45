' Handles the save button for an imported spreadsheet. It checks that rows are loaded and that the
' grid data holds the key column needed by the chosen table type. It then runs StartInstr behind a
' modal WaitForm and shows ReturnVal in the status label, coloured green or red.
Imports ExcelDataReader

Partial Public Class Import_Exl
    Inherits System.Windows.Forms.UserControl

    Dim Tit As String
    ''' <summary>
    ''' Set from TablTypCB just before the wait dialog opens, so it holds the table type of the
    ''' latest save attempt.
    ''' </summary>
    Dim dtType As String

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Stays -1 for table types not listed below, which skip the key-column check.
            Dim ind As Integer = -1

            If BindingSource1.Count = 0 Then ShowMessage("لطفا قبل از ذخیره فایل نمونه اکسل را انتخاب کنید", False, False, My.Resources.Msg_Info, Color.Blue) : Exit Sub

            Select Case TablTypCB.Text
                Case Rah.rah(162504)
                    ' Find gives the index of the first matching row or a negative value when
                    ' there is none, and a negative value stops the save.
                    ind = BindingSource1.Find(Rah.rah(9654), Rah.rah(8646))
                    If ind < 0 Then ShowMessage("کد مشترک یافت نشد", False, False, My.Resources.Msg_Info, Color.Blue) : Exit Sub
                Case Rah.rah(162520)
                    ind = BindingSource1.Find(Rah.rah(9654), Rah.rah(8682))
                    If ind < 0 Then ShowMessage("کد کارمند یافت نشد", False, False, My.Resources.Msg_Info, Color.Blue) : Exit Sub
                Case Rah.rah(147422), Rah.rah(162538), Rah.rah(162574), Rah.rah(162588),
                        Rah.rah(147762), Rah.rah(147802), Rah.rah(147840), Rah.rah(147880)
                    ind = BindingSource1.Find(Rah.rah(9654), Rah.rah(7970))
                    If ind < 0 Then ShowMessage("کد خودرو یافت نشد", False, False, My.Resources.Msg_Info, Color.Blue) : Exit Sub
                    ' ToInt falls back to 0, so an empty or non-numeric MalkIDTx counts as
                    ' missing; the user is sent to Malk_Botn and nothing is saved.
                    If ToInt(MalkIDTx.Text, 0) = 0 Then
                        ShowMessage("لطفا برای درج خودروها قبل از خروجی اکسل یک مشترک ثبت کنید", False, False, My.Resources.Msg_Info, Color.Blue)
                        Malk_Botn.PerformClick()
                        Exit Sub
                    End If
            End Select

            dtType = TablTypCB.Text
            SndTitl.Text = Rah.rah(164054)

            ' ReturnVal is read only after the modal dialog closes.
            Using frm As New WaitForm(AddressOf StartInstr)
                frm.ShowDialog(Me)
            End Using
            SndTitl.Text = ReturnVal
            ' Green only when the result text contains this marker; any other result is shown red.
            If ReturnVal.Contains(Rah.rah(166616)) = True Then
                SndTitl.BackColor = Color.Green
            Else
                SndTitl.BackColor = Color.Red
            End If
            SndTitl.ForeColor = Color.White
            ExlDGV.Refresh()
        Catch ex As Exception
            ' Errors beep, mark the status red and are shown to the user.
            Beep()
            SndTitl.Text = ex.Message
            SndTitl.BackColor = Color.Red
            SndTitl.ForeColor = Color.White
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
End Class
