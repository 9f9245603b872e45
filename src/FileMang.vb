' Drives a SQL Server maintenance form. It builds a connection string from the chosen
' authentication mode, lists the server's user databases, and can back up, restore, create, drop
' or switch to a database, or run typed statements line by line. Each operation copies its inputs
' from the controls into private fields, clears nErr and BackLoopImg, then runs a worker method
' inside a modal WaitForm, or, for creation, on a Thread that Timer2 polls. Workers report through
' nErr and end by calling InstRestr, which sets BackLoopImg only when the database list query
' succeeds. A True flag then makes DiaFil refill the lists and show the work tabs. The server,
' auth mode and last backup or restore paths persist in AppIni between runs.
Imports System.Threading

Public Class FileMang
    ''' <summary>
    ''' Both dialogs live as long as the form, so the PatchBukbTx and PatchRestor TextChanged
    ''' handlers can preset where the next browse opens.
    ''' </summary>
    Private ReadOnly FoldDialog As New FolderBrowserDialog
    Private ReadOnly FilDialog As New OpenFileDialog
    Private ReadOnly Qry As New ClssQyery
    ''' <summary>
    ''' Holds the multi-statement batch that the restore and create workers build before sending it.
    ''' </summary>
    Private rReq As String = ""
    ''' <summary>
    ''' Everything after "Data Source=" in the connection string, meaning the server plus the auth
    ''' part; it keeps its last value between clicks.
    ''' </summary>
    Private SqlAuth As String = ""
    'Declare the PagDeflt variable
    Public PagDeflt As TabPage = PagConct
    ''' <summary>
    ''' Worker thread used only for database creation; Timer2 reads its state, so it is assigned
    ''' before Timer2 is enabled.
    ''' </summary>
    Private IThrad As Thread
    ''' <summary>
    ''' Remembers which button was disabled while IThrad runs, so Timer2 can enable it again.
    ''' </summary>
    Private FileOperatioButn As Button
    ''' <summary>
    ''' Result text shared by workers and UI: a worker leaves either its success message or an
    ''' exception message, and callers clear it before each run.
    ''' </summary>
    Private nErr As String = ""
    ''' <summary>
    ''' Set True only by InstRestr after the database list query returns without error; callers
    ''' reset it to False before each worker, so a stale True cannot show the tabs after a failed
    ''' step.
    ''' </summary>
    Private BackLoopImg As Boolean = False
    ''' <summary>
    ''' Inputs handed from click handlers to workers, which read these fields rather than controls:
    ''' rPerson/rResol for backup, rInOut/rtrailor for restore, rBaseNamTrans for creation, rFail2
    ''' for drop.
    ''' </summary>
    Private rPerson As String
    Private rResol As String
    Private rInOut As String
    Private rtrailor As String
    Private rBaseNamTrans As String
    Private rFail2 As String
    ''' <summary>
    ''' These three are Object, so the counting and string comparison in RunQueries use late
    ''' binding; but_run_query_Click resets them to "" and 0 before each run.
    ''' </summary>
    Private rstrgony As Object
    Private iADDQery As Object
    Private lABQly As Object

    ''' <summary>
    ''' Requeries the names of databases with database_id above 4, which leaves out master, tempdb,
    ''' model and msdb, and flags success. A failure is caught into nErr, so callers learn of it
    ''' only by BackLoopImg staying False.
    ''' </summary>
    Private Sub InstRestr()
        Try
            SqlReaderFill("SELECT name FROM sys.databases WHERE database_id > 4 ORDER BY name")
            ' Reached only if SqlReaderFill did not throw, so True means the current SqlConnString
            ' worked.
            BackLoopImg = True
        Catch ex As Exception
            nErr = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Shows the work tabs and copies every ResultList item into the backup, restore and database
    ''' lists, then locks the connection group. The Contains check on PagCreat keeps repeated calls
    ''' from adding the tabs twice.
    ''' </summary>
    Private Sub DiaFil()
        Try
            If Me.TabPag.TabPages.Contains(PagCreat) = False Then
                Me.TabPag.TabPages.Add(PagCreat)
                Me.TabPag.TabPages.Add(PagBackub)
                Me.TabPag.TabPages.Add(PagRestor)
                Me.TabPag.TabPages.Add(PagSql)
            End If

            ' Clearing first keeps all three lists equal to ResultList after each refresh instead
            ' of accumulating duplicates.
            Me.DataBasCopyCb.Items.Clear()
            Me.DataBasRestorCb.Items.Clear()
            Me.ListBox1.Items.Clear()
            For Each Row As Object In ResultList.Items
                Me.DataBasCopyCb.Items.Add(Row)
                Me.DataBasRestorCb.Items.Add(Row)
                Me.ListBox1.Items.Add(Row)
            Next
            Me.GroupBoxConct.Enabled = False
        Catch ex As Exception
            nErr = ex.Message
        End Try
    End Sub
    '***********************************Copies files
    Private Sub DriveListCopy_SelectedValueChanged(ByVal Copy As Object, ByVal e As EventArgs) Handles DriveListCopy.SelectedValueChanged
        Try
            ' Moving the folder list to the new drive fires DirListCopy_Change, which in turn
            ' updates the backup path text.
            Me.DirListCopy.Path = Me.DriveListCopy.Drive
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub DirListCopy_Change(ByVal sender As Object, ByVal e As EventArgs) Handles DirListCopy.Change
        Try
            ' The backup target is only the folder; gAddBaseloadImg generates the file name at
            ' backup time.
            Me.PatchBukbTx.Text = Me.DirListCopy.Path
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    '********************************Restors Files**************************************
    Private Sub DriveListRestor_SelectedValueChanged(ByVal Copy As Object, ByVal e As EventArgs) Handles DriveListRestor.SelectedValueChanged
        Try
            ' Same chain as for copying: the drive moves the folder list, whose change handler
            ' repoints FileListRestor.
            Me.DirListRestor.Path = Me.DriveListRestor.Drive
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub DirListRestor_Change(ByVal Sender As Object, ByVal e As EventArgs) Handles DirListRestor.Change
        Try
            Me.FileListRestor.Path = Me.DirListRestor.Path
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub FileListRestor_SelectedValueChanged(ByVal Copy As Object, ByVal e As EventArgs) Handles FileListRestor.SelectedValueChanged
        Try
            ' Full restore path is folder plus file, e.g. path "D:\Bk" and file "a.bak" give
            ' "D:\Bk\a.bak".
            Me.PatchRestor.Text = Me.FileListRestor.Path & "\" & Me.FileListRestor.FileName
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Builds SqlAuth from the checked mode, tests it through InstRestr and saves the server and
    ''' mode to AppIni. A validation failure sets nErr and exits before SqlConnString changes, so
    ''' BackLoopImg stays False.
    ''' </summary>
    Private Sub FileOpenConctSap()
        Try
            ' The trimmed server name needs at least 4 characters: "srv" is refused, "srv1"
            ' passes.
            If Not Len(Trim(Me.ServerNamTx.Text)) >= 4 Then
                nErr = "أدخل اسم السيرفر بطريقة صحيحة"
                Beep()
                Exit Sub
            End If
            If Me.RB_WindowsAuth.Checked = True Then
                ' E.g. "srv1" ends up as "Data Source=srv1;Integrated Security=SSPI;Persist
                ' Security Info=False".
                SqlAuth = Me.ServerNamTx.Text & ";Integrated Security=SSPI;Persist Security Info=False"
            ElseIf Me.RB_SQLAuth.Checked = True Or Me.RB_TCP.Checked = True Then
                If Not Len(Trim(Me.LoginNamTx.Text)) >= 1 Then
                    nErr = "انتبه.. يجب ادخال اسم الدخول للسيرفر"
                    Beep()
                    Exit Sub
                End If
                If Not Len(Trim(Me.ServerNamTx.Text)) >= 1 Then
                    nErr = "انتبه.. يجب ادخال اسم السيرفر على الشبكة"
                    Beep()
                    Exit Sub
                End If
                If Me.RB_SQLAuth.Checked = True Then
                    SqlAuth = Me.ServerNamTx.Text & ";Uid=" & Me.LoginNamTx.Text & ";Pwd=" & Me.UsrPasswordTx.Text
                ElseIf Me.RB_TCP.Checked = True Then
                    ' TCP mode fixes port 1433 and the DBMSSOCN network library, e.g.
                    ' "srv1,1433;Network Library=DBMSSOCN;Uid=...;Pwd=...".
                    SqlAuth = Me.ServerNamTx.Text & ",1433;Network Library=DBMSSOCN;Uid=" & Me.LoginNamTx.Text & ";Pwd=" & Me.UsrPasswordTx.Text
                End If
            End If
            SqlConnString = "Data Source=" & SqlAuth
            ' InstRestr catches its own errors, so the settings below are written even when the
            ' test query fails.
            Call InstRestr()
            AppIni.WriteString("filename", "ServerName", Encrypt(ServerNamTx.Text, ""))
            AppIni.WriteInteger("filename", "WndwAuth", BoolToInt(RB_WindowsAuth.Checked))
            AppIni.WriteInteger("filename", "TP/IP", BoolToInt(RB_TCP.Checked))
            ' The full SqlAuth, including Uid and Pwd in SQL and TCP modes, is stored through
            ' Encrypt; LoadSettings decrypts it to rebuild SqlConnString.
            AppIni.WriteString("SqlAuth", "Server", Encrypt(SqlAuth, ""))
        Catch ex As Exception
            nErr = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Toggles between two captions. From the connected caption it hides the work tabs and reopens
    ''' the connection group. From the other caption it runs FileOpenConctSap in WaitForm and
    ''' changes caption only if BackLoopImg came back True. Only ThreadStateException is caught
    ''' here.
    ''' </summary>
    Private Sub ButConct_Click(ByVal NameOne As Object, ByVal nCont As EventArgs) Handles ButConct.Click
        Try
            If ButConct.Text = "فتح إتصال" Then
                Me.TabPag.TabPages.Remove(PagCreat)
                Me.TabPag.TabPages.Remove(PagBackub)
                Me.TabPag.TabPages.Remove(PagRestor)
                Me.TabPag.TabPages.Remove(PagSql)

                Me.GroupBoxConct.Enabled = True
                ButConct.Text = "إغلاق الاتصال"
            ElseIf ButConct.Text = "إغلاق الاتصال" Then
                nErr = ""
                BackLoopImg = False
                Using frm As New WaitForm(AddressOf FileOpenConctSap)
                    frm.ShowDialog(Me)
                End Using
                If BackLoopImg = True Then
                    Call DiaFil()
                    TabPag.SelectedTab = PagDeflt
                    ButConct.Text = "فتح إتصال"
                Else
                    ButConct.Text = "إغلاق الاتصال"
                End If
            End If
        Catch ex As Threading.ThreadStateException
            nErr = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Restores the last session, but only when the saved SqlAuth decrypts to non-empty text: it
    ''' rebuilds SqlConnString, points both browsers at the last backup folder (default C:\), shows
    ''' the last restore file and tests the connection.
    ''' </summary>
    Private Sub LoadSettings()
        Try
            If Decrypt(AppIni.GetString("SqlAuth", "Server", ""), "") <> "" Then
                SqlConnString = "Data Source=" & Decrypt(AppIni.GetString("SqlAuth", "Server", ""), "")
                Dim rPath As String = AppIni.GetString("Recovery", "LastPatch", "C:\")
                ' Setting Drive can fire a handler that moves the folder list to the drive root,
                ' so Path is assigned after Drive and wins.
                Me.DriveListCopy.Drive = rPath
                Me.DirListCopy.Path = rPath
                Me.DriveListRestor.Drive = rPath
                Me.DirListRestor.Path = rPath
                Me.PatchRestor.Text = ""
                If AppIni.GetString("Restore", "LastPatch", "") <> "" Then
                    Me.LastPatch.Text = "آخر استعادة: " & AppIni.GetString("Restore", "LastPatch", "")
                Else
                    Me.LastPatch.Text = ""
                End If
                Call InstRestr()
            End If
        Catch ex As Exception
            nErr = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Backs up rPerson into folder rResol under a timestamped name, records that folder for next
    ''' time and refreshes the list. Names are escaped twice: ] is doubled inside brackets and '
    ''' inside the quoted path.
    ''' </summary>
    Private Sub gAddBaseloadImg()
        Try
            ' E.g. rPerson "Sales" with rResol "D:\Bk" writes "D:\Bk\Sales.<14 digits day to
            ' second>.bak".
            SqlExecute("BACKUP DATABASE [" & Replace(rPerson, "]", "]]") & "] TO DISK = '" & Replace(rResol, "'", "''") & "\" & Replace(rPerson, "'", "''") & "." & Now.ToString("ddMMyyyyHHmmss") & ".bak'")
            ' Saved only after BACKUP succeeds; LoadSettings uses it as the starting folder.
            AppIni.WriteString("Recovery", "LastPatch", rResol)
            AppIni.WriteString("Recovery", "UpDateExecute", Now.ToString(DateFmt))
            Call InstRestr()
            ' Set after InstRestr, so this text replaces any refresh error in nErr while
            ' BackLoopImg still tells whether the refresh worked.
            nErr = "تمت عملية أخذ نسخة إحتياطية لنظام البيانات بنجاح"
        Catch ex As Exception
            nErr = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Needs a chosen database and a path of at least 3 characters, passes them through fields to
    ''' gAddBaseloadImg and shows nErr whatever the outcome.
    ''' </summary>
    Private Sub ButCopy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButCopy.Click
        Try
            If Me.DataBasCopyCb.Text = "" Then
                ShowMessage("برجاء اختيار أسم القاعده المراد عمل نسخة إحتياطية لها", False, False, My.Resources.ErrorPh, Color.Blue)
                Me.DataBasCopyCb.Focus()
                Exit Sub
            ElseIf Not Len(Me.PatchBukbTx.Text) >= 3 Then
                ShowMessage("انتبه... يجب اختيار مسار الحفظ", False, False, My.Resources.ErrorPh, Color.Blue)
                Me.PatchBukbTx.Focus()
                Exit Sub
            End If
            rPerson = Me.DataBasCopyCb.Text
            rResol = Me.PatchBukbTx.Text
            nErr = ""
            BackLoopImg = False
            Using frm As New WaitForm(AddressOf gAddBaseloadImg)
                frm.ShowDialog(Me)
            End Using
            ' Same post-run pattern as ButConct_Click: True refreshes the lists and tabs, False
            ' leaves the reconnect caption.
            If BackLoopImg = True Then
                Call DiaFil()
                TabPag.SelectedTab = PagDeflt
                ButConct.Text = "فتح إتصال"
            Else
                ButConct.Text = "إغلاق الاتصال"
            End If
            MsgBox(nErr, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Restores rInOut from file rtrailor in one batch. Single-user with ROLLBACK IMMEDIATE ends
    ''' other sessions so RESTORE gets exclusive access. WITH CHECKSUM verifies backup checksums and
    ''' fails on a backup made without them.
    ''' </summary>
    Private Sub gSendHigr()
        Try
            rReq = "ALTER DATABASE [" & Replace(rInOut, "]", "]]") & "] SET SINGLE_USER WITH ROLLBACK IMMEDIATE  "
            rReq &= "RESTORE DATABASE [" & Replace(rInOut, "]", "]]") & "] FROM DISK = '" & Replace(rtrailor, "'", "''") & "'  With CheckSum "
            SqlExecute(rReq)
            ' Shown by LoadSettings as the last restore on the next start.
            AppIni.WriteString("Restore", "LastPatch", rtrailor)
            AppIni.WriteString("Restore", "UpDateExecute", Now.ToString(DateFmt))
            Call InstRestr()
            nErr = "تمت عملية الاستعادة بنجاح" & Chr(13) & Chr(10) & "لذا.. يجب غلق البرنامج ثم يعيد تشغيله"
        Catch ex As Exception
            nErr = ex.Message
            ' A failed restore may leave the database single-user, so MULTI_USER is attempted; its
            ' own error is discarded to keep the first message in nErr.
            Try
                SqlExecute("ALTER DATABASE [" & Replace(rInOut, "]", "]]") & "] SET MULTI_USER")
            Catch
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Restore counterpart of ButCopy_Click: it checks the database and a path of at least 3
    ''' characters, sets rInOut and rtrailor, runs gSendHigr in WaitForm and shows nErr.
    ''' </summary>
    Private Sub ButRestor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButRestor.Click
        Try
            If Me.DataBasRestorCb.Text = "" Then
                MsgBox("أختر قاعدة.... أولاً", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
                Me.DataBasRestorCb.Focus()
                Exit Sub
            End If
            If Not Len(Me.PatchRestor.Text) >= 3 Then
                MsgBox("انتبه.... اختر مسار التخزين", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
                Me.PatchRestor.Focus()
                Exit Sub
            End If
            rInOut = Me.DataBasRestorCb.Text
            rtrailor = Me.PatchRestor.Text
            nErr = ""
            BackLoopImg = False
            Using frm As New WaitForm(AddressOf gSendHigr)
                frm.ShowDialog(Me)
            End Using
            If BackLoopImg = True Then
                Call DiaFil()
                TabPag.SelectedTab = PagDeflt
                ButConct.Text = "فتح إتصال"
            Else
                ButConct.Text = "إغلاق الاتصال"
            End If
            MsgBox(nErr, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Creates rBaseNamTrans by restoring DataBase.bak from the application folder, placing its
    ''' files beside master's data file. Runs on IThrad, so it works only from fields and reports to
    ''' Timer2 through nErr and BackLoopImg.
    ''' </summary>
    Private Sub gGenerBase()
        Try
            Dim rFilePath As String = ""
            ' The scalar result comes back in ScalarResult. An existing name stops here before
            ' any restore runs.
            SqlScalar("SELECT COUNT(*) FROM sys.databases WHERE name = N'" & Replace(rBaseNamTrans, "'", "''") & "'")
            If CInt(ScalarResult) > 0 Then
                nErr = "قاعدة البيانات موجودة بالفعل"
                Exit Sub
            End If
            ' database_id 1, file_id 1 is master's primary data file. E.g.
            ' "C:\SQL\DATA\master.mdf" with name "Shop" gives "C:\SQL\DATA\Shop"; an empty result
            ' leaves rFilePath "", so the targets become ".mdf" and "_log.ldf".
            SqlScalar("SELECT physical_name FROM sys.master_files WHERE database_id = 1 AND file_id = 1")
            If ScalarResult <> "" Then rFilePath = Replace(ScalarResult, "master.mdf", "") & rBaseNamTrans
            ' VERIFYONLY runs first in the same batch to check the file is readable. The MOVE
            ' clauses expect the backup's logical files to be named DataBase and DataBase_log.
            rReq = "RESTORE VERIFYONLY FROM DISK = '" & My.Application.Info.DirectoryPath & "\DataBase.bak' "
            rReq &= "RESTORE DATABASE [" & Replace(rBaseNamTrans, "]", "]]") & "] FROM DISK = '" & My.Application.Info.DirectoryPath & "\DataBase.bak' WITH REPLACE, MOVE N'DataBase' TO N'" & Replace(rFilePath, "'", "''") & ".mdf', MOVE N'DataBase_log' TO N'" & Replace(rFilePath, "'", "''") & "_log.ldf'"
            SqlExecute(rReq)
            Call InstRestr()
            nErr = "تمت عملية إنشاء قاعدة البيانات بنجاح"
        Catch ex As Exception
            nErr = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Strips every dot, e.g. "my.shop" becomes "myshop", then requires 4 or more characters after
    ''' trimming. Creation runs on a raw Thread rather than WaitForm, and the button stays disabled
    ''' until Timer2 sees the thread stop.
    ''' </summary>
    Private Sub ButCreatDataBas_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButCreatDataBas.Click
        Try
            Me.FilNamTx.Text = Replace(Me.FilNamTx.Text, ".", "")
            If Len(Trim(Me.FilNamTx.Text)) < 4 Then
                ShowMessage("بيانات مسار الحفظ غير سليمة....يجب اتباع إرشادات الخطأ الموضحة أدناه", False, False, My.Resources.ErrorPh, Color.Blue)
                Me.FilNamTx.Focus()
                Exit Sub
            End If
            rBaseNamTrans = Me.FilNamTx.Text
            nErr = ""
            FileOperatioButn = Me.ButCreatDataBas
            IThrad = New Thread(AddressOf gGenerBase)
            ' Reset before Start so Timer2 cannot read a True left by an earlier run.
            BackLoopImg = False
            FileOperatioButn.Enabled = False
            IThrad.Start()
            ' Enabled after Start, so the first tick finds IThrad assigned and running or
            ' finished.
            Me.Timer2.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Login and password controls follow this radio. Choosing Windows auth unchecks whichever of
    ''' SQL or TCP was set, which disables them.
    ''' </summary>
    Private Sub RB_SQLAuth_CheckedChanged(ByVal VcloseP As Object, ByVal ValueGet As EventArgs) Handles RB_SQLAuth.CheckedChanged
        Try
            If RB_SQLAuth.Checked = True Then
                Me.LoginNamTx.Enabled = True
                Me.LoginNam.Enabled = True
                Me.UsrPasswordTx.Enabled = True
                Me.PasswordLB.Enabled = True
            Else
                Me.LoginNamTx.Enabled = False
                Me.LoginNam.Enabled = False
                Me.UsrPasswordTx.Enabled = False
                Me.PasswordLB.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Drops rFail2 with ] doubled inside the brackets. A failure, such as a database still in use,
    ''' leaves the SQL error in nErr.
    ''' </summary>
    Private Sub gDeleteCreat()
        Try
            SqlExecute("DROP DATABASE [" & Replace(rFail2, "]", "]]") & "];")
            Call InstRestr()
            nErr = "تم حذف المستخدم بنجاح"
        Catch ex As Exception
            nErr = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Refuses an empty selection and the name shown in MainAqar.FileTx, asks for confirmation,
    ''' then runs gDeleteCreat in WaitForm. The answer is read from DialogMsg.DialogResult after
    ''' ShowMessage returns.
    ''' </summary>
    Private Sub DeltFil_Click(ByVal VcloseP As Object, ByVal ValueGet As EventArgs) Handles DeltFil.Click
        Try
            If Me.ListBox1.Text = "" Or Me.ListBox1.Items.Count < 1 Then
                ShowMessage("انتبه... يجب اختيار أسم المستخدم الموجود داخل القائمة", False, False, My.Resources.ErrorPh, Color.Blue)
                Me.ListBox1.Focus()
                Exit Sub
            ElseIf Me.ListBox1.Text = MainAqar.FileTx.Text Then
                ShowMessage("انتبه... لا يمكن هزف المستخدم الذي يعمل خلال", False, False, My.Resources.ErrorPh, Color.Blue)
                Me.ListBox1.Focus()
                Exit Sub
            Else
                ShowMessage("هل أنت متأكد من حذف المستخدم: " & Me.ListBox1.Text, False, True, My.Resources.InfoPh, Color.Red)
                If DialogMsg.DialogResult = DialogResult.OK Then
                    rFail2 = Me.ListBox1.Text
                    nErr = ""
                    BackLoopImg = False
                    Using frm As New WaitForm(AddressOf gDeleteCreat)
                        frm.ShowDialog(Me)
                    End Using
                    If BackLoopImg = True Then
                        Call DiaFil()
                        TabPag.SelectedTab = PagDeflt
                        ButConct.Text = "فتح إتصال"
                    Else
                        ButConct.Text = "إغلاق الاتصال"
                    End If
                    MsgBox(nErr, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Switches the application to the selected database. It saves the name as SqlAuth/DataBase,
    ''' rebuilds Conn.ConnectionString, closes this form and triggers MainAqar.Lok.
    ''' </summary>
    Private Sub OpenFil_Click(ByVal VcloseP As Object, ByVal ValueGet As EventArgs) Handles OpenFil.Click
        Try
            If Me.ListBox1.Text = "" Or Me.ListBox1.Items.Count < 1 Then
                ShowMessage("انتبه... يجب اختيار أسم المستخدم الموجود داخل القائمة", False, False, My.Resources.ErrorPh, Color.Blue)
                Me.ListBox1.Focus()
                Exit Sub
            Else
                ShowMessage("هل أنت متأكد من تغيير المستخدم إلى : " & Me.ListBox1.Text, False, True, My.Resources.ErrorPh, Color.Blue)
                If DialogMsg.DialogResult = DialogResult.OK Then
                    AppIni.WriteString("SqlAuth", "DataBase", Me.ListBox1.Text)
                    ' Reads back the value just written, so "master" applies only if none is
                    ' found; e.g. stored "srv1;Integrated Security=SSPI;..." with "Shop" gives
                    ' "Data Source=srv1;Integrated Security=SSPI;...;Initial Catalog=Shop;".
                    Conn.ConnectionString = "Data Source=" & Decrypt(AppIni.GetString("SqlAuth", "Server", ""), "") & ";Initial Catalog=" & AppIni.GetString("SqlAuth", "DataBase", "master") & ";"
                    Me.Close()
                    MainAqar.Lok.PerformClick()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Also relabels the server field to accept a name or IP, matching the ",1433" suffix
    ''' FileOpenConctSap adds in this mode.
    ''' </summary>
    Private Sub RB_TCP_CheckedChanged(ByVal VcloseP As Object, ByVal ValueGet As EventArgs) Handles RB_TCP.CheckedChanged
        Try
            If RB_TCP.Checked = True Then
                Me.ServerNamLb.Text = "إسم/IP السيرفر"
                Me.LoginNamTx.Enabled = True
                Me.LoginNam.Enabled = True
                Me.UsrPasswordTx.Enabled = True
                Me.PasswordLB.Enabled = True
            Else
                Me.ServerNamLb.Text = "اسم السيرفر"
                Me.LoginNamTx.Enabled = False
                Me.LoginNam.Enabled = False
                Me.UsrPasswordTx.Enabled = False
                Me.PasswordLB.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Drive and folder changes fire handlers that rewrite PatchBukbTx, so the text is set last to
    ''' end on the chosen folder.
    ''' </summary>
    Private Sub BrosCopy_Click(ByVal VcloseP As Object, ByVal ValueGet As EventArgs) Handles BrosCopy.Click
        If Me.FoldDialog.ShowDialog() = DialogResult.OK Then
            Me.DriveListCopy.Drive = Me.FoldDialog.SelectedPath
            Me.DirListCopy.Path = Me.FoldDialog.SelectedPath
            Me.PatchBukbTx.Text = Me.FoldDialog.SelectedPath
        End If
    End Sub
    ''' <summary>
    ''' Limits the picker to .bak files, copies the chosen file into PatchRestor and moves the drive
    ''' and folder lists to its location.
    ''' </summary>
    Private Sub BrosRestor_Click(ByVal Vclose As Object, ByVal Veturn As EventArgs) Handles BrosRestor.Click
        FilDialog.Filter = "Backup SQL Database (*.bak) |*.bak"
        FilDialog.FilterIndex = 0
        FilDialog.Title = "من فضلك اختر ملف قاعدة البيانات المراد اضافة مستخدم اليها"
        If FilDialog.ShowDialog() = DialogResult.OK Then
            Me.PatchRestor.Text = FilDialog.FileName
            Me.DriveListRestor.Drive = Me.PatchRestor.Text
            ' Removes the last "\file" (or "/file") segment to leave the folder. For example, "D:\Bk\a.bak"
            ' gives "D:\Bk".
            Me.DirListRestor.Path = Replace(Me.PatchRestor.Text, Me.PatchRestor.Text.Substring(Me.PatchRestor.Text.LastIndexOfAny({"\"c, "/"c})), "")
        End If
    End Sub
    Private Sub PatchRestor_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PatchRestor.TextChanged
        ' Keeps the dialog starting at whatever was typed or picked.
        FilDialog.FileName = Me.PatchRestor.Text
    End Sub
    Private Sub PatchBukbTx_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PatchBukbTx.TextChanged
        FoldDialog.SelectedPath = Me.PatchBukbTx.Text
    End Sub
    ''' <summary>
    ''' Hides the four work tabs until a connection test succeeds; DiaFil adds them back.
    ''' </summary>
    Private Sub FileMang_Load(ByVal Veturn As Object, ByVal NMagne As EventArgs) Handles MyBase.Load
        If PagDeflt Is Nothing Then PagDeflt = PagConct
        Me.TabPag.TabPages.Remove(PagCreat)
        Me.TabPag.TabPages.Remove(PagBackub)
        Me.TabPag.TabPages.Remove(PagRestor)
        Me.TabPag.TabPages.Remove(PagSql)
        Me.GroupBoxConct.Enabled = True
    End Sub
    ''' <summary>
    ''' Fills the server box from AppIni, runs LoadSettings under WaitForm, then restores the auth
    ''' radio. Windows auth wins over TCP, SQL auth is the fallback, and checking a radio fires its
    ''' handler to set the login controls.
    ''' </summary>
    Private Sub FileMang_Shown(ByVal VClose As Object, ByVal ErrMsg As EventArgs) Handles MyBase.Shown
        Try
            Me.ServerNamTx.Text = Decrypt(AppIni.GetString("filename", "ServerName", ""), "")
            nErr = ""
            BackLoopImg = False
            Using frm As New WaitForm(AddressOf LoadSettings)
                frm.ShowDialog(Me)
            End Using
            If BackLoopImg = True Then
                Call DiaFil()
                TabPag.SelectedTab = PagDeflt
                ButConct.Text = "فتح إتصال"
            Else
                ButConct.Text = "إغلاق الاتصال"
            End If
            If AppIni.GetInteger("filename", "WndwAuth", 0) <> 0 Then
                Me.RB_WindowsAuth.Checked = True
            ElseIf AppIni.GetInteger("filename", "TP/IP", 0) <> 0 Then
                Me.RB_TCP.Checked = True
            Else
                Me.RB_SQLAuth.Checked = True
            End If
        Catch ex As Threading.ThreadStateException
            nErr = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Polls IThrad and touches controls only once ThreadState is Stopped, since gGenerBase runs
    ''' off the UI thread. It then applies the same refresh and caption rule, re-enables the saved
    ''' button, restores the auth radio and shows any nErr.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal Vsender As Object, ByVal ValueGet As EventArgs) Handles Timer2.Tick
        If IThrad.ThreadState = Threading.ThreadState.Stopped Then
            If BackLoopImg = True Then
                Call DiaFil()
                TabPag.SelectedTab = PagDeflt
                ButConct.Text = "فتح إتصال"
            Else
                ButConct.Text = "إغلاق الاتصال"
            End If
            Me.FileOperatioButn.Enabled = True
            ' Stopping here makes this block run once per thread.
            Me.Timer2.Enabled = False
            If AppIni.GetInteger("filename", "WndwAuth", 0) <> 0 Then
                Me.RB_WindowsAuth.Checked = True
            ElseIf AppIni.GetInteger("filename", "TP/IP", 0) <> 0 Then
                Me.RB_TCP.Checked = True
            Else
                Me.RB_SQLAuth.Checked = True
            End If
            If nErr <> "" Then
                MsgBox(nErr, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs each line of the query box as its own statement by splitting on CR. The LF of each CRLF
    ''' stays at the start of the next piece; Trim is used only for the length test. Pieces of 9
    ''' characters or fewer after trimming are skipped. Results equal to "Record(s) Updated" are counted in
    ''' iADDQery and all others in lABQly. The first exception stops the remaining lines and leaves
    ''' its message in rstrgony.
    ''' </summary>
    Private Sub RunQueries()
        Try
            For Each qrcy As String In text_query.Text.Split(CChar(vbCr))
                If Trim(qrcy).Length > 9 Then
                    rstrgony = Qry.RunDml(qrcy, False)
                    If rstrgony = "Record(s) Updated" Then
                        iADDQery += 1
                    Else
                        lABQly += 1
                    End If
                End If
            Next
        Catch ex As Exception
            ' Counts up to the failing line are kept, but the message replaces rstrgony, so
            ' but_run_query_Click shows only the error.
            rstrgony = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation, resets the shared result fields, runs RunQueries under WaitForm and
    ''' shows either a count summary or the raw result.
    ''' </summary>
    Private Sub but_run_query_Click(ByVal Sender As Object, ByVal eBackgroundVImg As EventArgs) Handles but_run_query.Click
        Try
            ShowMessage("قبل التنفيذ مرر على كودك تنفيد عمليات التحديث بشكل يدوي" & Chr(13) & Chr(10) & "احترس...! التنفيذ", False, True, My.Resources.InfoPh, Color.Red)
            If DialogMsg.DialogResult = DialogResult.OK Then
                iADDQery = 0
                lABQly = 0
                rstrgony = ""
                Using frm As New WaitForm(AddressOf RunQueries)
                    frm.ShowDialog(Me)
                End Using
                ' The count summary is built only when the last result was "Record(s) Updated". Otherwise
                ' the last returned value or the error text is shown as it is.
                If rstrgony = "Record(s) Updated" Then
                    ' E.g. three lines returning updated, other, updated end with iADDQery 2 and
                    ' lABQly 1, so both sentences are joined. iADDQery is at least 1 here because
                    ' the last result was counted there.
                    If iADDQery > 0 Then rstrgony = "هناك عدد " & iADDQery & " أمر يعمل بالفعل"
                    If lABQly > 0 Then
                        rstrgony += "هناك عدد " & lABQly & " أمر تم تنفيذه"
                    End If
                    Call ShowMessage(CStr(rstrgony), False, False, My.Resources.ErrorPh, Color.Blue)
                Else
                    ShowMessage(CStr(rstrgony), False, False, My.Resources.ErrorPh, Color.Blue)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

End Class
