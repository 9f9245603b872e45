' Handles the notice-sending buttons, the backup taken when the form closes, the report and
' invitation e-mails, and the about, activation and wizard screens. Each notice button stores its
' control's name in TypeMsg and asks the user to confirm through the shared DialogMsg form. It
' then builds TitlMsg, switches PnlViwe to PnlSend, starts Timer2, and hands the work to a
' background thread through GetAccAct or GetAkdAct. On closing, the form may ask for confirmation,
' then runs SettingSall inside a WaitForm. SettingSall decides whether ExcuteBackup copies the
' database and then records the date of that copy.
Imports System.Runtime.InteropServices
Imports System.Text

Partial Public Class MainAqar
    Inherits Form

    ''' <summary>
    ''' Used only for the TxtFn lookups in the report and invitation e-mails, with keys built from
    ''' SerlNum.
    ''' </summary>
    Dim Qer As New ClssQyery
    Dim cR_Err As String
    Dim SerlNum As Integer
    ''' <summary>
    ''' TypeMsg holds the name of the clicked button, and the sending helpers read it later to
    ''' choose SMS or e-mail. TitlMsg holds the title built from the user's answer in the dialog.
    ''' </summary>
    Dim TitlMsg, TypeMsg As String

    Private Sub DofEmil_Click(e As Object, n As EventArgs) Handles DofSms.Click, DofEmil.Click
        Try
            ' The sender is typed Object, so Name is resolved by late binding. A sender without
            ' Name throws, and the Catch below reports it.
            TypeMsg = e.Name
            Dim MsgId As String = ""
            If TypeMsg = "DofSms" Then
                MsgId = "MS_Sms"
                ' When CheckSmsSettings returns True, the handler stops before any dialog is shown
                ' or any sending starts.
                If CheckSmsSettings() Then Return
            ElseIf TypeMsg = "DofEmil" Then
                MsgId = "MS_Emil"
            End If
            ShowMessage(DirectCast(gMs(MsgTitlSend).Clone, String), True, True, My.Resources.Warning, Color.Blue)
            ' The answer is read from the default DialogMsg instance after ShowMessage returns. OK
            ' adds the MsgTitlFkr text and No adds the MsgTitlNotoc text; Cancel leaves TitlMsg
            ' unchanged and sends nothing.
            Select Case My.Forms.DialogMsg.DialogResult
                Case DialogResult.OK
                    TitlMsg = DirectCast(gMs(MsgTitlokl).Clone, String) & MsgId & DirectCast(gMs(MsgTitlFkr).Clone, String)
                Case DialogResult.No
                    TitlMsg = DirectCast(gMs(MsgTitlokl).Clone, String) & MsgId & DirectCast(gMs(MsgTitlNotoc).Clone, String)
                Case DialogResult.Cancel
                    Return
            End Select
            ' The progress panel and Timer2 are switched on before the thread starts, so progress
            ' is visible from the first tick.
            PnlViwe.Visible = False
            PnlSend.Visible = True
            WaitSend.Visible = True
            Timer2.Enabled = True
            GetAccAct()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Text)
        End Try
    End Sub

    Private Sub Clos1_LinkClicked(e As Object, n As LinkLabelLinkClickedEventArgs) Handles Clos1.LinkClicked
        Try
            PnlEsharShow.Visible = False
        Catch ex As Exception
            Beep()
        End Try
    End Sub

    Private Sub AkdEmil_Click(e As Object, n As EventArgs) Handles AkdSms.Click, AkdEmil.Click
        Try
            ' Follows the same steps as DofEmil_Click, but with the MsgTitlAkd prefix and
            ' GetAkdAct.
            TypeMsg = e.Name
            Dim MsgId As String = ""
            If TypeMsg = "AkdSms" Then
                MsgId = "MS_Sms"
                If CheckSmsSettings() Then Return
            ElseIf TypeMsg = "AkdEmil" Then
                MsgId = "MS_Emil"
            End If
            ShowMessage(DirectCast(gMs(MsgTitlSend).Clone, String), True, True, My.Resources.Warning, Color.Blue)
            Select Case My.Forms.DialogMsg.DialogResult
                Case DialogResult.OK
                    TitlMsg = DirectCast(gMs(MsgTitlAkd).Clone, String) & MsgId & DirectCast(gMs(MsgTitlFkr).Clone, String)
                Case DialogResult.No
                    TitlMsg = DirectCast(gMs(MsgTitlAkd).Clone, String) & MsgId & DirectCast(gMs(MsgTitlNotoc).Clone, String)
                Case DialogResult.Cancel
                    Return
            End Select
            PnlViwe.Visible = False
            PnlSend.Visible = True
            WaitSend.Visible = True
            Timer2.Enabled = True
            GetAkdAct()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Text)
        End Try
    End Sub

    Private Sub TitlAkd_LinkClicked(e As Object, n As LinkLabelLinkClickedEventArgs) Handles TitlAkd.LinkClicked
        Try
            Dim Strtg As String = "https://vendor.example/pAqar.aspx?G="
            ' The title is a fixed base address followed by the date AkodDays days from now, in
            ' DateFmt; for example, AkodDays = 30 gives the date thirty days ahead.
            FormTitle = Strtg & Now.AddDays(AkodDays).ToString(DateFmt)
            FormQuery = MessageListSql("")
            ShowControl(New Mstagreen())
        Catch ex As Exception
            Beep()
        End Try
    End Sub

    Private Sub SettingSall()
        Try
            ' The default of 1 makes the interval one day when no setting is stored.
            Dim DyAktvat As Integer = AppIni.GetInteger(_OPR, _DMO, 1)
            Dim EndDemoDte As String = AppIni.GetString(_inf, _dcl, Now.ToString(DateFmt))
            If AppIni.GetInteger(_OPR, MainAqarStrings._ACTIV, 0) <> 0 And FileTx.Text.Length > 1 Then
                ' The backup runs once at least DyAktvat days have passed since the stored date.
                ' For example, a date 10 days back with DyAktvat = 7 gives DateDiff 10, which is
                ' not below 7, so the backup runs. A missing date defaults to today, which gives
                ' 0, so no backup is taken.
                If Not (DateDiff("d", CDate(EndDemoDte), Now) < DyAktvat) Then
                    cR_Err = _PSF & Decrypt(AppIni.GetString(_cfg, _cde, ""), "")
                    ExcuteBackup(_BkPth & FileTx.Text & _AQRBK & AppIni.GetString(_inf, _lAq, _EnCr) & _BIN & FileTx.Text & _D & Now.ToString(DateFmt) & _ITM)
                    ' The date is written only after the copy succeeds. If the copy throws, the
                    ' stored date stays as it was, and the next close tries again.
                    AppIni.WriteString(_inf, _dcl, Now.ToString(DateFmt))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Text)
        End Try
    End Sub

    ''' <summary>
    ''' Starts the payment notices: by SMS or e-mail as TypeMsg says, sent by SendMessages on its own
    ''' thread while Timer2 shows its progress.
    ''' </summary>
    Private Sub GetAccAct()
        ' Any TypeMsg other than "DofSms" selects "mailsp".
        SendType = If(TypeMsg = "DofSms", "sms", "mailsp")
        SendFilter = ""
        ' SendType and SendFilter are set before Start because SendMessages reads them on the new
        ' thread.
        Dim sender As New Threading.Thread(AddressOf SendMessages)
        sender.Start()
    End Sub

    ''' <summary>
    ''' Starts the contract notices: by SMS or e-mail as TypeMsg says, sent by LodCustInfo1 on its
    ''' own thread.
    ''' </summary>
    Private Sub GetAkdAct()
        ' Any TypeMsg other than "AkdSms" selects "Adviz". The WHERE clause "1=1 " applies no
        ' filter.
        CustSrcFirndFld = If(TypeMsg = "AkdSms", "Tahvil", "Adviz")
        CustSrcWhere = "1=1 "
        Dim sender As New Threading.Thread(AddressOf LodCustInfo1)
        sender.Start()
    End Sub

    ''' <summary>Copies the open database file to the given backup file.</summary>
    Private Sub ExcuteBackup(backupFile As String)
        ' Backslashes are turned into the platform separator, because callers build the path with
        ' backslashes.
        Dim target As String = backupFile.Replace("\"c, IO.Path.DirectorySeparatorChar)
        Dim folder As String = IO.Path.GetDirectoryName(target)
        ' A bare file name gives an empty folder, so no directory is created.
        If folder <> "" AndAlso Not IO.Directory.Exists(folder) Then IO.Directory.CreateDirectory(folder)
        ' Overwrite is True, so an existing backup with the same name is replaced.
        IO.File.Copy(Conn.DataSource, target, True)
    End Sub

    Private Sub MainAqar_FormClosing(e As Object, n As FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            If AppIni.GetInteger(_OPR, _ASK, 0) <> 0 Then
                ShowMessage(_C21, False, True, My.Resources.Warning, Color.Red)
                ' Closing is cancelled only when the user answers No and a backup setting is
                ' stored. Any other answer continues with the backup check.
                If My.Forms.DialogMsg.DialogResult = DialogResult.No And AppIni.GetString(_cfg, _bkp, "") <> "" Then
                    n.Cancel = True
                    Exit Sub
                End If
            End If
            SignIn.Visible = False
            ' SettingSall runs behind a modal WaitForm, so the form stays open until the backup
            ' check finishes.
            Using EndTime As New WaitForm(New Action(AddressOf SettingSall))
                EndTime.ShowDialog(Me)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Text)
        End Try
    End Sub

    Private Sub Araa_Click(e As Object, n As EventArgs) Handles Araa.Click
        Try
            ' The body combines the machine name, the OS name, platform and version, the primary
            ' screen's height and width, the DemoVer text, and two TxtFn lookups keyed with
            ' SerlNum.
            EmailBody = gMs(MsgTitlSdmRpr).Clone & My.Computer.Name & " [Aqare { " & My.Computer.Info.OSFullName & " " & My.Computer.Info.OSPlatform & vbCrLf & "Version : " & My.Computer.Info.OSVersion & _I & CStr(SystemInformation.PrimaryMonitorSize.Height) & _LL & CStr(SystemInformation.PrimaryMonitorSize.Width) & " }] [Ver. " & DemoVer.Text & " - " & Qer.TxtFn(_BBSDA & CStr(SerlNum), False) & " - " & Qer.TxtFn(_PCN & CStr(SerlNum), False)
            EmailMode = _reprt
            ShowControl(New AppEmil())
            ' EmailMode is cleared as soon as ShowControl returns.
            EmailMode = ""
            Dim UseEmil As String = AppIni.GetString(_Mail, _EMl, "")
            Dim ScertEml As String = Decrypt(AppIni.GetString(_Mail, _ImL, ""), "")
            ' Both conditions must hold for the wizard to open. A 3-character address with a
            ' 5-character secret does not open it.
            If UseEmil.Length < 7 And ScertEml.Length < 4 Then
                Dim wizrd = New WizrdEmail
                wizrd.ShowDialog()
            End If
        Catch ex As Exception
            Beep()
        End Try
    End Sub

    Private Sub TelFrend_Click(e As Object, n As EventArgs) Handles TelFrend.Click
        Try
            ' Builds the invitation e-mail the same way as Araa_Click, with a single TxtFn lookup.
            EmailBody = gMs(MsgTitlSdmInv).Clone & Qer.TxtFn(_BBSDA & CStr(SerlNum), False)
            EmailMode = _invit
            ShowControl(New AppEmil())
            EmailMode = ""
            Dim UseEmil As String = AppIni.GetString(_Mail, _EMl, "")
            Dim ScertEml As String = Decrypt(AppIni.GetString(_Mail, _ImL, ""), "")
            If UseEmil.Length < 7 And ScertEml.Length < 4 Then
                Dim wizrd = New WizrdEmail
                wizrd.ShowDialog()
            End If
        Catch ex As Exception
            Beep()
        End Try
    End Sub

    Private Sub About_Us_Click(e As Object, n As EventArgs) Handles About_Us.Click
        My.Forms.AboutUs.ShowDialog()
    End Sub

    Private Sub Activ_Click(e As Object, n As EventArgs) Handles Activ.Click
        ShowControl(New ActivPro())
    End Sub

    Private Sub DemoVer_Click(e As Object, n As EventArgs) Handles DemoVer.Click
        Try
            ' Unactivated copies are routed to Activ_Click through PerformClick.
            If SystemActivated Then Return
            Activ.PerformClick()
        Catch ex As Exception
            Beep()
        End Try
    End Sub

    Private Sub Wizrd_But_Click(e As Object, n As EventArgs) Handles Wizrd_But.Click
        My.Forms.WizrdCretDB.ShowDialog()
    End Sub

End Class
