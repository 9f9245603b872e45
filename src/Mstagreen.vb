''' <summary>
''' Mstagreen fills the Dofat table from the shared FormQuery and shows the row count and rent total
''' above the grid. Clicking a row opens a menu that can dial the tenant, send a text message, send
''' an email, open the contract, or (in "Del" mode) cancel the record. The sends run inside a
''' WaitForm and hand their outcome back through the fields SndTxt and DDD, which the click handlers
''' read once the dialog closes. After a successful send, the Smss or Emil counter goes up by one,
''' first in Dofat and then in the grid, and only when RunDml replies "Record(s) Updated".
''' </summary>
Public Class Mstagreen

    ''' <summary>
    ''' Every write in the class goes through RunDml, and the exact reply "Record(s) Updated" is the
    ''' only thing treated as success.
    ''' </summary>
    Private ReadOnly Aqaryquery As New ClssQyery
    ''' <summary>
    ''' Holds the result of BWizardcalce: the sender's reply, an Arabic notice when the phone number
    ''' is too short, or either of these with an exception message appended.
    ''' </summary>
    Dim SndTxt As String
    Dim SndTx As String = ""
    ''' <summary>
    ''' Set by BEnailWizrd to the SendMail result and read by MailSnd. It is reset to False at the
    ''' start of every run, so an earlier success is not reported again.
    ''' </summary>
    Dim DDD As Boolean
    ''' <summary>
    ''' BeforMsg, AfterMsg and CustMsg are reloaded from the Email section on every email send, and
    ''' AfterMsg then has its placeholders filled.
    ''' </summary>
    Dim BeforMsg As String = ""
    Dim AfterMsg As String = ""
    Dim CustMsg As String = ""
    ''' <summary>
    ''' When this is 0, the owner name (MSN) is passed to SendMail as an empty string.
    ''' </summary>
    Dim DayBeforSnd As Integer = 1
    ' "Del" (set by the caller) offers the cancel menu; the owner column is shown unless the caller hides it.
    Public SndMode As String = "", MalkNamAShow As Boolean = True
    ''' <summary>
    ''' Clearing Dofat before Fill keeps rows from being added twice if the form loads again.
    ''' Count(AmelNo) counts only rows with a non-null AmelNo. Sum over no rows returns DBNull,
    ''' whose text is empty, so both results go through ToInt and ToDbl with fallbacks.
    ''' </summary>
    Private Sub Mstagreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            CMStrip.Renderer = New ToolStripProfessionalRenderer(New ControlDarkCls())
            CMStrip2.Renderer = New ToolStripProfessionalRenderer(New ControlDarkCls())
            SndTitl.Text = FormTitle
            AqareDS.Dofat.Rows.Clear()
            FormTA.SelectCommand.Connection = Conn
            FormTA.SelectCommand.CommandText = FormQuery
            FormTA.Fill(AqareDS.Dofat)
            SndCont.Text = ToInt((AqareDS.Dofat.Compute("Count(AmelNo)", "").ToString), 0)
            ' The total is shown with two decimals, so a sum of 1500 appears as 1,500.00 in a
            ' typical locale.
            SndSum.Text = FormatNumber(ToDbl((AqareDS.Dofat.Compute("Sum(PricEgar)", "").ToString)), 2)
            MalkNamA.Visible = MalkNamAShow
            SndDGV.ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 12)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub Streed_Click(sender As Object, e As EventArgs) Handles TDial.Click
        DialNumber.Dial(MobilTx.Text, True, "", "")
    End Sub
    ''' <summary>
    ''' Uses the grid's current row, which CellMouseUp moves to the clicked row. The Wa_SMS template
    ''' from the ini file gets its placeholders replaced with that row's values. Errors do not
    ''' escape: they are appended to SndTxt, so the caller always receives some text.
    ''' </summary>
    Private Sub BWizardcalce(Optional SndTyp As String = "sms")
        Try
            Dim Indx As Integer = SndDGV.CurrentRow.Index
            SndTxt = ""
            Dim Txtmssg As String = ""
            ' The phone number must be longer than 9 characters. A 10-digit number passes, and a
            ' 9-digit number falls through to the Beep notice.
            If Len(MobilTx.Text) > 9 Then
                Txtmssg = AppIni.GetString("SMS", "Wa_SMS", "")
                Txtmssg = Replace(Txtmssg, "{AqarNamA}", SndDGV("AqarNamA", Indx).Value.ToString)
                Txtmssg = Replace(Txtmssg, "{AmelNam}", SndDGV("AmelNamA", Indx).Value.ToString)
                Txtmssg = Replace(Txtmssg, "{AkdNo}", SndDGV("AkdNo", Indx).Value.ToString)
                ' FormatNumber with 0 decimals rounds the rent, so 2500.75 becomes 2,501 followed
                ' by Currency1.
                Txtmssg = Replace(Txtmssg, "{PrceEgar}", FormatNumber(SndDGV("PricEgar", Indx).Value, 0) + " " + Currency1)
                Txtmssg = Replace(Txtmssg, "{StartDate}", Format(SndDGV("StartEgar", Indx).Value, DateFmt))
                Txtmssg = Replace(Txtmssg, "{EndDate}", Format(SndDGV("EndEgar", Indx).Value, DateFmt))
                ' Wass passes this value, which sends through SendSmsWeb and counts in Emil. Any
                ' other value, including the default "sms", sends through SendSms and counts in
                ' Smss.
                If SndTyp = "إيميل" Then
                    SndTyp = "Emil"
                    SndTxt = SendSmsWeb(MobilTx.Text, Txtmssg)
                Else
                    SndTyp = "Smss"
                    SndTxt = SendSms(MobilTx.Text, Txtmssg)
                End If
                ' Only these two exact replies count as delivered. Any other reply is left in
                ' SndTxt for the caller to show.
                If SndTxt = "Sms Send Succefuly " Or SndTxt = "1" Then
                    ' SndTyp now names both the Dofat column and the grid column, Emil or Smss.
                    ' The grid count goes up only when RunDml reports the update, so the grid never runs
                    ' ahead of what was stored.
                    If Aqaryquery.RunDml("Update Dofat SET " + SndTyp + "=" + CStr(CDbl(SndDGV(SndTyp, Indx).Value.ToString) + 1) + " where DofatID=" + SndDGV("DofatID", Indx).Value.ToString, False) = "Record(s) Updated" Then _
                        SndDGV(SndTyp, Indx).Value = ToInt(SndDGV(SndTyp, Indx).Value.ToString, 0) + 1
                End If
            Else
                Beep()
                SndTxt = "لم يتم العثور على بيانات المستأجر"
            End If
        Catch ex As Exception
            SndTxt += vbCrLf + ex.Message
        End Try
    End Sub
    Private Sub WizSMSEgar(sender As Object, e As EventArgs) Handles TSms.Click
        Try
            ' Leaves before anything is sent whenever CheckSmsSettings returns True.
            If CheckSmsSettings() Then Exit Sub
            ' WaitForm runs BWizardcalce. The result comes back through SndTxt, where the sender's success reply means
            ' sent.
            Using WF As New WaitForm(AddressOf BWizardcalce)
                WF.ShowDialog(Me)
            End Using
            If SndTxt = "Sms Send Succefuly " Or SndTxt = "1" Then
                ShowMessage("تم الإرسال بنحاح", False, False, My.Resources.Success, Color.Green)
            Else
                ' On failure the user sees SndTxt itself, whether that is the sender's reply, the
                ' short-number notice or an exception message.
                ShowMessage(SndTxt, False, False, My.Resources.Warning, Color.Red)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Does nothing, and leaves DDD False, unless the customer address contains "@". The subject
    ''' key and the owner name are chosen from ini settings. The current Emil count plus one is sent
    ''' with the mail, and that same number is stored only after SendMail returns True.
    ''' </summary>
    Private Sub BEnailWizrd()
        Try
            DDD = False
            Dim Indx As Integer = SndDGV.CurrentRow.Index
            If EmilCustTx.Text.Contains("@") Then
                Dim MSN As String = ""
                BeforMsg = AppIni.GetString("Email", "Email_MSG_Before", "")
                AfterMsg = AppIni.GetString("Email", "Email_MSG_Aflter", "")
                CustMsg = AppIni.GetString("Email", "Email_MSG_CustA", "")
                DayBeforSnd = AppIni.GetInteger("Email", "Email_MSG_DayBeforSnd", 1)
                AfterMsg = Replace(AfterMsg, "{AkdNo}", SndDGV("AkdNo", Indx).Value.ToString)
                AfterMsg = Replace(AfterMsg, "{StartDate}", Format(SndDGV("StartEgar", Indx).Value, DateFmt))
                AfterMsg = Replace(AfterMsg, "{EndDate}", Format(SndDGV("EndEgar", Indx).Value, DateFmt))
                If DayBeforSnd = 0 Then
                    MSN = ""
                Else
                    MSN = SndDGV("MalkNamA", Indx).Value.ToString
                End If
                Dim BeSbi As String = "Email_Sub_Before"
                Dim AqdTxt As String = ""
                ' A non-zero Email_Aqar_CustA switches to the Aqar subject key, removes the image
                ' placeholders from the property name and leaves the price in figures only.
                ' Otherwise the price is also written out in words by NumToWords.
                If AppIni.GetInteger("Email", "Email_Aqar_CustA", 0) <> 0 Then
                    BeSbi = "Email_Sub_Before_Aqar"
                    AqdTxt = Replace(SndDGV("AqarNamA", Indx).Value.ToString, "{ImgOkr}", "")
                    AqdTxt = Replace(AqdTxt, "{ImgAlam}", "")
                    AqdTxt = Replace(AqdTxt, "{ImgNotmin}", "")
                    AfterMsg = Replace(AfterMsg, "{AqarNamA}", AqdTxt)
                    AfterMsg = Replace(AfterMsg, "{PrceEgar}", FormatNumber(SndDGV("PricEgar", Indx).Value.ToString, 2))
                Else
                    AfterMsg = Replace(AfterMsg, "{AqarNamA}", SndDGV("AqarNamA", Indx).Value.ToString)
                    AfterMsg = Replace(AfterMsg, "{PrceEgar}", FormatNumber(SndDGV("PricEgar", Indx).Value.ToString, 2) + " " + NumToWords(CDbl(SndDGV("PricEgar", Indx).Value)))
                End If
                ' With an Emil count of 2, SendMail receives "3", and the update below writes 3 to
                ' Dofat.
                DDD = SendMail(EmilCustTx.Text, BeforMsg, SndDGV("AmelNamA", Indx).Value.ToString, AfterMsg, CustMsg, MSN, CStr(CDbl(SndDGV("Emil", Indx).Value.ToString) + 1), BeSbi)
                If DDD Then
                    If Aqaryquery.RunDml("Update Dofat SET Emil=" + CStr(CDbl(SndDGV("Emil", Indx).Value.ToString) + 1) + " where DofatID=" + SndDGV("DofatID", Indx).Value.ToString, False) = "Record(s) Updated" Then _
                        SndDGV("Emil", Indx).Value = ToInt(SndDGV("Emil", Indx).Value.ToString, 0) + 1
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' The sender account needs an address of at least 9 characters and a password of at least 5.
    ''' Otherwise WizrdEmail opens and nothing is sent. BEnailWizrd shows its own errors, so here
    ''' DDD alone decides which message appears.
    ''' </summary>
    Private Sub MailSnd(sender As Object, e As EventArgs) Handles TEmail.Click
        Try
            If AppIni.GetString("EmailSet", "Email_Addres", "").Length < 9 Or AppIni.GetString("EmailSet", "Email_Pass", "").Length < 5 Then
                ShowMessage("للأسف لا يوجد إيميل لإرسال رسائل إيميل", False, False, My.Resources.Warning, Color.Blue)
                Dim WE As New WizrdEmail
                WE.ShowDialog()
                Exit Sub
            End If
            Using WF As New WaitForm(AddressOf BEnailWizrd)
                WF.ShowDialog(Me)
            End Using
            If DDD Then
                ShowMessage("تم الإرسال بنحاح", False, False, My.Resources.Success, Color.Green)
            Else
                ShowMessage("للأسف لم يتم الإرسال", False, False, My.Resources.Trash, Color.Red)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Only left clicks on data rows are handled; the header row has index -1. Moving CurrentCell
    ''' to the clicked row is what makes CurrentRow, which every menu action reads, point at that
    ''' row. In "Del" mode the cancel menu opens only when the Users/Psord setting is "-1".
    ''' </summary>
    Private Sub SndDGV_CellMouseUp(sender As Object, e As DataGridViewCellMouseEventArgs) Handles SndDGV.CellMouseUp
        Try
            If e.Button = MouseButtons.Left Then
                If e.RowIndex >= 0 Then
                    SndDGV.Rows(e.RowIndex).Selected = True
                    SndDGV.CurrentCell = SndDGV.Rows(e.RowIndex).Cells(1)
                    If SndMode = "Del" Then
                        If AppIni.GetString("Users", "Psord", "Users") = "-1" Then
                            CMStrip2.Show(SndDGV, e.Location)
                            CMStrip2.Show(Cursor.Position)
                        End If
                    Else
                        CMStrip.Show(SndDGV, e.Location)
                        CMStrip.Show(Cursor.Position)
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Marks the row as cancelled with Canced = -1 rather than deleting it. The row leaves the
    ''' binding source only after the update is confirmed; any other reply is shown as it is.
    ''' </summary>
    Private Sub BDelMr(sender As Object, e As EventArgs) Handles DeltRec.Click
        Try
            Dim Indx As Integer = SndDGV.CurrentRow.Index
            SndTx = "Ok"
            ShowMessage("هل أنت متأكد من حذف هذا العقد؟", False, True, My.Resources.Trash, Color.Red)
            ' ShowMessage's third argument asks for a confirmation, and the user's choice is read
            ' back from DialogMsg.
            If DialogMsg.DialogResult = DialogResult.OK Then
                SndTx = Aqaryquery.RunDml("Update Dofat SET Canced = -1 where DofatID=" & SndDGV("DofatID", Indx).Value, False)
                If SndTx = "Record(s) Updated" Then
                    FormBS.RemoveCurrent()
                Else
                    MsgBox(SndTx, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' StartEgarTx and EndEgarTx show dates as text, so the binding source is re-sorted on the real
    ''' date columns instead. The order switches between DESC and ASC, and any other previous sort
    ''' gives DESC first. RepSubSql keeps the grid's order for other code: "Ascending" minus
    ''' "ending" gives "Asc", and "Descending" gives "Desc".
    ''' </summary>
    Private Sub SortByClm(sender As Object, e As EventArgs) Handles SndDGV.Sorted
        Try
            Dim SrtTx As String = ""
            Select Case SndDGV.SortedColumn.DataPropertyName
                Case "StartEgarTx"
                    If FormBS.Sort = "StartEgar DESC" Then
                        FormBS.Sort = "StartEgar ASC"
                    Else
                        FormBS.Sort = "StartEgar DESC"
                    End If
                Case "EndEgarTx"
                    If FormBS.Sort = "EndEgar DESC" Then
                        FormBS.Sort = "EndEgar ASC"
                    Else
                        FormBS.Sort = "EndEgar DESC"
                    End If
            End Select
            RepSubSql = SndDGV.SortedColumn.DataPropertyName + " " + Replace(SndDGV.SortOrder.ToString, "ending", "")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub ViewAkdTrar(sender As Object, e As EventArgs) Handles TView.Click
        Try
            Dim Akdr As New Akod
            ' For AkdNo 15, the filter becomes "IDs=15 and CanceldDate is NULL", so a cancelled
            ' contract is not shown.
            Akdr.AkodFiltr = "IDs=" & SndDGV("AkdNo", SndDGV.CurrentRow.Index).Value & " and CanceldDate is NULL"
            Akdr.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Colours the whole row from its EndEgar value. An end date of today gives a DateDiff of 0, so
    ''' the row turns pink, while tomorrow gives 1 and the default colour. A value CDate cannot
    ''' convert goes to the Catch, which restores the default colour.
    ''' </summary>
    Private Sub SndDGV_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles SndDGV.CellFormatting
        Try
            If SndDGV.Columns(e.ColumnIndex).Name = "EndEgar" Then
                If Not e.Value Is Nothing Then
                    If DateDiff("d", Now.Date, CDate(e.Value)) < 1 Then
                        SndDGV.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.Pink
                    Else
                        SndDGV.Rows(e.RowIndex).DefaultCellStyle.BackColor = SndDGV.DefaultCellStyle.BackColor
                    End If
                End If
            End If
        Catch ex As Exception
            SndDGV.Rows(e.RowIndex).DefaultCellStyle.BackColor = SndDGV.DefaultCellStyle.BackColor
        End Try
    End Sub
    ''' <summary>
    ''' Calls BWizardcalce directly rather than through a WaitForm, with the value that routes it to
    ''' SendSmsWeb and the Emil counter. The result stays in SndTxt, and this handler shows no
    ''' message of its own.
    ''' </summary>
    Private Sub Wass(sender As Object, e As EventArgs) Handles TWa.Click
        Try
            BWizardcalce("إيميل")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
End Class
