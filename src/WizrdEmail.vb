''' <summary>
''' Holds a settings wizard for outgoing mail: the first tab collects the sender name, address,
''' password, SMTP server, port and SSL choice, and a second and third tab edit two message
''' templates. Any edit of the account fields re-runs ReadEmailInfo, which enables the Next button
''' only when every field is long enough. Next copies the fields into the my* fields and runs
''' sendEml through a modal WaitForm, which mails a test message to the sender's own address. Only
''' when sendEml leaves the exact success text in tx2 are the settings saved through AppIni and the
''' two template tabs added. Load fills every control from the same AppIni sections, and Shown then
''' removes the template tabs while no usable account is stored.
''' </summary>
Public Class WizrdEmail
    ''' <summary>
    ''' Result of the last sendEml run: the success text on success, or the exception message on
    ''' failure. ButNext_Click reads it once the wait dialog closes.
    ''' </summary>
    Dim tx2 As String = ""
    ''' <summary>
    ''' SSL flag for the test send, copied from SSLChekd in ButNext_Click before sendEml runs.
    ''' </summary>
    Dim CStstls As Boolean = True
    Dim myFromAddress As String
    Dim myPassword As String
    Dim myServer As String
    Dim myUserName As String
    Dim myport As Integer

    ''' <summary>
    ''' Persists the snapshot that ButNext_Click took. The address, name, server and port come from
    ''' the my* fields, not the text boxes, so the saved values are the ones the successful test
    ''' used. The provider text and the SSL box are read directly from their controls.
    ''' </summary>
    Private Sub SetEmailInfo()
        Try
            AppIni.WriteString("GMailSet", "AccName", myUserName)
            AppIni.WriteString("GMailSet", "Account", myFromAddress)
            ' The password is written through Encrypt and read back through Decrypt
            ' in Load, so the two must stay paired.
            AppIni.WriteString("GMailSet", "Pas", Encrypt(myPassword, ""))
            AppIni.WriteString("GMailSet", "cboPortName", Me.cboPortName.Text)
            AppIni.WriteString("GMailSet", "smtp", myServer)
            AppIni.WriteString("GMailSet", "smtpport", CStr(myport))
            AppIni.WriteBoolean("GMailSet", "SSLChekd", Me.SSLChekd.Checked)

        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub ReadEmailInfo()
        Try
            If Me.ProtocolSTMP.Text.Length > 5 And Me.SMTPPortTx.Text.Length >= 1 And Me.EMailFrom.Text.Length >= 9 And Me.EmailPass.Text.Length >= 4 Then
                Me.ButNext.Enabled = True
            Else
                Me.ButNext.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub cboPortName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPortName.SelectedIndexChanged
        Try
            ' Each provider entry fills in a fixed server and port 587. Those assignments raise
            ' TextChanged, which re-runs the Next-button check. Index 3 empties both fields, so
            ' Next is disabled until the user types a server and port by hand.
            If Me.cboPortName.SelectedIndex = 1 Then
                Me.ProtocolSTMP.Text = "smtp.gmail.com"
                Me.SMTPPortTx.Text = "587"
                Me.alow_login.Text = "https://accounts.google.com/b/0/DisplayUnlockCaptcha"
                Me.alow_login.Visible = True
                login_labl.Visible = True
            ElseIf Me.cboPortName.SelectedIndex = 0 Then
                Me.ProtocolSTMP.Text = "smtp-mail.outlook.com"
                Me.SMTPPortTx.Text = "587"
                alow_login.Visible = False
                login_labl.Visible = False
            ElseIf Me.cboPortName.SelectedIndex = 2 Then
                Me.ProtocolSTMP.Text = "smtp.mail.yahoo.com"
                Me.SMTPPortTx.Text = "587"
                Me.alow_login.Text = "http://help.yahoo.com/kb/SLN27791.html"
                Me.alow_login.Visible = True
                login_labl.Visible = True
            ElseIf Me.cboPortName.SelectedIndex = 3 Then
                ProtocolSTMP.Text = "" : SMTPPortTx.Text = ""
                Me.alow_login.Visible = False
                login_labl.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Shared handler for the five account fields. The sender-name box also triggers the check,
    ''' although ReadEmailInfo does not test its length.
    ''' </summary>
    Private Sub TextBoxes_TextChanged(sender As Object, e As EventArgs) Handles TextName.TextChanged, EMailFrom.TextChanged, ProtocolSTMP.TextChanged, SMTPPortTx.TextChanged, EmailPass.TextChanged
        ReadEmailInfo()
    End Sub

    ''' <summary>
    ''' Works only from the my* fields and CStstls, so ButNext_Click must set them before handing
    ''' this method to WaitForm. Errors are caught here and stored in tx2 rather than thrown.
    ''' </summary>
    Private Sub sendEml()
        Try
            tx2 = ""
            Dim smtp As System.Net.Mail.SmtpClient
            Dim mail As System.Net.Mail.MailMessage
            ' The sender address is used both as the login user name and as the only recipient, so
            ' a successful send proves both the credentials and the delivery.
            smtp = New System.Net.Mail.SmtpClient(myServer, myport) With {.Credentials = New System.Net.NetworkCredential(myFromAddress, myPassword)}
            mail = New System.Net.Mail.MailMessage() With {.From = New System.Net.Mail.MailAddress(myFromAddress, myUserName)}
            mail.To.Add(myFromAddress)
            mail.Subject = "Test message"
            mail.Body = "This is a test message to check the e-mail settings."
            smtp.EnableSsl = CStstls
            smtp.Send(mail)
            ' ButNext_Click compares tx2 against this exact string, so both literals must stay
            ' identical.
            tx2 = "تمت عملية الإرسال بنجاح"
        Catch ex As Exception
            Beep()
            tx2 = ex.Message
        End Try
    End Sub

    Private Sub ButNext_Click(sender As Object, e As EventArgs) Handles ButNext.Click
        Try
            ' The order matters here: every field sendEml and SetEmailInfo read is snapshotted
            ' before the wait dialog starts.
            CStstls = Me.SSLChekd.Checked
            myUserName = Trim(Me.TextName.Text)
            myFromAddress = Trim(Me.EMailFrom.Text)
            myPassword = Trim(EmailPass.Text)
            myServer = Trim(ProtocolSTMP.Text)
            ' CInt throws if ExtractDigits returns text that is not a number. The Catch below
            ' shows that error.
            myport = CInt(ExtractDigits(SMTPPortTx.Text))

            ' The Using block disposes the wait form once ShowDialog returns, and only then is tx2
            ' read.
            Using frmWait As New WaitForm(AddressOf sendEml)
                frmWait.ShowDialog(Me)
            End Using
            ' An exact match on the success text decides success. Any exception message from
            ' sendEml takes the error branch, and nothing is saved in that case.
            If tx2 = "تمت عملية الإرسال بنجاح" Then
                SetEmailInfo()
                ' Adding the pages places TabPage2 at index 1 and TabPage3 at index 2, which are
                ' the indexes that TCopy_Click relies on.
                Me.tabSMSapplication.TabPages.Add(TabPage2)
                Me.tabSMSapplication.TabPages.Add(TabPage3)
                Me.tabSMSapplication.SelectedIndex = 1
                ShowMessage("تمت عملية الإرسال بنجاح", False, False, My.Resources.MsgInfo, Color.Green)

            Else

                ShowMessage("قان بحاولة الإرسال برجاء التأكد لم يتم الإرسال بنجاح", False, False, My.Resources.MsgError, Color.Red)

            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub
    Private Sub WizrdEmail_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The keys and section names read here must match those written by SetEmailInfo,
            ' Butsav_Click and ButsavAkd_Click. The defaults apply when a key is absent.
            Me.TextName.Text = AppIni.GetString("GMailSet", "AccName", "")
            Me.EMailFrom.Text = AppIni.GetString("GMailSet", "Account", "")
            Me.EmailPass.Text = Decrypt(AppIni.GetString("GMailSet", "Pas", ""), "")
            ' Setting the combo text here changes which provider is shown. Server and port are
            ' then loaded from their own keys, so stored values override the provider preset.
            Me.cboPortName.Text = AppIni.GetString("GMailSet", "cboPortName", "Hotmail.com")
            Me.ProtocolSTMP.Text = AppIni.GetString("GMailSet", "smtp", "smtp-mail.outlook.com")
            Me.SMTPPortTx.Text = AppIni.GetString("GMailSet", "smtpport", "587")
            Me.SSLChekd.Checked = AppIni.GetInteger("GMailSet", "SSLChekd", 1) <> 0

            Me.EmilSubDof.Text = AppIni.GetString("ÑÓÇáÉ ãÛáÞÉ ááÇÏÎÇá", "EmilSubDof", "")
            Me.EmilContinDof.Text = AppIni.GetString("ÑÓÇáÉ ãÛáÞÉ ááÇÏÎÇá", "EmilContinDof", "")
            Me.EmilEndDof.Text = AppIni.GetString("ÑÓÇáÉ ãÛáÞÉ ááÇÏÎÇá", "EmilEndDof", "")
            Me.EmilMalkDof.Checked = AppIni.GetInteger("ÑÓÇáÉ ãÛáÞÉ ááÇÏÎÇá", "EmilMalkDof", 1) <> 0
            Me.EmilLangDof.Checked = AppIni.GetInteger("ÑÓÇáÉ ãÛáÞÉ ááÇÏÎÇá", "EmilLangDof", 0) <> 0
            '
            Me.EmilSubAkd.Text = AppIni.GetString("ÑÓÇáÉ ãÛáÞÉ ááÇÏÎÇá", "EmilSubAkd", "")
            Me.EmilContinAkd.Text = AppIni.GetString("ÑÓÇáÉ ãÛáÞÉ ááÇÏÎÇá", "EmilContinAkd", "")
            Me.EmilEndAkd.Text = AppIni.GetString("ÑÓÇáÉ ãÛáÞÉ ááÇÏÎÇá", "EmilEndAkd", "")
            Me.EmilMalkAkd.Checked = AppIni.GetInteger("ÑÓÇáÉ ãÛáÞÉ ááÇÏÎÇá", "EmilMalkAkd", 1) <> 0
            Me.EmilLangAkd.Checked = AppIni.GetInteger("ÑÓÇáÉ ãÛáÞÉ ááÇÏÎÇá", "EmilLangAkd", 0) <> 0


            ' The login hint is shown only for the Gmail entry, which matches index 1 in the
            ' selection handler.
            If Me.cboPortName.Text = "Gmail.com" Then
                Me.alow_login.Visible = True
                login_labl.Visible = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
