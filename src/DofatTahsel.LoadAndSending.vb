' Loads the DofatTahsel rows through an OleDb adapter, shows column totals, and sends an SMS or
' email for the selected grid row. The message text comes from AppIni templates, with placeholder
' tokens replaced by that row's cell values. Each click handler gives WaitForm either sendzbns or
' RunEms and reads the shared ErMsg field once the dialog closes. When a send succeeds, the row's
' counter is raised in the database through ClssQur.RunDml, and the grid is updated only if RunDml
' returns "Record(s) Updated".
Imports System.Text
Imports System.Threading
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.Compatibility

Partial Public Class DofatTahsel
    Inherits System.Windows.Forms.UserControl

    'OutRecpt
    Private ReadOnly ClssQur As New ClssQyery
    ''' <summary>
    ''' Result text of the last send. sendzbns or RunEms writes it, and the click handlers copy it
    ''' into ErrTxt after WaitForm closes.
    ''' </summary>
    Private ErMsg$
    ''' <summary>
    ''' Raw return of SendSms or SendSmsWeb, which is checked against two success literals.
    ''' </summary>
    Private SendRes$
    ''' <summary>
    ''' RncName, EmlCont and Bodr hold the AppIni EmlTit keys Bdy, Ctnt and Sub, in that order, and
    ''' are passed on to SendMail.
    ''' </summary>
    Private RncName$
    Private EmlCont$
    Private Bodr$
    ''' <summary>
    ''' When this is 0, SendMail gets an empty folder name; otherwise it gets the row's
    ''' contractorFldr. It defaults to 1 when the key is missing.
    ''' </summary>
    Private IsSub As Integer
    Private Sub DofatTahsel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            MenuStrip.Renderer = New ToolStripProfessionalRenderer(New ControlDarkCls())
            ' These controls are enabled or disabled by whether SettForm.SignAqar contains these
            ' fixed strings.
            If Not SettForm.SignAqar.Contains("2293640") Then PrntTBtn.Enabled = False
            If SettForm.SignAqar.Contains("227418") Then TSandK.Enabled = True
            SndTitl.Text = FormTitle
            ' The table is cleared before Fill, so a repeated load does not add to rows from an
            ' earlier load.
            DatabaseDataSet.DofatTahsel.Rows.Clear()
            aqarOleDbDataAdapter.SelectCommand.Connection = Conn
            aqarOleDbDataAdapter.SelectCommand.CommandText = FormQuery
            aqarOleDbDataAdapter.Fill(DatabaseDataSet.DofatTahsel)
            BillNoTx.Text = AppIni.GetString(PropSect, "NumBil", "")
            NotsTx.Text = AppIni.GetString(PropSect, "NumPPill", "")
            ' The totals are computed after Fill, so they cover the rows just loaded. Cont shows
            ' an integer sum; the others use two decimals, so 1234.5 is shown as 1,234.50.
            Cont.Text = CStr(ToInt(DatabaseDataSet.DofatTahsel.Compute("SUM(contractorVal)", "").ToString, 0))
            DofatS.Text = FormatNumber(ToDbl(DatabaseDataSet.DofatTahsel.Compute("SUM(dofaaS)", "").ToString), 2)
            EgarS.Text = FormatNumber(ToDbl(DatabaseDataSet.DofatTahsel.Compute("SUM(Egar)", "").ToString), 2)
            MadfoaS.Text = FormatNumber(ToDbl(DatabaseDataSet.DofatTahsel.Compute("SUM(paid)", "").ToString), 2)
            BaqeyS.Text = FormatNumber(ToDbl(DatabaseDataSet.DofatTahsel.Compute("SUM(rest)", "").ToString), 2)
            SndDGV.ColumnHeadersDefaultCellStyle.Font = New Font("Segoe UI", 12)
            TypFld.SelectedIndex = 0
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub SndDGV_CellMouseUp(sender As Object, e As DataGridViewCellMouseEventArgs) Handles SndDGV.CellMouseUp
        Try
            If e.Button = MouseButtons.Left Then
                ' The menu opens only for data rows, because a negative index is the header, and
                ' only for columns after index 3.
                If e.RowIndex >= 0 And e.ColumnIndex > 3 Then MenuStrip.Show(Cursor.Position)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' With the default "Smss", SendSms is used and sel is then replaced by account. Any other
    ''' value uses SendSmsWeb and keeps sel. The final sel names both the table suffix and the grid
    ''' column of the counter.
    ''' </summary>
    Private Sub sendzbns(Optional sel$ = "Smss")
        Dim url$ = ""
        Try
            Dim i% = SndDGV.CurrentRow.Index
            Dim msg$ = ""
            ErMsg = ""
            ' The number must be longer than 9 characters; shorter input only sets the error text.
            If Len(MobilTx.Text) > 9 Then
                msg = AppIni.GetString(RegSms, "Txt", "")
                ' Replace with start 1 and count -1 replaces every occurrence, case-sensitively.
                ' The longer token is replaced before the token that is its prefix, so the shorter
                ' one cannot consume part of the longer.
                msg = Replace(msg, "#ၵ႒ႎხ", SndDGV.Item("contractorName", i).Value.ToString, 1, -1, CompareMethod.Binary)
                msg = Replace(msg, "#ᩣᬅᯬᬓᩘၐᡧ", SndDGV.Item("dofafid", i).Value.ToString, 1, -1, CompareMethod.Binary)
                msg = Replace(msg, "#ᩣᬅᯬᬓᩘ", SndDGV.Item("dofaf", i).Value.ToString, 1, -1, CompareMethod.Binary)
                ' The value is formatted with no decimals, then a line break and Currency1.
                msg = Replace(msg, "#ၻၞႝႋၳჀ", FormatNumber(SndDGV.Item("contractorVal", i).Value, 0) & vbCrLf & Currency1, 1, -1, CompareMethod.Binary)
                msg = Replace(msg, "#ၝႉႎ", Format(SndDGV.Item("Datej", i).Value, DateFmt), 1, -1, CompareMethod.Binary)
                msg = Replace(msg, "#ၗႎႃ", Format(SndDGV.Item("paidDate", i).Value, DateFmt), 1, -1, CompareMethod.Binary)
                If sel = "Smss" Then
                    sel = account
                    SendRes = SendSms(MobilTx.Text, msg)
                Else
                    SendRes = SendSmsWeb(MobilTx.Text, msg)
                End If
                If SendRes = "Sms Send Succefuly " Or SendRes = "1" Then
                    url = "تم ارسال الرسالة"
                    ' The new count is the grid value plus one, and non-numeric text counts as 0.
                    ' For example, a cell of "3" is stored as '4'.
                    ErMsg = ClssQur.RunDml(Sels & sel & "] SET sms='" & CStr(ToInt(SndDGV.Item(sel, i).Value.ToString, 0) + 1) & "' WHERE id='" & Replace(SndDGV.Item("id", i).Value.ToString, "'", "''"), False)
                    ' If the update fails, the grid keeps its old count, and ErMsg holds RunDml's
                    ' reply.
                    If ErMsg <> "Record(s) Updated" Then Return
                    SndDGV.Item(sel, i).Value = ToInt(SndDGV.Item(sel, i).Value.ToString, 0) + 1
                Else
                    url = SendRes
                End If
            Else
                Beep()
                ErMsg = "الرقم غير صحيح"
            End If
        Catch ex As Exception
            Beep()
            ErMsg = ex.Message
        Finally
            ' Finally runs even after Return, so ErMsg always ends with a line break followed by
            ' url, which is empty when no send was attempted.
            ErMsg = ErMsg & vbCrLf & url
        End Try
    End Sub
    Private Sub TSms_Click(sender As Object, e As EventArgs) Handles TSms.Click
        Try
            ErrTxt.Text = ""
            ' A True result from CheckSmsSettings stops the send before WaitForm opens.
            If CheckSmsSettings() Then Return
            Using frm As New WaitForm(AddressOf sendzbns)
                frm.ShowDialog(Me)
            End Using
            ErrTxt.Text = ErMsg
        Catch ex As Threading.ThreadStateException
            Beep()
            ErrTxt.Text = ex.Message
        End Try
    End Sub

    Private Sub RunEms()
        Dim i% = SndDGV.CurrentRow.Index
        ErMsg = ""
        Try
            ' The only address check is that the text contains "@".
            If EmilCustTx.Text.Contains("@") Then
                Dim fname$ = ""
                RncName = AppIni.GetString(EmlTit, "Bdy", "")
                EmlCont = AppIni.GetString(EmlTit, "Ctnt", "")
                Bodr = AppIni.GetString(EmlTit, "Sub", "")
                IsSub = AppIni.GetInteger(EmlTit, "IsSub", 1)
                EmlCont = Replace(EmlCont, "#ၣႋႝ", SndDGV.Item("dofaaS", i).Value.ToString, 1, -1, CompareMethod.Binary)
                EmlCont = Replace(EmlCont, "#ᩣᬅᯬᬓᩘ", SndDGV.Item("dofaf", i).Value.ToString, 1, -1, CompareMethod.Binary)
                EmlCont = Replace(EmlCont, "#ၝႉႎ", Format(SndDGV.Item("Datej", i).Value, DateFmt), 1, -1, CompareMethod.Binary)
                EmlCont = Replace(EmlCont, "#ၗႎႃ", Format(SndDGV.Item("paidDate", i).Value, DateFmt), 1, -1, CompareMethod.Binary)
                If IsSub = 0 Then
                    fname = ""
                Else
                    fname = SndDGV.Item("contractorFldr", i).Value.ToString
                End If
                Dim tx$ = "عقد "
                Dim fmulti$ = ""
                ' When isMulti is nonzero, the plural word goes to SendMail. The name has a fixed
                ' phrase, tabs and CRLFs removed, and the amount is shown without NumToWords.
                If AppIni.GetInteger(EmlTit, "isMulti", 0) <> 0 Then
                    tx = "عقود"
                    fmulti = Replace(SndDGV.Item("contractorName", i).Value.ToString, "تفصيل عقد رقم", "", 1, -1, CompareMethod.Binary)
                    fmulti = Replace(fmulti, vbTab, "", 1, -1, CompareMethod.Binary)
                    fmulti = Replace(fmulti, vbCrLf, "", 1, -1, CompareMethod.Binary)
                    EmlCont = Replace(EmlCont, "#ၵ႒ႎხ", fmulti, 1, -1, CompareMethod.Binary)
                    EmlCont = Replace(EmlCont, "#ၻၞႝႋၳჀ", FormatNumber(SndDGV.Item("contractorVal", i).Value, 2), 1, -1, CompareMethod.Binary)
                Else
                    EmlCont = Replace(EmlCont, "#ၵ႒ႎხ", SndDGV.Item("contractorName", i).Value.ToString, 1, -1, CompareMethod.Binary)
                    EmlCont = Replace(EmlCont, "#ၻၞႝႋၳჀ", FormatNumber(SndDGV.Item("contractorVal", i).Value, 2) & " " & NumToWords(CDbl(SndDGV.Item("contractorVal", i).Value)), 1, -1, CompareMethod.Binary)
                End If
                ' Column 9 holds the email counter. Its value plus one is sent with the mail and
                ' also written by the update.
                If SendMail(EmilCustTx.Text, RncName, SndDGV.Item("dofafid", i).Value.ToString, EmlCont, Bodr, fname, CStr(ToInt(SndDGV.Item(9, i).Value.ToString, 0) + 1), tx) Then
                    ErMsg = "تم ارسال الرسالة"
                    Dim FRt$ = ""
                    FRt = ClssQur.RunDml(Sels & "email] SET sms='" & CStr(ToInt(SndDGV.Item(9, i).Value.ToString, 0) + 1) & "' WHERE id='" & Replace(SndDGV.Item("id", i).Value.ToString, "'", "''"), False)
                    If FRt <> "Record(s) Updated" Then Return
                    SndDGV.Item(9, i).Value = ToInt(SndDGV.Item(9, i).Value.ToString, 0) + 1
                Else
                    ' On failure, ErMsg takes the text held in erem.
                    ErMsg = erem
                End If
            Else
                Beep()
                ErMsg = "هذا ليس ايميل"
            End If
        Catch ex As Exception
            Beep()
            ErMsg = ex.Message
        End Try
    End Sub

    Private Sub TEmail_Click(sender As Object, e As EventArgs) Handles TEmail.Click
        Try
            ' Or evaluates both reads. A stored email shorter than 9 characters or a password
            ' shorter than 5 opens WizrdEmail and ends this click without sending.
            If AppIni.GetString(MailSetg, "email", "").Length < 9 _
                                     Or AppIni.GetString(MailSetg, "password", "").Length < 5 Then
                ShowMessage("البريد الاساسي أو الكود السري غير موجود", False, False, My.Resources.MsgInfo, Color.Blue)
                Using a As New WizrdEmail
                    a.ShowDialog()
                End Using
                Return
            End If
            ErrTxt.Text = ""
            ' RunEms runs under WaitForm, and ErMsg is read only after ShowDialog returns.
            Using frm As New WaitForm(AddressOf RunEms)
                frm.ShowDialog(Me)
            End Using
            ErrTxt.Text = ErMsg
        Catch ex As Threading.ThreadStateException
            Beep()
            ErrTxt.Text = ex.Message
        End Try
    End Sub
End Class
