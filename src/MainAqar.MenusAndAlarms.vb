' Drives the main window: on load it runs the start and sign-in dialogs, disables menu items the
' user's permissions lack, and checks the trial period or the remote version. It then starts a
' thread that runs the alarm panel and the update check back on the form's thread. The navigation
' items share HoveOver, which swaps the single content control in Panel1 and marks the chosen item
' white. That white colour is the state HoveOver reads later to skip reloading. Settings come from
' AppIni through the section and key constants, and a timer keeps the clock labels current.
Imports System.Threading

Partial Public Class MainAqar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ClsQuery is used only at startup, to fetch the remote version number that is compared with
    ''' SettForm.VerCode.
    ''' </summary>
    Dim ClsQuery As New ClssQyery
    ''' <summary>
    ''' This section holds the two alarm switches and the user id; a stored 0 for either switch
    ''' hides that alarm.
    ''' </summary>
    Private Const Reg_Key_Name As String = "ElecSys"
    Private Const ReadAlarmSetting As String = "Akap_End"
    Private Const ReadDOFSetting As String = "Rkab_End"
    Private Const ReadUserId As String = "UserId"
    ''' <summary>
    ''' Reg_Key_Act/ReadActCode and ReadDataAct/ReadKeyAct name the same section and key, so the
    ''' check in EsharViow reads the very entry that the expiry branches of UpFormMain overwrite;
    ''' ReadKeyBase is another key in that same section.
    ''' </summary>
    Private Const Reg_Key_Act As String = "CompanySetings"
    Private Const ReadActCode As String = "progid"
    Private Const ReadDataAct As String = "CompanySetings"
    Private Const ReadKeyAct As String = "progid"
    Private Const ReadDataBase As String = "CompanySetings"
    Private Const ReadKeyBase As String = "progbase"
    Dim VersionDev As String
    Public Sub EsharViow()
        Try
            'Esahar----------------------------------
            Dim AlarmAkd As Integer = MessageCount("")
            Dim AlarmDOF As Integer = MessageCount("")
            ' With both alarms switched on, the title narrows to 129 and the date moves to x = 142
            ' so both fit in one row; otherwise the title spans 268 and the date sits at x = 5.
            ' This layout depends only on the settings, not on the counts.
            If AppIni.GetInteger(Reg_Key_Name, ReadDOFSetting, 0) <> 0 And AppIni.GetInteger(Reg_Key_Name, ReadAlarmSetting, 0) <> 0 Then
                TitlAkd.Size = New Size(129, 37)
                DofDate.Location = New Point(142, 25)
            Else
                TitlAkd.Size = New Size(268, 37)
                DofDate.Location = New Point(5, 25)
            End If
            If AppIni.GetInteger(Reg_Key_Name, ReadAlarmSetting, 0) <> 0 And AlarmAkd >= 1 Then
                AkdDat.Visible = True
                TitlAkd.Visible = True
                AkdPnl.Visible = True
                ' The shown due date is today plus AkodDays days. For example, AkodDays = 7 on
                ' the 1st shows the 8th.
                AkdDat.Text = "تاريخ الإستحقاق: " & (Now.AddDays(AkodDays)).ToString(DateFmt)
                TitlAkd.Text = "لديك " & AlarmAkd
                PnlEsharShow.Visible = True
            Else
                AkdDat.Visible = False
                TitlAkd.Visible = False
                AkdPnl.Visible = False
            End If
            ' Mirrors the block above for the second alarm, using DofatDays for its due date.
            If AppIni.GetInteger(Reg_Key_Name, ReadDOFSetting, 0) <> 0 And AlarmDOF >= 1 Then
                DofDate.Visible = True
                TitlDof.Visible = True
                DofPnl.Visible = True
                DofDate.Text = "تاريخ الإستحقاق: " & (Now.AddDays(DofatDays)).ToString(DateFmt)
                TitlDof.Text = "لديك " & AlarmDOF
                ' This method only ever sets PnlEsharShow to True, so once either alarm has shown
                ' it, it stays visible and the sound below plays on each later call.
                PnlEsharShow.Visible = True
            Else
                DofDate.Visible = False
                TitlDof.Visible = False
                DofPnl.Visible = False
            End If
            ' PnlTest is shown when ReadIniString, given the stored progid value, returns an empty
            ' string; it is never hidden here.
            If ClsConst.ReadIniString(AppIni.GetString(Reg_Key_Act, ReadActCode, ""), "") = "" Then
                PnlTest.Visible = True
            End If
            If PnlEsharShow.Visible Then
                ' The file is looked up under the application folder; if it is missing, Play
                ' throws and the catch reports it in a message box, after all the panel changes
                ' above are already applied.
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\resources\EsharNow.wav")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbMsgBoxRight + vbInformation + vbOKOnly, Text)
        End Try
    End Sub
    Private Sub UpFormMain(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = "ZenmeRix" & " Version: " & My.Application.Info.Version.ToString
            VersionDev = Replace(My.Application.Info.Version.ToString, ".", "")
            ' Cancelling either dialog leaves before the permission, update and trial checks, so
            ' the alarm thread never starts.
            ' A start that ended in the database wizard closes the window, as the wizard asks on
            ' closing, once the modal dialogs are gone.
            If StartForm.ShowDialog() = DialogResult.OK Then
                If SignIn.ShowDialog = DialogResult.OK Then
                    ' Clicking the home item loads its control through HoveOver, so the main panel
                    ' is filled before the checks below run.
                    MHom.PerformClick()
                Else
                    Exit Sub
                End If
            Else : BeginInvoke(New MethodInvoker(AddressOf Close)) : Exit Sub
            End If
            ' Permissions are matched by substring: an item stays enabled only if SignAqar
            ' contains its token, such as "HOME:1"; a missing token or "HOME:0" disables it.
            If Not SettForm.SignAqar.Contains("HOME:1") Then Opton.Enabled = False
            If Not SettForm.SignAqar.Contains("CALL:1") Then BtnCall.Enabled = False
            If Not SettForm.SignAqar.Contains("MAPB:1") Then MapGogl.Enabled = False
            ' The number is fetched before the branch, but only the Else path compares it.
            Dim compare As Integer = ClsQuery.IntFn("https://updates.example/AelecEn/VersionDev.txt" & SettForm.CkUpd, False)
            ' A demo copy that is offline skips the trial checks and falls to the Else branch,
            ' where it gets the update comparison instead.
            If DemoVer.Text = "Demo" And SettForm.CheckOnline = True Then

                ' DateDiff counts days from its second to its third argument, so the trial ends
                ' when the GetDateNet date is 181 or more days after Today, or when the two
                ' UpToDateTimeNet values fall on different days.
                If DateDiff(DateInterval.Day, Today, SettForm.GetDateNet(False)) > 180 Or DateDiff(DateInterval.Day, SettForm.UpToDateTimeNet(True), SettForm.UpToDateTimeNet(False)) <> 0 Then
                    SettForm.ActiveOnline = False
                    AppIni.WriteInteger(Reg_Key_Name, ReadUserId, 0)
                    ShowControl(New ActivPro)
                    Panel1.Visible = False
                    HeadrBN.Visible = False
                    AppIni.WriteString(ReadDataAct, ReadKeyAct, "")
                    AppIni.WriteString(ReadDataBase, ReadKeyBase, "")
                    ShowMessage("انتهت النسخة التجريبيه", False, False, My.Resources.Alert, Color.Red)
                    Exit Sub
                ElseIf DateDiff(DateInterval.Day, SettForm.Verdate, SettForm.VerFdate) > 180 Then
                    SettForm.ActiveOnline = False
                    AppIni.WriteInteger(Reg_Key_Name, ReadUserId, 0)
                    ShowControl(New ActivPro)
                    Panel1.Visible = False
                    HeadrBN.Visible = False
                    AppIni.WriteString(ReadDataAct, ReadKeyAct, "انتهت النسخة التجريبيه")
                    AppIni.WriteString(ReadDataBase, ReadKeyBase, "")
                    ShowMessage("انتهت النسخة التجريبيه", False, False, My.Resources.Alert, Color.Red)
                End If
            Else
                ' A remote number above VerCode, such as 5 against 4, drops the session to the
                ' activation control; an equal or lower number changes nothing.
                If compare > SettForm.VerCode Then
                    SettForm.ActiveOnline = False
                    AppIni.WriteInteger(Reg_Key_Name, ReadUserId, 0)
                    ShowMessage("هناك تحديث جديد", False, False, My.Resources.Alert, Color.Red)
                    ShowControl(New ActivPro)
                    Panel1.Visible = False
                    HeadrBN.Visible = False
                End If
            End If
            ' Reached by every path that does not exit early, including the update branch and the
            ' second expiry branch.
            Dim th As New Thread(AddressOf LoadAlarms)
            th.Start()
        Catch ex As Exception
            ' Any startup failure leaves the window on the activation control, with the content
            ' panel and the header hidden.
            ShowControl(New ActivPro)
            Panel1.Visible = False
            HeadrBN.Visible = False
            MsgBox(ex.Message, vbMsgBoxRight + vbInformation + vbOKOnly, Text)
        End Try
    End Sub
    ''' <summary>
    ''' The alarm thread: the alarm panel and then the update check run on the form's thread.
    ''' </summary>
    Private Sub LoadAlarms()
        Invoke(New MethodInvoker(AddressOf EsharViow))
        Invoke(New MethodInvoker(AddressOf StartUpdateCheck))
    End Sub
    Private Sub HoveOver(Frm As UserControl, Btn As ToolStripItem)
        Try
            ' A new control is built on every click or hover; when the item is already selected
            ' (white), that control is disposed at once so the current page is not reloaded.
            If Btn.BackColor = Color.White Then
                Frm.Dispose()
                Return
            End If
            ' All seven items are reset to the navigation colours before the chosen one is marked,
            ' so only one item is white at a time.
            MHom.BackColor = NavBCol
            MHom.Image = My.Resources.home
            MHom.ForeColor = NavFCol
            MAqar.BackColor = NavBCol
            MAqar.Image = My.Resources.home
            MAqar.ForeColor = NavFCol
            MEgar.BackColor = NavBCol
            MEgar.Image = My.Resources.home
            MEgar.ForeColor = NavFCol
            MSand.BackColor = NavBCol
            MSand.Image = My.Resources.home
            MSand.ForeColor = NavFCol
            MSerch.BackColor = NavBCol
            MSerch.Image = My.Resources.home
            MSerch.ForeColor = NavFCol
            MSeting.BackColor = NavBCol
            MSeting.Image = My.Resources.home
            MSeting.ForeColor = NavFCol
            MReport.BackColor = NavBCol
            MReport.Image = My.Resources.home
            MReport.ForeColor = NavFCol
            Frm.Dock = DockStyle.Fill
            ' Panel1 is kept to one content control: the previous one is removed and disposed
            ' before the new one is added.
            If Not Panel1.Controls.Count < 1 Then
                Dim OldFrm As Control = Panel1.Controls(0)
                Panel1.Controls.RemoveAt(0)
                OldFrm.Dispose()
            End If
            Panel1.Controls.Add(Frm)
            ' This white colour is what the check at the top reads on the next call.
            Btn.BackColor = Color.White
            Btn.ForeColor = Color.Black
            Btn.Image = My.Resources.app149561
            ' Reopens the panel if DoubleClickMIn had collapsed it.
            If Panel1.Visible = False Then Panel1.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message, vbMsgBoxRight + vbInformation + vbOKOnly, Text)
        End Try
    End Sub
    Private Sub MHom_HoverMouse(sender As System.Object, e As System.EventArgs) Handles MHom.Click, MHom.MouseHover
        HoveOver(New MnHom, MHom)
    End Sub
    Private Sub MAqar_HoverMouse(sender As System.Object, e As System.EventArgs) Handles MAqar.Click, MAqar.MouseHover
        HoveOver(New MnAqar, MAqar)
    End Sub
    ''' <summary>
    ''' HoveOver sets Btn.Image right after it sets the colour, so for a selected MHom the image set
    ''' there replaces the one chosen here.
    ''' </summary>
    Private Sub MHom_BackColorChanged(sender As Object, e As EventArgs) Handles MHom.BackColorChanged
        Try
            If MHom.BackColor = Color.White Then
                MHom.Image = My.Resources.homesetOk
            Else
                MHom.Image = My.Resources.home
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbMsgBoxRight + vbInformation + vbOKOnly, Text)
        End Try
    End Sub
    Private Sub MEgar_HoverMouse(sender As System.Object, e As System.EventArgs) Handles MEgar.Click, MEgar.MouseHover
        HoveOver(New MnThsel, MEgar)
    End Sub
    ''' <summary>
    ''' Unlike the other items, the report item loads only on click, not on hover.
    ''' </summary>
    Private Sub ReportBtn_Click(sender As System.Object, e As System.EventArgs) Handles MReport.Click
        HoveOver(New MnReport, MReport)
    End Sub
    Private Sub MSand_HoverMouse(sender As System.Object, e As System.EventArgs) Handles MSand.Click, MSand.MouseHover
        HoveOver(New MnAccont, MSand)
    End Sub
    Private Sub MSerch_HoverMouse(sender As System.Object, e As System.EventArgs) Handles MSerch.Click, MSerch.MouseHover
        HoveOver(New MnSerch, MSerch)
    End Sub
    Private Sub Opton_Click(sender As System.Object, e As System.EventArgs) Handles Opton.Click
        Dim OptionFrm As New OptionSys
        OptionFrm.ShowDialog()
    End Sub
    Private Sub ToolStripStatusLabel1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripStatusLabel1.Click
        ' The label's own text is handed to Process.Start, so whatever the label shows is what
        ' gets opened.
        System.Diagnostics.Process.Start(ToolStripStatusLabel1.Text)
    End Sub
    ''' <summary>
    ''' Double-clicking any navigation item or the header, or clicking BarMinmaiz, toggles the
    ''' content panel, and the bar image follows the new state.
    ''' </summary>
    Private Sub DoubleClickMIn(sender As Object, e As EventArgs) Handles MHom.DoubleClick, MAqar.DoubleClick, MEgar.DoubleClick, MSand.DoubleClick, MSerch.DoubleClick, MSeting.DoubleClick, MReport.DoubleClick, BarMinmaiz.Click, HeadrBN.DoubleClick
        Try
            If Panel1.Visible Then
                BarMinmaiz.Image = My.Resources.pingCheck
                Panel1.Visible = False
            Else
                BarMinmaiz.Image = My.Resources.touch__1_
                Panel1.Visible = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbMsgBoxRight + vbInformation + vbOKOnly, Text)
        End Try
    End Sub
    Private Sub TmTimer_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Try
            ' Exceptions are swallowed, so a failed tick leaves the previous text and the timer
            ' keeps firing.
            Hor.Text = Now.ToShortTimeString
            Dat.Text = Now.ToString(DateFmt) & " / " & ToHijri(Now, DateFmt)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Lok_Click(sender As System.Object, e As System.EventArgs) Handles Lok.Click
        ' A separate SignIn instance is shown, and its result is not checked.
        Dim ActvfrminactvN As New SignIn
        ActvfrminactvN.ShowDialog()
    End Sub

    Private Sub MSeting_HoverMouse(sender As System.Object, e As System.EventArgs) Handles MSeting.Click, MSeting.MouseHover
        HoveOver(New MnSeting, MSeting)
    End Sub

    Private Sub BtnCall_Click(sender As System.Object, e As System.EventArgs) Handles BtnCall.Click
        APPSMS.ShowDialog()
    End Sub
    Private Sub MapGogl_Click(sender As Object, e As EventArgs) Handles MapGogl.Click
        ShowControl(New MapsWB)
    End Sub
    ''' <summary>
    ''' Gives the Color_ menu radio behaviour: every item is unchecked, then only MenuItem is
    ''' checked. Each drop-down item must be a ToolStripMenuItem; any other kind makes the loop's
    ''' cast throw, so the message box shows and MenuItem stays unchecked.
    ''' </summary>
    Private Sub CheckColorItem(MenuItem As ToolStripMenuItem)
        Try
            Dim t1 As ToolStripMenuItem
            For Each t1 In Color_.DropDownItems
                t1.Checked = False
            Next
            MenuItem.Checked = True
        Catch ex As Exception
            MsgBox(ex.Message, vbMsgBoxRight + vbInformation + vbOKOnly, Text)
        End Try
    End Sub
End Class