#Region "Delete"
    ''' <summary>
    ''' Clearing the address and password boxes raises TextChanged, which disables Next. Only the
    ''' address and password keys are erased, so the name, server and port stay stored.
    ''' </summary>
    Private Sub But_delt_Click(sender As Object, e As EventArgs) Handles But_delt.Click
        Try
            EMailFrom.Text = ""
            EmailPass.Text = ""

            AppIni.WriteString("GMailSet", "Account", "")
            AppIni.WriteString("GMailSet", "Pas", "")
            Me.tabSMSapplication.TabPages.Remove(TabPage2)
            Me.tabSMSapplication.TabPages.Remove(TabPage3)
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
#End Region


    ''' <summary>
    ''' Inserts the selected list entry at the caret of the first template's body. With a body of
    ''' "Dear " and the caret at 5, the entry is appended after the space.
    ''' </summary>
    Private Sub Butcopy_Click(sender As Object, e As EventArgs) Handles Butcopy.Click
        Try
            Me.EmilContinDof.Text = Me.EmilContinDof.Text.Insert(Me.EmilContinDof.SelectionStart, Me.LstColm.Text)
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub ButcopyAkd_Click(sender As Object, e As EventArgs) Handles ButcopyAkd.Click
        Try
            Me.EmilContinAkd.Text = Me.EmilContinAkd.Text.Insert(Me.EmilContinAkd.SelectionStart, Me.LstColmAkd.Text)
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub LstColmAkd_MouseUp(sender As Object, e As MouseEventArgs) Handles LstColmAkd.MouseUp
        Try
            If e.Button = MouseButtons.Right Then
                ' Opens the shared context menu at the click point inside the list. TCopy_Click
                ' then decides which template receives the entry.
                CMStrip.Show(LstColmAkd, e.Location)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub LstColmAkd_DoubleClick(sender As Object, e As EventArgs) Handles LstColmAkd.DoubleClick
        Try
            ButcopyAkd.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The context-menu copy is routed by the active tab: index 1 goes to the first template and
    ''' index 2 to the second. On any other tab it does nothing.
    ''' </summary>
    Private Sub TCopy_Click(sender As Object, e As EventArgs) Handles TCopy.Click
        Try
            If Me.tabSMSapplication.SelectedIndex = 1 Then
                Butcopy.PerformClick()
            ElseIf Me.tabSMSapplication.SelectedIndex = 2 Then
                ButcopyAkd.PerformClick()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub LstColm_MouseUp(sender As Object, e As MouseEventArgs) Handles LstColm.MouseUp
        Try
            If e.Button = MouseButtons.Right Then
                CMStrip.Show(LstColm, e.Location)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub LstColm_DoubleClick(sender As Object, e As EventArgs) Handles LstColm.DoubleClick
        Try
            Butcopy.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the first template's subject, body, closing and two flags. The closing ClearAllFile
    ''' call then empties the text fields on both template tabs, including any unsaved edits on the
    ''' other tab.
    ''' </summary>
    Private Sub Butsav_Click(sender As Object, e As EventArgs) Handles Butsav.Click
        Try


            AppIni.WriteString("ÑÓÇáÉ ãÛáÞÉ ááÇÏÎÇá", "EmilSubDof", Me.EmilSubDof.Text)
            AppIni.WriteString("ÑÓÇáÉ ãÛáÞÉ ááÇÏÎÇá", "EmilContinDof", Me.EmilContinDof.Text)
            AppIni.WriteString("ÑÓÇáÉ ãÛáÞÉ ááÇÏÎÇá", "EmilEndDof", Me.EmilEndDof.Text)
            AppIni.WriteBoolean("ÑÓÇáÉ ãÛáÞÉ ááÇÏÎÇá", "EmilMalkDof", Me.EmilMalkDof.Checked)
            AppIni.WriteBoolean("ÑÓÇáÉ ãÛáÞÉ ááÇÏÎÇá", "EmilLangDof", Me.EmilLangDof.Checked)
            ClearAllFile()
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Same as Butsav_Click but for the second template's keys. It also clears both tabs
    ''' afterwards.
    ''' </summary>
    Private Sub ButsavAkd_Click(sender As Object, e As EventArgs) Handles ButsavAkd.Click
        Try
            AppIni.WriteString("ÑÓÇáÉ ãÛáÞÉ ááÇÏÎÇá", "EmilSubAkd", Me.EmilSubAkd.Text)
            AppIni.WriteString("ÑÓÇáÉ ãÛáÞÉ ááÇÏÎÇá", "EmilContinAkd", Me.EmilContinAkd.Text)
            AppIni.WriteString("ÑÓÇáÉ ãÛáÞÉ ááÇÏÎÇá", "EmilEndAkd", Me.EmilEndAkd.Text)
            AppIni.WriteBoolean("ÑÓÇáÉ ãÛáÞÉ ááÇÏÎÇá", "EmilMalkAkd", Me.EmilMalkAkd.Checked)
            AppIni.WriteBoolean("ÑÓÇáÉ ãÛáÞÉ ááÇÏÎÇá", "EmilLangAkd", Me.EmilLangAkd.Checked)
            ClearAllFile()
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' After a template is saved, empties the template fields of both tabs; Load reads them back.
    ''' </summary>
    Private Sub ClearAllFile()
        ' Only text boxes are cleared. The check boxes keep their state.
        For Each box As TextBox In {EmilSubDof, EmilContinDof, EmilEndDof, EmilSubAkd, EmilContinAkd, EmilEndAkd}
            box.Clear()
        Next
    End Sub

    ''' <summary>
    ''' Runs after Load. The stored values are checked, not the text boxes, so the template tabs
    ''' stay hidden until an account has been saved. The password test applies to the stored
    ''' encrypted text, not the plain password.
    ''' </summary>
    Private Sub WizrdEmail_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            If AppIni.GetString("GMailSet", "Account", "").Length < 9 Or
                AppIni.GetString("GMailSet", "Pas", "").Length < 5 Then
                Me.tabSMSapplication.TabPages.Remove(TabPage2)
                Me.tabSMSapplication.TabPages.Remove(TabPage3)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub alow_login_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles alow_login.LinkClicked
        ' Opens the help address held in the link's text through the shell. Load and the provider
        ' handler set that text and make the link visible.
        Process.Start(alow_login.Text)
    End Sub
End Class
