' Lets the user write an email with To, CC and BCC lists, a subject, a body and up to five
' attached files, then sends it through SmtpClient using account settings read from AppIni. The
' send button handler loads the account, decrypted password, host, port and SSL flag into fields
' and checks them. It then hands SendEmliNoLimit to a WaitForm, and that method builds and sends
' the message and leaves its outcome in FMsgError. The handler copies FMsgError into ErrTx, whose
' TextChanged handler colours the message and, only for the success text, calls Writeini to save
' priority, body type and code page. Attachments live in one semicolon-joined string that the
' attach, remove and send code all share.
Imports System.Data.OleDb
Imports System.Runtime
Imports System.Runtime.Remoting
Imports System.Text
Imports System.Threading
Imports System.Data.SqlClient
Imports System.Net.Mail
''' <summary>
''' This is the compose-and-send email control. The account and encoding are kept in AppIni's
''' "GMailSet" section (written by WizrdEmail, read by Module2.SendMail); priority and body type in "EmailServ".
''' </summary>
Public Class AppEmil
    ''' <summary>
    ''' Outcome of the last send: cleared when sending starts, then set to the success text or the
    ''' exception message, and read by the send button once WaitForm closes.
    ''' </summary>
    Dim FMsgError As String = ""
    ''' <summary>
    ''' Becomes SmtpClient.EnableSsl; it is loaded from the SSLChekd key, where any nonzero integer
    ''' converts to True.
    ''' </summary>
    Dim UnicodeSMS As Boolean = True
    ''' <summary>
    ''' Priority label matched against the three cases in SendEmliNoLimit; a label outside them
    ''' leaves the MailMessage priority at its default.
    ''' </summary>
    Dim MsgprioritySMS As String = "عادي"
    ''' <summary>
    ''' Code page number taken from EncodingMsg. Because this field hides the Encoding type inside
    ''' the class, SendEmliNoLimit spells out System.Text.Encoding.
    ''' </summary>
    Dim Encoding As Integer
    Dim pass, user, Host As String
    Dim Port As Integer
    ''' <summary>
    ''' Runs only after a successful send, from ErrTx_TextChanged, so the options that worked become
    ''' the next defaults.
    ''' </summary>
    Sub Writeini()
        Try
            AppIni.WriteString("EmailServ", "MsgPriority", MsgPriority.Text)
            AppIni.WriteBoolean("EmailServ", "MsgBodyHtml", MsgBodyHtml.Checked)
            ' SelectedValue is a code page because Timer2_Tick sets ValueMember to CodePage.
            AppIni.WriteInteger("GMailSet", "Codpg", EncodingMsg.SelectedValue)

        Catch ex As Exception
            ErrTx.Text = ex.Message

        End Try
    End Sub

    ''' <summary>
    ''' Full paths, each followed by ";", e.g. "C:\a.txt;C:\b.pdf;". Each slot's Tag holds its own
    ''' "path;" piece so that removal can Replace it out.
    ''' </summary>
    Private attachmentsms As String = ""
    ''' <summary>
    ''' Reads the fields filled by SendSmsToall plus the form's controls, sends one message, and
    ''' reports only through FMsgError; exceptions are caught here and never rethrown.
    ''' </summary>
    Sub SendEmliNoLimit()
        Dim Smtp_Server As SmtpClient = Nothing
        Dim e_mail As MailMessage = Nothing
        Try
            FMsgError = ""
            ' Credentials are the account address and password; the same account is the sender
            ' address.
            Smtp_Server = New SmtpClient(Host, Port) With {.Credentials = New System.Net.NetworkCredential(user, pass)}
            e_mail = New MailMessage() With {.From = New MailAddress(user)}
            If EmailTo.Text <> "" Then
                For Each Addr As String In EmailTo.Text.Split(";"c)
                    If Len(Trim(Addr)) > 7 And Addr.Contains("@") Then e_mail.To.Add(Addr)
                Next
            End If
            If EmailCC.Text <> "" Then
                For Each Addr As String In EmailCC.Text.Split(";"c)
                    If Len(Trim(Addr)) > 7 And Addr.Contains("@") Then e_mail.CC.Add(Addr)
                Next
            End If
            If EmailBCC.Text <> "" Then
                For Each Addr As String In EmailBCC.Text.Split(";"c)
                    If Len(Trim(Addr)) > 7 And Addr.Contains("@") Then e_mail.Bcc.Add(Addr)
                Next
            End If
            e_mail.Subject = Trim(SubjectMsg.Text)
            e_mail.Body = Trim(TxtMsg.Text)
            ' Throws for a code page the system does not support, which ends the send with that
            ' message in FMsgError.
            e_mail.BodyEncoding = System.Text.Encoding.GetEncoding(Encoding)
            e_mail.SubjectEncoding = System.Text.Encoding.GetEncoding(Encoding)
            If attachmentsms <> "" Then
                For Each FilePath As String In attachmentsms.Split(";"c)
                    ' The trailing ";" leaves an empty last piece, which the length check (more
                    ' than 3) skips.
                    If Len(Trim(FilePath)) > 3 Then e_mail.Attachments.Add(New Attachment(Trim(FilePath)))
                Next
            End If
            Select Case MsgprioritySMS
                Case "عادي"
                    e_mail.Priority = MailPriority.Normal
                Case "عاجل"
                    e_mail.Priority = MailPriority.High
                Case "بطيء"
                    e_mail.Priority = MailPriority.Low
            End Select
            If MsgBodyHtml.Checked Then
                e_mail.IsBodyHtml = True
            Else
                e_mail.IsBodyHtml = False
            End If
            ' SSL on or off comes from the SSLChekd setting loaded in SendSmsToall.
            Smtp_Server.EnableSsl = UnicodeSMS
            Smtp_Server.Send(e_mail)
            ' This exact text is the case ErrTx_TextChanged checks to show green and save
            ' settings, so the two strings must stay identical.
            FMsgError = "تم ارسال البريد بنجاح"
        Catch ex As Exception
            Beep()

            FMsgError = ex.Message
        Finally
            ' Attachments hold open file streams, so disposing the message here, even after a
            ' failure, releases the attached files.
            If e_mail IsNot Nothing Then e_mail.Dispose()
            If Smtp_Server IsNot Nothing Then Smtp_Server.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Sets the fields that SendEmliNoLimit needs before calling it, so this order has to stay.
    ''' </summary>
    Private Sub SendSmsToall(sender As Object, e As EventArgs) Handles btnSendSMS.Click
        Try
            Dim BodyisHTMLsms As Boolean

            BodyisHTMLsms = MsgBodyHtml.Checked
            MsgprioritySMS = MsgPriority.Text
            Encoding = EncodingMsg.SelectedValue


            user = AppIni.GetString("GMailSet", "Account", "")
            pass = Decrypt(AppIni.GetString("GMailSet", "Pas", ""), "")
            Host = AppIni.GetString("GMailSet", "smtp", "smtp.Gmail.Com")
            ' The stored string is converted to Integer on assignment; a non-numeric value throws
            ' and lands in ErrTx below.
            Port = AppIni.GetString("GMailSet", "smtpport", "587")
            UnicodeSMS = AppIni.GetInteger("GMailSet", "SSLChekd", 1)
            If user.Length < 9 Or pass.Length < 5 Then
                ShowMessage("لم يتم ضبط اعدادات ارسال الايميل", False, False, My.Resources.Resources.Warning, Color.Blue)
                Dim frm As New WizrdEmail
                frm.ShowDialog()
                Exit Sub
            End If
            btnSendSMS.Enabled = False
            PicBox.Visible = True
            ErrTx.Text = ""
            IsSending = True
            ' ShowDialog blocks here until the wait form closes, so FMsgError is final when read
            ' on the next line.
            Using frm As New WaitForm(AddressOf SendEmliNoLimit)
                frm.ShowDialog(Me)
            End Using
            ' Setting ErrTx fires ErrTx_TextChanged, which shows the result and saves settings on
            ' success.
            ErrTx.Text = FMsgError


            btnSendSMS.Enabled = True
            IsSending = False
            PicBox.Visible = False

        Catch ex As Exception
            ErrTx.Text = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' EmailMode and EmailBody are set outside this form and choose the starting recipients, body
    ''' and subject.
    ''' </summary>
    Private Sub AppEmil_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Select Case EmailMode
                Case "ارسال الفنادق"
                    EmailTo.Text = ""
                    TxtMsg.Text = EmailBody
                    SubjectMsg.Text = "حجز قاعة في فندقكم"

                Case "رد الايميل"
                    TxtMsg.Text = EmailBody
                    SubjectMsg.Text = ""

                Case "ارسال القاعات"
                    EmailTo.Text = ""
                    TxtMsg.Text = EmailBody
                    SubjectMsg.Text = ""
            End Select
            ' The encoding list is filled on the first timer tick rather than here.
            Timer2.Enabled = True
            MsgPriority.Text = AppIni.GetString("EmailServ", "MsgPriority", "عادي")
            ' The stored value is read as an integer, and any nonzero value ticks the box.
            MsgBodyHtml.Checked = AppIni.GetInteger("EmailServ", "MsgBodyHtml", 0)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Adds one chosen file to the first hidden slot of five and appends its path to attachmentsms;
    ''' when all five are visible it refuses.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            Dim AttachePath As New OpenFileDialog
            If AttachePath.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim FileName As String
                ' Takes the text after the last "\", e.g. "plan.pdf" from "C:\docs\plan.pdf".
                FileName = AttachePath.FileName.Substring(AttachePath.FileName.LastIndexOf("\") + 1)
                If FileName = ".." Or FileName = "." Then
                    Beep()
                    ErrTx.Text = "لا يمكن إرسال ملفات من هذا المجلد"
                    Exit Sub
                End If
                ' A plain substring test on the joined string stops the same path being attached
                ' twice.
                If attachmentsms.Contains(AttachePath.FileName) Then
                    Beep()
                    ErrTx.Text = "الملف مرفق مسبقا"

                    Exit Sub
                End If
                If Not TableLay1.Visible Then
                    ' The slot shows only the extension, e.g. "pdf" for "C:\docs\plan.pdf"; the
                    ' full path is kept in Tag.
                    Attach1.Text = AttachePath.FileName.Substring(AttachePath.FileName.LastIndexOf(".") + 1)
                    attachmentsms += AttachePath.FileName & ";"
                    Attach1.Tag = AttachePath.FileName & ";"
                    TableLay1.Visible = True
                ElseIf Not TableLay2.Visible Then
                    Attach2.Text = AttachePath.FileName.Substring(AttachePath.FileName.LastIndexOf(".") + 1)
                    attachmentsms += AttachePath.FileName & ";"
                    Attach2.Tag = AttachePath.FileName & ";"
                    TableLay2.Visible = True
                ElseIf Not TableLay3.Visible Then
                    Attach3.Text = AttachePath.FileName.Substring(AttachePath.FileName.LastIndexOf(".") + 1)
                    attachmentsms += AttachePath.FileName & ";"
                    Attach3.Tag = AttachePath.FileName & ";"
                    TableLay3.Visible = True
                ElseIf Not TableLay4.Visible Then
                    Attach4.Text = AttachePath.FileName.Substring(AttachePath.FileName.LastIndexOf(".") + 1)
                    attachmentsms += AttachePath.FileName & ";"
                    Attach4.Tag = AttachePath.FileName & ";"
                    TableLay4.Visible = True
                ElseIf Not TableLay5.Visible Then
                    Attach5.Text = AttachePath.FileName.Substring(AttachePath.FileName.LastIndexOf(".") + 1)
                    attachmentsms += AttachePath.FileName & ";"
                    Attach5.Tag = AttachePath.FileName & ";"
                    TableLay5.Visible = True
                Else
                    Beep()
                    ErrTx.Text = "يمكنك ارسال 5 مرفقات فقط"
                End If
            End If
        Catch ex As Exception
            ErrTx.Text = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' These four links show or hide the CC and BCC panels; hidden panels keep their text, which is
    ''' still sent.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Panel_CC.Visible = True
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Panel_BCC.Visible = False
    End Sub
    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Panel_BCC.Visible = True
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Panel_CC.Visible = False
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim ww As New WizrdEmail
        ww.ShowDialog()
    End Sub

    ''' <summary>
    ''' Removing the Tag's "path;" piece keeps the remaining string well formed, and hiding the slot
    ''' frees it for the next attachment.
    ''' </summary>
    Private Sub Lab1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Lab1.LinkClicked
        attachmentsms = attachmentsms.Replace(Attach1.Tag, "")
        Attach1.Text = ""
        Attach1.Tag = ""
        TableLay1.Visible = False

    End Sub
    Private Sub Lab2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Lab2.LinkClicked
        attachmentsms = attachmentsms.Replace(Attach2.Tag, "")
        Attach2.Text = ""
        Attach2.Tag = ""
        TableLay2.Visible = False

    End Sub

    Private Sub Lab3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Lab3.LinkClicked
        attachmentsms = attachmentsms.Replace(Attach3.Tag, "")
        Attach3.Text = ""
        Attach3.Tag = ""
        TableLay3.Visible = False

    End Sub
    Private Sub Lab4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Lab4.LinkClicked
        attachmentsms = attachmentsms.Replace(Attach4.Tag, "")
        Attach4.Text = ""
        Attach4.Tag = ""
        TableLay4.Visible = False

    End Sub
    Private Sub Lab5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Lab5.LinkClicked
        attachmentsms = attachmentsms.Replace(Attach5.Tag, "")
        Attach5.Text = ""
        Attach5.Tag = ""
        TableLay5.Visible = False

    End Sub

    ''' <summary>
    ''' Opens the attached file with its associated program, after stripping the ";" stored in Tag.
    ''' </summary>
    Private Sub Attach1_Click(sender As Object, e As EventArgs) Handles Attach1.Click
        Process.Start(Attach1.Tag.ToString.Replace(";", ""))
    End Sub

    Private Sub Attach2_Click(sender As Object, e As EventArgs) Handles Attach2.Click
        Process.Start(Attach2.Tag.ToString.Replace(";", ""))
    End Sub

    Private Sub Attach3_Click(sender As Object, e As EventArgs) Handles Attach3.Click
        Process.Start(Attach3.Tag.ToString.Replace(";", ""))
    End Sub

    Private Sub Attach4_Click(sender As Object, e As EventArgs) Handles Attach4.Click
        Process.Start(Attach4.Tag.ToString.Replace(";", ""))
    End Sub

    Private Sub Attach5_Click(sender As Object, e As EventArgs) Handles Attach5.Click
        Process.Start(Attach5.Tag.ToString.Replace(";", ""))
    End Sub

    ''' <summary>
    ''' Hides the label when empty, shows green plus a settings save for the success text, and red
    ''' for anything else.
    ''' </summary>
    Private Sub ErrTx_TextChanged(sender As Object, e As EventArgs) Handles ErrTx.TextChanged
        Try
            Select Case ErrTx.Text
                Case ""
                    ErrTx.Visible = False

                Case "تم ارسال البريد بنجاح"
                    ErrTx.BackColor = Color.Green
                    ErrTx.Visible = True
                    Writeini()
                Case Else
                    ErrTx.BackColor = Color.Red
                    ErrTx.Visible = True

            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Lists every system encoding by display name with CodePage as value, selects the saved code
    ''' page or 65001, then disables the timer so this runs once.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Try
            Dim SysZones As New ArrayList
            Dim planets As EncodingInfo() = System.Text.Encoding.GetEncodings()
            For Each planet As EncodingInfo In planets
                SysZones.Add(planet)
            Next
            EncodingMsg.DataSource = SysZones
            EncodingMsg.DisplayMember = "DisplayName"
            EncodingMsg.ValueMember = "CodePage"
            EncodingMsg.SelectedValue = AppIni.GetInteger("GMailSet", "Codpg", 65001)
            Timer2.Enabled = False
        Catch ex As Exception
            ErrTx.Text = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Appends ListEmail's AllContact text to the To box as it is returned; the send code later
    ''' splits on ";".
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim frm As New ListEmail
        frm.RadioButton2.Text = "البريد الالكتروني"
        If frm.ShowDialog = DialogResult.OK Then
            EmailTo.Text = EmailTo.Text & frm.AllContact

        End If
    End Sub
    ''' <summary>
    ''' Same as the To picker but appends to CC.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim frm As New ListEmail
        frm.RadioButton2.Text = "البريد الالكتروني"
        If frm.ShowDialog = DialogResult.OK Then
            EmailCC.Text = EmailCC.Text & frm.AllContact
        End If

    End Sub
    ''' <summary>
    ''' Same as the To picker but appends to BCC.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim frm As New ListEmail
        frm.RadioButton2.Text = "البريد الالكتروني"
        If frm.ShowDialog = DialogResult.OK Then
            EmailBCC.Text = EmailBCC.Text & frm.AllContact
        End If
    End Sub

    ''' <summary>
    ''' Appends contacts from ListEmailExel to To; the next two handlers do the same for CC and BCC.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim frm As New ListEmailExel
        frm.ContactTyp.Text = "الايميلات"
        If frm.ShowDialog = DialogResult.OK Then
            EmailTo.Text = EmailTo.Text & frm.AllContact
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim frm As New ListEmailExel
        frm.ContactTyp.Text = "الايميلات"
        If frm.ShowDialog = DialogResult.OK Then
            EmailCC.Text = EmailCC.Text & frm.AllContact
        End If
    End Sub
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim frm As New ListEmailExel
        frm.ContactTyp.Text = "الايميلات"
        If frm.ShowDialog = DialogResult.OK Then
            EmailBCC.Text = EmailBCC.Text & frm.AllContact
        End If
    End Sub

    ''' <summary>
    ''' Double-click toggles the panel height between 21 and 65 at a fixed width of 972; a height
    ''' other than 21 always collapses it to 21.
    ''' </summary>
    Private Sub EmailTo_DoubleClick(sender As Object, e As EventArgs) Handles EmailTo.DoubleClick
        On Error Resume Next
        If Panel_To.Size.Height = 21 Then Panel_To.Size = New Size(972, 65) Else Panel_To.Size = New Size(972, 21)
    End Sub

    ''' <summary>
    ''' Same height toggle for the CC panel.
    ''' </summary>
    Private Sub EmailCC_DoubleClick(sender As Object, e As EventArgs) Handles EmailCC.DoubleClick
        On Error Resume Next
        If Panel_CC.Size.Height = 21 Then Panel_CC.Size = New Size(972, 65) Else Panel_CC.Size = New Size(972, 21)
    End Sub

    ''' <summary>
    ''' Same height toggle for the BCC panel.
    ''' </summary>
    Private Sub EmailBCC_DoubleClick(sender As Object, e As EventArgs) Handles EmailBCC.DoubleClick
        On Error Resume Next
        If Panel_BCC.Size.Height = 21 Then Panel_BCC.Size = New Size(972, 65) Else Panel_BCC.Size = New Size(972, 21)
    End Sub
End Class
