Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The settings and administration windows (MnSeting's buttons) and the mail senders.
''' </summary>
Public Class AdminTests
    Inherits ProgramTest

    ''' <summary>A mail server on this machine that takes every message; Messages holds each one's envelope and data.</summary>
    Private NotInheritable Class SmtpSink
        Implements IDisposable
        ''' <summary>
        ''' Port 0 lets the system pick a free port on the loopback address, so parallel runs do not
        ''' clash; Port reads the chosen one back from LocalEndpoint.
        ''' </summary>
        Private ReadOnly Listener As New TcpListener(IPAddress.Loopback, 0)
        ''' <summary>
        ''' Serve enqueues on its own thread while the test reads on the test thread, so a
        ''' concurrent queue is used.
        ''' </summary>
        Public ReadOnly Messages As New Concurrent.ConcurrentQueue(Of String)
        Public ReadOnly Property Port As Integer
            Get
                Return CType(Listener.LocalEndpoint, IPEndPoint).Port
            End Get
        End Property
        ''' <summary>
        ''' The listener starts before the thread does, so Port is valid and clients can connect as
        ''' soon as New returns.
        ''' </summary>
        Public Sub New()
            Listener.Start()
            ' A background thread does not keep the test process alive while it is blocked in
            ' AcceptTcpClient.
            Dim t As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
            t.Start()
        End Sub
        ''' <summary>
        ''' Serves one connection at a time. It answers 220 on connect, 354 then 250 for DATA, 221
        ''' for QUIT and 250 for everything else. Each queued entry holds the MAIL and RCPT lines
        ''' followed by the data lines, so tests can check envelope and headers in one string.
        ''' </summary>
        Private Sub Serve()
            Try
                Do
                    ' AutoFlush sends each reply at once; without it the client would wait for the
                    ' greeting that is still in the buffer. SMTP replies end in CRLF whatever the
                    ' platform's newline is.
                    Using client = Listener.AcceptTcpClient(), s = client.GetStream(), r As New StreamReader(s), w As New StreamWriter(s) With {.AutoFlush = True, .NewLine = vbCrLf}
                        Dim msg As New Text.StringBuilder
                        w.WriteLine("220 sink")
                        Do
                            Dim line = r.ReadLine()
                            If line Is Nothing Then Exit Do
                            ' Commands are matched in upper case so "mail from" and "MAIL FROM"
                            ' both count, while the recorded line keeps the client's own case.
                            Dim cmd = line.ToUpperInvariant()
                            If cmd.StartsWith("DATA") Then
                                w.WriteLine("354 go")
                                Do
                                    line = r.ReadLine()
                                    ' A lone "." ends the data. A client that drops mid-data also
                                    ' ends it, and what was read so far is still queued.
                                    If line Is Nothing OrElse line = "." Then Exit Do
                                    msg.AppendLine(line)
                                Loop
                                Messages.Enqueue(msg.ToString())
                                w.WriteLine("250 ok")
                            ElseIf cmd.StartsWith("QUIT") Then
                                ' Exit Do leaves only the command loop; Using then closes the
                                ' connection and the outer loop waits for the next client.
                                w.WriteLine("221 bye") : Exit Do
                            Else
                                ' HELO, EHLO and other commands get 250 but are not recorded.
                                If cmd.StartsWith("RCPT") OrElse cmd.StartsWith("MAIL") Then msg.AppendLine(line)
                                w.WriteLine("250 ok")
                            End If
                        Loop
                    End Using
                Loop
            Catch ex As Exception
            End Try
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            ' Stopping frees the port, so nothing listens there afterwards; the no-server test
            ' relies on this.
            Listener.Stop()
        End Sub
    End Class

    <Fact>
    Public Sub WizrdEmail_TestSend_StoresTheAccountWhereTheSendersReadIt()
        Using sink As New SmtpSink
            AnswerDialogs(DialogResult.OK)
            Dim f As New WizrdEmail
            f.Show()
            f.TextName.Text = "Office"
            f.EMailFrom.Text = "office@zenmerix.test"
            f.EmailPass.Text = "secret1"
            ' The sink speaks plain text only, so the wizard is pointed at it with SSL off.
            f.ProtocolSTMP.Text = "127.0.0.1"
            f.SMTPPortTx.Text = CStr(sink.Port)
            f.SSLChekd.Checked = False
            ' The assertions below show ButNext both sends a test mail and stores the settings.
            f.ButNext.PerformClick()
            f.Close()
            Assert.Single(sink.Messages)
            ' The test mail is addressed to the sending account itself, so its RCPT line carries
            ' the From address.
            Assert.Contains("RCPT TO:<office@zenmerix.test>", sink.Messages.First())
            Assert.Equal("127.0.0.1", AppIni.GetString("GMailSet", "smtp", ""))
            Assert.Equal(CStr(sink.Port), AppIni.GetString("GMailSet", "smtpport", ""))
            Assert.Equal("office@zenmerix.test", AppIni.GetString("GMailSet", "Account", ""))
            ' The password is stored encrypted; Decrypt with the same empty key gives it back.
            Assert.Equal("secret1", Decrypt(AppIni.GetString("GMailSet", "Pas", ""), ""))
        End Using
    End Sub

    <Fact>
    Public Sub WizrdEmail_ChoosingGmail_SetsGmailsServer()
        ' A different provider is stored first, so selecting Gmail is a real change that raises
        ' the list's selection event.
        AppIni.WriteString("GMailSet", "cboPortName", "Hotmail.com")
        Dim f As New WizrdEmail
        f.Show()
        f.cboPortName.SelectedIndex = f.cboPortName.Items.IndexOf("Gmail.com")
        Assert.Equal("smtp.gmail.com", f.ProtocolSTMP.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub WizrdEmail_FreshIni_ShowsTheServerOfTheProviderShown()
        Dim f As New WizrdEmail
        f.Show()
        Dim provider = f.cboPortName.Text, server = f.ProtocolSTMP.Text
        Dim index = f.cboPortName.Items.IndexOf(provider)
        Assert.NotEqual(-1, index)
        ' Going through -1 makes the selection event fire again for the same provider. Setting
        ' SelectedIndex to its current value raises nothing, so without this step the comparison
        ' below would prove nothing.
        f.cboPortName.SelectedIndex = -1
        f.cboPortName.SelectedIndex = index
        Assert.Equal(f.ProtocolSTMP.Text, server)
        f.Close()
    End Sub

    ''' <summary>AppEmil as MnSeting's e-mail button shows it, with the account WizrdEmail stores.</summary>
    Private Function OpenAppEmil(port As Integer) As AppEmil
        ' These are the same GMailSet keys the first test shows WizrdEmail writing, so AppEmil
        ' reads them as if the wizard had run.
        AppIni.WriteString("GMailSet", "Account", "office@zenmerix.test")
        AppIni.WriteString("GMailSet", "Pas", Encrypt("secret1", ""))
        AppIni.WriteString("GMailSet", "smtp", "127.0.0.1")
        AppIni.WriteString("GMailSet", "smtpport", CStr(port))
        AppIni.WriteBoolean("GMailSet", "SSLChekd", False)
        AnswerDialogs(DialogResult.OK)
        ' The main window opens as after the sign-in (its Load, the start, is detached as in MenuTests).
        Dim main = ZenmeRix.My.MyProject.Forms.MainAqar
        ' Component.Events is protected, so reflection reads it. Form's static LoadEvent field is
        ' the key under which Load handlers are stored.
        Dim events = CType(GetType(ComponentModel.Component).GetProperty("Events", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(main), ComponentModel.EventHandlerList)
        Dim load = GetType(Form).GetField("LoadEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        ' events(load) returns the combined delegate, so removing it detaches every Load handler
        ' at once.
        events.RemoveHandler(load, events(load))
        main.Show()
        Dim c As New AppEmil
        ShowControl(c)
        ' The encoding list fills only after ShowControl returns, through the message loop, so
        ' messages are pumped until it has items or five seconds pass.
        Dim until = Now.AddSeconds(5)
        Do While c.EncodingMsg.Items.Count = 0 AndAlso Now < until
            Application.DoEvents()
        Loop
        ' Two recipients separated by ";", the second being no address. The send test still
        ' expects the valid one to reach the sink and the send to be reported as done.
        c.EmailTo.Text = "tenant@zenmerix.test;x"
        c.SubjectMsg.Text = "Rent"
        c.TxtMsg.Text = "Your rent is due."
        Return c
    End Function

    <Fact>
    Public Sub AppEmil_Send_ReachesTheServerTheSettingsName()
        Using sink As New SmtpSink
            Dim c = OpenAppEmil(sink.Port)
            c.btnSendSMS.PerformClick()
            Assert.Equal("تم ارسال البريد بنجاح", c.ErrTx.Text)
            Dim m = sink.Messages.Single()
            Assert.Contains("RCPT TO:<tenant@zenmerix.test>", m)
            Assert.Contains("Subject: Rent", m)
        End Using
        ' Clearing the default instance gives the next test a fresh MainAqar with its Load
        ' handlers attached.
        ZenmeRix.My.MyProject.Forms.MainAqar = Nothing
    End Sub

    <Fact>
    Public Sub AppEmil_Send_WithNoServer_IsReportedAsFailed()
        ' The port comes from a sink that is disposed at once, so connecting to it is refused.
        Dim closedPort As Integer
        Using sink As New SmtpSink
            closedPort = sink.Port
        End Using
        Dim c = OpenAppEmil(closedPort)
        c.btnSendSMS.PerformClick()
        ' The text checked here is the one the successful send shows; on failure, a different,
        ' non-empty text appears on a red background.
        Assert.NotEqual("تم ارسال البريد بنجاح", c.ErrTx.Text)
        Assert.NotEqual("", c.ErrTx.Text)
        Assert.Equal(Color.Red, c.ErrTx.BackColor)
        ZenmeRix.My.MyProject.Forms.MainAqar = Nothing
    End Sub

    <Fact>
    Public Sub AppEmil_Send_WithAPortThatIsNoNumber_IsReportedAsFailed()
        Dim c = OpenAppEmil(25)
        ' The stored port is replaced with text that is not a number after the control has been
        ' opened.
        AppIni.WriteString("GMailSet", "smtpport", "smtp")
        c.btnSendSMS.PerformClick()
        Assert.NotEqual("", c.ErrTx.Text)
        Assert.Equal(Color.Red, c.ErrTx.BackColor)
        ZenmeRix.My.MyProject.Forms.MainAqar = Nothing
    End Sub

    <Fact>
    Public Sub WizrdEmail_TestSend_WithNoDigitsInThePort_ShowsTheErrorAndStoresNothing()
        Dim f As New WizrdEmail
        f.Show()
        f.EMailFrom.Text = "office@zenmerix.test"
        f.EmailPass.Text = "secret1"
        f.ProtocolSTMP.Text = "127.0.0.1"
        ' "tls" contains no digit.
        f.SMTPPortTx.Text = "tls"
        f.ButNext.PerformClick()
        f.Close()
        ' Exactly one dialog is answered, the error. The empty smtp key shows that nothing was
        ' stored.
        Assert.Single(Answered)
        Assert.Equal("", AppIni.GetString("GMailSet", "smtp", ""))
        ZenmeRix.My.MyProject.Forms.MainAqar = Nothing
    End Sub
    ''' <summary>FileMang as MnSeting's button opens it (shown here without its modal loop), the server that the connection page saved being this machine.</summary>
    Private Function OpenFileMang() As FileMang
        ' The server name is stored encrypted with the empty key, as the other settings are.
        AppIni.WriteString("SqlAuth", "Server", Encrypt(".", ""))
        AnswerDialogs(DialogResult.OK)
        Dim f As New FileMang
        f.PagDeflt = f.PagCreat
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub FileMang_RunSql_RunsEachStatementOnTheDatabase()
        Dim f = OpenFileMang()
        ' Two statements separated by vbCr. The final value "KSA" shows both ran, in order,
        ' because the UPDATE finds the row only after the INSERT.
        f.text_query.Text = "INSERT INTO Countries (CKey, Nation) VALUES ('SA', 'Saudi')" & vbCr & "UPDATE Countries SET Nation = 'KSA' WHERE CKey = 'SA'"
        f.TabPag.SelectedTab = f.PagSql
        f.but_run_query.PerformClick()
        f.Close()
        Assert.Equal("KSA", Query.TxtFn("SELECT Nation FROM Countries WHERE CKey = 'SA'", False))
    End Sub

    <Fact>
    Public Sub FileMang_BackUp_ListDelete_Restore()
        Dim folder = Path.Combine(Dir, "backups")
        Directory.CreateDirectory(folder)
        Query.RunDml("INSERT INTO Countries (CKey, Nation) VALUES ('SA', 'Saudi')", False)
        Dim f = OpenFileMang()
        Assert.Contains("Aqar", f.DataBasCopyCb.Items.Cast(Of Object).Select(Function(o) o.ToString()))
        f.TabPag.SelectedTab = f.PagBackub
        f.DataBasCopyCb.Text = "Aqar"
        f.PatchBukbTx.Text = folder
        f.ButCopy.PerformClick()
        ' The backup button names its file Aqar.<something>.bak in the chosen folder; Single
        ' requires exactly one such file.
        Dim backup = Directory.GetFiles(folder, "Aqar.*.bak").Single()
        ' Emptying the table after the backup means only the restore can bring "Saudi" back.
        Query.RunDml("DELETE FROM Countries", False)
        f.TabPag.SelectedTab = f.PagRestor
        f.DataBasRestorCb.Text = "Aqar"
        f.PatchRestor.Text = backup
        f.ButRestor.PerformClick()
        f.Close()
        ' The folders used are remembered: the backup folder under Recovery, the restored file
        ' under Restore.
        Assert.Equal(folder, AppIni.GetString("Recovery", "LastPatch", ""))
        Assert.Equal(backup, AppIni.GetString("Restore", "LastPatch", ""))
        Assert.Equal("Saudi", Query.TxtFn("SELECT Nation FROM Countries WHERE CKey = 'SA'", False))
    End Sub

    <Fact>
    Public Sub FileMang_BrosRestor_ListsAndRestoresThePickedBackup()
        Dim folder = Path.Combine(Dir, "backups")
        Directory.CreateDirectory(folder)
        Dim backup = Path.Combine(folder, "Aqar.01012024000000.bak")
        Query.RunDml("INSERT INTO Countries (CKey, Nation) VALUES ('SA', 'Saudi')", False)
        ' The backup is made with SQL directly, so this test does not depend on ButCopy.
        Query.RunDml("BACKUP DATABASE [Aqar] TO DISK = '" & backup & "'", False)
        Query.RunDml("DELETE FROM Countries", False)
        Dim f = OpenFileMang()
        f.TabPag.SelectedTab = f.PagRestor
        f.DataBasRestorCb.Text = "Aqar"
        ' The file dialog opens on this path; Mono's dialog counts a close by DialogResult as Cancel, so its
        ' Open button (AcceptButton) is clicked as a user would, and it hands back the path with "/".
        f.PatchRestor.Text = backup
        ' None keeps the dialog helper from closing the file dialog, which the timer below handles
        ' instead.
        AnswerDialogs(DialogResult.None)
        Using opener As New Timer With {.Interval = 50}
            ' Every 50 ms the timer clicks the accept button of each visible modal form that has
            ' one. The timer still ticks inside the modal loop that BrosRestor's dialog runs.
            AddHandler opener.Tick, Sub() Application.OpenForms.Cast(Of Form).Where(Function(d) d.Modal AndAlso d.Visible AndAlso d.AcceptButton IsNot Nothing).ToList().ForEach(Sub(d) d.AcceptButton.PerformClick())
            opener.Start()
            f.BrosRestor.PerformClick()
        End Using
        ' OK again answers the dialogs the restore raises.
        AnswerDialogs(DialogResult.OK)
        ' Picking the file fills the folder list with its folder and the file list with its name.
        Assert.Equal(folder, f.DirListRestor.Path)
        Assert.Contains(Path.GetFileName(backup), f.FileListRestor.Items.Cast(Of String))
        f.ButRestor.PerformClick()
        f.Close()
        Assert.Equal("Saudi", Query.TxtFn("SELECT Nation FROM Countries WHERE CKey = 'SA'", False))
    End Sub

    ''' <summary>
    ''' ShowReport on this machine's printer (the CUPS PDF printer "PDF" that .ci/run sets up), which the report section's
    ''' PrinterName names. Its callers pass the typed tables' plain names as the data member, which the hidden table names
    ''' refuse here, so the table's own name is passed.
    ''' </summary>
    <Fact>
    Public Sub ShowReport_OnThePrinterTheSettingNames_ShowsTheReportData()
        Query.RunDml("INSERT INTO Room (AmaerID) VALUES (7)", False)
        AppIni.WriteString("PrintActiev", "PrinterName", "PDF")
        AnswerDialogs(DialogResult.OK)
        Dim rep = ZenmeRix.My.MyProject.Forms.FrmRepV
        ShowReport("Rooms", "0", rep.AqareDS.Room.TableName, "Room.rdlc", "Select * From Room", rep.AqareDS.Room, "PrintActiev", True, "", Nothing)
        ' No dialog was raised, so the printer named in the section was accepted.
        Assert.Empty(Answered)
        Assert.True(rep.Visible)
        ' One row in the binding source is the single Room row inserted above.
        Assert.Equal(1, rep.ReportBS.Count)
        Assert.Equal("PDF", rep.ReportV.PrinterSettings.PrinterName)
        rep.Close()
    End Sub
End Class
