' Runs a setup wizard that points the program at a SQL Server database. On load it lists the SQL
' Server instances visible on the network. With Windows authentication it then moves to a database
' step that restores or picks a database; with an SQL login it tests the named database and
' finishes. Slow work (enumeration, connecting, restoring) runs on a background thread, and a UI
' timer polls that thread and, once it has stopped, reads the shared fields Procss_Msg, Qry_Rsul
' and Stat_Prog to choose the next panel or close the form. The UtilityForms module holds the
' setting names and connection values the steps share.
Imports System.Threading
Imports System.Data.Sql
Imports Microsoft.Win32

Public Class WizrdCretDB
    Dim Restor_Qry As String = ""
    ''' <summary>
    ''' Worker for Conect_Server or Reterve_DB; it is recreated on every Next click and polled by
    ''' Timer1_Tick, which acts only once its state is Stopped.
    ''' </summary>
    Dim Thrd_Inet As Thread
    ''' <summary>
    ''' Worker for Load_Balcup_Dats, started in WizrdCretDB_Load and polled by Timer2_Tick.
    ''' </summary>
    Dim Thrd_Status As Thread
    ''' <summary>
    ''' Message left by a worker thread for Timer1_Tick to show; ButNext_Click clears it before each
    ''' run so an old message is not shown again.
    ''' </summary>
    Dim Procss_Msg As String = ""
    ''' <summary>
    ''' Set True by a worker only after its last step succeeded; a caught exception leaves it False,
    ''' so Timer1_Tick shows the message but keeps the current panel. It is reset after every
    ''' finished poll cycle.
    ''' </summary>
    Dim Qry_Rsul As Boolean = False
    ''' <summary>
    ''' But_Next, but_Prv, Img_Load and Panl_Serv are aliases for designer controls, assigned in
    ''' WizrdCretDB_Load before any thread starts.
    ''' </summary>
    Dim But_Next As Button
    Dim but_Prv As Button
    Dim Img_Load As PictureBox
    Dim Panl_Serv As Panel
    Private ReadOnly ClsExc_Sql As New ClssQyery()
    Dim Strg_Rslt_Exis As String
    Dim ResltStrg_Qur As String
    Dim DbNamCom As String
    ''' <summary>
    ''' True once a step has finished the whole job (SQL login saved, or database restored or
    ''' chosen); Timer1_Tick then closes the form instead of moving to the database step.
    ''' </summary>
    Dim Stat_Prog As Boolean = False
    ''' <summary>
    ''' Copy of Example_CB.Checked, taken on the UI thread before Reterve_DB starts.
    ''' </summary>
    Dim Did_done As Boolean
    ''' <summary>
    ''' Result of FindStringExact on the database list: -1 when the typed name is not one of the
    ''' listed items, the only case in which Reterve_DB restores a backup; any other index means the
    ''' listed database is used as is.
    ''' </summary>
    Dim Wz_DB_ExStat As Integer
    ''' <summary>
    ''' Server table filled by the enumeration thread and read by Timer2_Tick only after that thread
    ''' has stopped.
    ''' </summary>
    Dim db_NamDta As DataTable
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Same designer set-up as the parameterless constructor, then hands the caller's name, size,
    ''' location and start position to FormName, FormSize, FormLocation and FormStartPos.
    ''' </summary>
    Public Sub New(ByVal methodName As String, ByVal size As Size, ByVal location As Point, ByVal formStartPosition As FormStartPosition)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        FormName = methodName
        FormSize = size
        FormLocation = location
        FormStartPos = formStartPosition
    End Sub
    ''' <summary>
    ''' Writes the current sign-in choices and the database name through AppIni, then records the
    ''' data file through Save_Start_Db. Qry_Rsul is set only if every step, including that lookup,
    ''' succeeded; any exception becomes Procss_Msg for Timer1_Tick.
    ''' </summary>
    Private Sub Save_DB_ConAs()
        Try
            Dim AuthsComb As Object
            ' With Windows authentication the name comes from DbNamCom, set on the database step;
            ' until that step has run it is Nothing, Trim turns it into an empty string, and the
            ' data-file lookup below is skipped.
            If RB_WindowsAuth.Checked Then
                AuthsComb = Trim(DbNamCom)
            Else
                AuthsComb = Trim(DBname.Text)
            End If
            ' Makes sure the program's registry key exists, which Timer2_Tick tests for on a later
            ' start.
            UtilityForms.InitinReg("")
            ' Stored encrypted; WizrdCretDB_Shown reads it back and decrypts it with the same
            ' second argument to prefill the server field.
            AppIni.WriteString(UtilityForms.baseReg, UtilityForms.lastserver, Encrypt(Trim(ServerNamTx.Text), ""))
            AppIni.WriteInteger(UtilityForms.baseReg, UtilityForms.winsdo, BoolToInt(RB_WindowsAuth.Checked))
            AppIni.WriteInteger(UtilityForms.baseReg, "TCP/IP", BoolToInt(RB_TCP.Checked))
            ' The connection part built in Conect_Server, including any credentials, is stored
            ' encrypted.
            AppIni.WriteString(UtilityForms.core_url, UtilityForms.athr, Encrypt(UtilityForms.Master_ConAsn_Str, ""))
            AppIni.WriteString(UtilityForms.core_url, UtilityForms.auth, AuthsComb)
            ' upatch is cleared here; Get_Info_QureBasDta is the path that sets it True.
            AppIni.WriteBoolean(UtilityForms.core_url, UtilityForms.upatch, False)
            ' An empty name skips the data-file lookup, but the settings above are already written
            ' by then.
            If AuthsComb <> "" Then Save_Start_Db(AuthsComb)
            Qry_Rsul = True
        Catch ex As Exception
            Procss_Msg = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Stores the chosen database where StartForm opens it: AppIni [DataBase] UseServer = 0 and
    ''' IniPath = the database's data file, as the server lists it in sys.master_files.
    ''' </summary>
    Private Sub Save_Start_Db(dbName As String)
        ' SqlConnString must already hold Data Source plus credentials, set by Conect_Server;
        ' file_id 1 is a database's primary data file.
        Using cn As New SqlClient.SqlConnection(SqlConnString), cmd As New SqlClient.SqlCommand("SELECT f.physical_name FROM sys.master_files f INNER JOIN sys.databases d ON d.database_id = f.database_id WHERE d.name = @name AND f.file_id = 1", cn)
            ' Passed as a parameter, so quotes or brackets in the name need no escaping here,
            ' unlike the restore text in Reterve_DB.
            cmd.Parameters.AddWithValue("@name", dbName)
            cn.Open()
            ' UseServer is written before the query runs, so if the query throws, UseServer is
            ' already 0 while IniPath keeps its previous value; the exception reaches the caller's
            ' Catch.
            AppIni.WriteInteger("DataBase", "UseServer", 0)
            AppIni.WriteString("DataBase", "IniPath", CStr(cmd.ExecuteScalar()))
        End Using
    End Sub
    ''' <summary>
    ''' Runs on Thrd_Inet. With Windows authentication it only builds the connection string, saves
    ''' settings and copies the database list, leaving Stat_Prog False so Timer1_Tick moves to the
    ''' database step. With SQL authentication or TCP it checks the login fields, opens a real OLE
    ''' DB connection to the named database and, if that works, saves everything and sets Stat_Prog
    ''' so the form closes.
    ''' </summary>
    Private Sub Conect_Server()
        Try
            ' Names shorter than four characters after trimming are refused: PC1 is refused, PC1\
            ' is accepted. The message goes to Timer1_Tick and Qry_Rsul stays False.
            If Len(Trim(ServerNamTx.Text)) < 4 Then
                Procss_Msg = "اختر اسم خادم SQL"
                Beep()
                Exit Sub
            ElseIf RB_WindowsAuth.Checked Then
                ' Example: server PC1\SQLEXPRESS gives Master_ConAsn_Str PC1\SQLEXPRESS;Integrated
                ' Security=SSPI and SqlConnString Data Source=PC1\SQLEXPRESS;Integrated
                ' Security=SSPI. The text is not trimmed here, unlike in the SQL branch.
                UtilityForms.Master_ConAsn_Str = ServerNamTx.Text + ";Integrated Security=SSPI"
                SqlConnString = "Data Source=" + UtilityForms.Master_ConAsn_Str
                ' Save_DB_ConAs sets Qry_Rsul, which Timer1_Tick needs before it switches panels;
                ' Chck_DB_auth then fills the database list for the next step.
                Save_DB_ConAs()
                Chck_DB_auth()
            ElseIf RB_SQLAuth.Checked Or RB_TCP.Checked Then
                ' The three fields are checked in order, and the first empty one stops the step
                ' with its own message.
                If Len(Trim(DBname.Text)) < 1 Then
                    Procss_Msg = "ادخل اسم لاسترجاع قاعدة البيانات"
                    Beep()
                    Exit Sub
                ElseIf Len(Trim(LoginNamTx.Text)) < 1 Then
                    Procss_Msg = "ادخل اسم اتصال  بقاعدة البيانات"
                    Beep()
                    Exit Sub
                ElseIf Len(Trim(UsrPasswordTx.Text)) < 1 Then
                    Procss_Msg = "ادخل كلمة السر لاتصالك بقاعدة البيانات"
                    Beep()
                    Exit Sub
                ElseIf RB_SQLAuth.Checked Or RB_TCP.Checked Then
                    ' Credentials go into the connection part, which is later saved encrypted
                    ' under core_url/athr.
                    UtilityForms.Master_ConAsn_Str = Trim(ServerNamTx.Text) + ";Persist Security Info=True;User ID=" + Trim(LoginNamTx.Text) + ";Password=" + Trim(UsrPasswordTx.Text)
                End If
                SqlConnString = "Data Source=" + UtilityForms.Master_ConAsn_Str
                ' The same connection part serves both libraries: SqlClient gets Data Source= in
                ' front, and the OLE DB Conn gets a provider prefix plus the database as Initial
                ' Catalog.
                Conn.ConnectionString = "Provider=SQLOLEDB.1;" + UtilityForms.Master_ConAsn_Str + ";Initial Catalog=" + Trim(DBname.Text) + ";"
                ' Opening and closing at once is the connection test; a failure throws, the Catch
                ' stores the message, and nothing below is written.
                Conn.Open()
                Conn.Close()
                ' Same settings that Save_DB_ConAs writes, but the database comes from DBname,
                ' since DbNamCom is not used on this path.
                AppIni.WriteString(UtilityForms.baseReg, UtilityForms.lastserver, Encrypt(Trim(ServerNamTx.Text), ""))
                AppIni.WriteInteger(UtilityForms.baseReg, UtilityForms.winsdo, BoolToInt(RB_WindowsAuth.Checked))
                AppIni.WriteInteger(UtilityForms.baseReg, "TCP/IP", BoolToInt(RB_TCP.Checked))
                AppIni.WriteString(UtilityForms.core_url, UtilityForms.athr, Encrypt(UtilityForms.Master_ConAsn_Str, ""))
                AppIni.WriteString(UtilityForms.core_url, UtilityForms.auth, Trim(DBname.Text))
                AppIni.WriteBoolean(UtilityForms.core_url, UtilityForms.upatch, False)
                Save_Start_Db(Trim(DBname.Text))
                Qry_Rsul = True
                Stat_Prog = True
            End If
        Catch ex As Exception
            Procss_Msg = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Runs on Thrd_Inet for the database step. When the chosen name is not in the list it refuses
    ''' a server database that already has that name, and otherwise restores DataBase.bak from the
    ''' program folder under that name. Unless it stopped early or threw, it then saves through
    ''' Save_DB_ConAs and sets Stat_Prog so Timer1_Tick closes the form.
    ''' </summary>
    Private Sub Reterve_DB()
        Try
            Dim StrName As String = ""
            ' A name that is already an item in db_Com_Box skips the restore and is only saved.
            If Wz_DB_ExStat = -1 Then
                SqlScalar("select name from [sys].databases where name='' ")
                ' This extra restore is gated on Did_done, the copy of Example_CB.
                If CInt(ScalarResult) < 1 And Did_done Then
                    SqlScalar("select TOP 1 name  from [sys].[databases] where name like '%%' ORDER BY (name) ")
                    If ScalarResult <> "" Then StrName = Replace(ScalarResult, "[", "(")
                    Restor_Qry = "Restore Database [] From  Disk='Dev-obp.win_" + My.Application.Info.DirectoryPath + "\.bak' WITH  REPLACE "
                    Restor_Qry = Restor_Qry + ", MOVE N'' TO N'Dev-obp.win_" + My.Application.Info.DirectoryPath + "\" + StrName + ".MDF', MOVE N'" + StrName + "_Log'  TO  N'Dev-obp.win_\_Log.LDF'"
                    SqlExecute(Restor_Qry)
                End If
                ' Single quotes are doubled inside the literal, e.g. O'Hara becomes 'O''Hara'. A
                ' match means the name exists on the server though it was not listed, and the step
                ' stops with a message and without saving.
                SqlScalar("select name from [sys].databases where name='" + Replace(DbNamCom, "'", "''") + "' ")
                If ScalarResult <> "" Then
                    Procss_Msg = "قاعدة البيانات موجوده بالفعل"
                    Exit Sub
                End If
                SqlScalar("select TOP 1 name  from [sys].[databases] where name like '%%' ORDER BY (name) ")
                If ScalarResult <> "" Then StrName = Replace(ScalarResult, "[", "") + Replace(DbNamCom, "'", "''")
                ' Inside the bracketed identifier a ] is doubled instead, so a]b becomes [a]]b].
                ' WITH REPLACE lets the restore overwrite an existing database or files in its
                ' way.
                Restor_Qry = "Restore Database [" + Replace(DbNamCom, "]", "]]") + "] From  Disk='" + My.Application.Info.DirectoryPath + "\DataBase.bak' WITH  REPLACE"
                Restor_Qry = Restor_Qry + ", MOVE N'" + Replace(DbNamCom, "'", "''") + "' TO N'Dev-obp.win_" + My.Application.Info.DirectoryPath + "\" + StrName + ".MDF', MOVE N'" + StrName + "_Log'  TO  N'Dev-obp.win_\_Log.LDF'"
                SqlExecute(Restor_Qry)
            End If
            ' Reached both after a restore and when a listed database was chosen; with Windows
            ' authentication Save_DB_ConAs now takes the name from DbNamCom.
            Save_DB_ConAs()
            Stat_Prog = True
        Catch ex As Exception
            Procss_Msg = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Handles both RB_TCP and RB_SQLAuth, so it runs whenever either is checked or unchecked, and
    ''' it recomputes the state from both buttons rather than from sender. The login fields, the
    ''' database name and the Next caption follow the mode.
    ''' </summary>
    Private Sub CustomMasar_CheckedChanged(sender As Object, e As EventArgs) Handles RB_TCP.CheckedChanged, RB_SQLAuth.CheckedChanged
        Try
            If RB_TCP.Checked Then
                ServerNamLb.Text = "اسم الخادم/ عنوان IP :"
            Else
                ServerNamLb.Text = "اسم الخادم :"
            End If
            If RB_SQLAuth.Checked Or RB_TCP.Checked Then
                LoginNamTx.Enabled = True
                LoginNam.Enabled = True
                UsrPasswordTx.Enabled = True
                PasswordLB.Enabled = True
                DBname.Visible = True
                DBnameL.Visible = True
                ButNext.Text = "اختبار"
            Else
                LoginNamTx.Enabled = False
                LoginNam.Enabled = False
                UsrPasswordTx.Enabled = False
                PasswordLB.Enabled = False
                DBname.Visible = False
                DBnameL.Visible = False
                ButNext.Text = "التالي  =>"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Enables the custom path field, its label and its browse button only while CustomMasar is
    ''' checked.
    ''' </summary>
    Private Sub CustomMasar_CheckedChanged_1(sender As Object, e As EventArgs) Handles CustomMasar.CheckedChanged
        Try
            If CustomMasar.Checked Then
                PatchFile.Enabled = True
                Label6.Enabled = True
                BrosPatch.Enabled = True
            Else
                PatchFile.Enabled = False
                Label6.Enabled = False
                BrosPatch.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Acts on whichever panel is visible: the server panel starts Conect_Server, and the database
    ''' panel validates the name and starts Reterve_DB. Buttons are disabled before each start so a
    ''' second click cannot replace Thrd_Inet while it runs; Timer1_Tick enables them again.
    ''' </summary>
    Private Sub ButNext_Click(sender As Object, e As EventArgs) Handles ButNext.Click
        Try
            Procss_Msg = ""
            If PanelServr.Visible Then
                Thrd_Inet = New Thread(AddressOf Conect_Server)
                Qry_Rsul = False
                But_Next.Enabled = False
                but_Prv.Enabled = False
                Panl_Serv.Enabled = False
                Img_Load.Visible = True
                Thrd_Inet.Start()
                Timer1.Enabled = True
            ElseIf PanelDBNam.Visible Then
                ' Dots are removed and the trimmed result must have at least four characters:
                ' my.db becomes mydb and is accepted, while ab.c becomes abc and is refused.
                db_Com_Box.Text = Replace(db_Com_Box.Text, ".", "")
                If Len(Trim(db_Com_Box.Text)) < 4 Then
                    MsgBox("ادخل اسم لقاعده البيانات", MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
                    db_Com_Box.Focus()
                Else
                    ' DbNamCom, Did_done and Wz_DB_ExStat are read from the controls here, on the
                    ' UI thread, before the worker starts.
                    DbNamCom = db_Com_Box.Text
                    Did_done = Example_CB.Checked
                    Wz_DB_ExStat = db_Com_Box.FindStringExact(db_Com_Box.Text)
                    Thrd_Inet = New Thread(AddressOf Reterve_DB)
                    Qry_Rsul = False
                    but_Prv.Enabled = False
                    But_Next.Enabled = False
                    Thrd_Inet.Start()
                    Timer1.Enabled = True
                End If
            End If
        Catch ex As ThreadStateException
            Procss_Msg = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Back button: from the server panel it returns to the front panel that LocaWinfro left; from
    ''' the database panel it returns to the server panel.
    ''' </summary>
    Private Sub Das_Da_But1(sender As Object, e As EventArgs) Handles ButPrv.Click
        Try

            If PanelServr.Visible Then
                TLayoutP_Home.Visible = False
                TLPanl.Visible = False
                Panel_Fornt.Visible = True
            Else
                PanelServr.Visible = True
                PanelDBNam.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)

        End Try
    End Sub
    ''' <summary>
    ''' Closing the wizard also closes MainAqar, after clearing ViewList and writing 0 under
    ''' winame/wipath.
    ''' </summary>
    Private Sub Dabase_Backup_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            UtilityForms.ViewList = False
            AppIni.WriteInteger(UtilityForms.winame, UtilityForms.wipath, 0)
            MainAqar.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on Thrd_Status. SqlDataSourceEnumerator asks the network for visible SQL Server
    ''' instances and returns a table with ServerName and InstanceName columns, which Timer2_Tick
    ''' reads.
    ''' </summary>
    Private Sub Load_Balcup_Dats()
        Dim dasInstanc As SqlDataSourceEnumerator = SqlDataSourceEnumerator.Instance
        db_NamDta = dasInstanc.GetDataSources()
    End Sub
    Private Sub WizrdCretDB_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            ' Later selecting an entry in ServerNamCB replaces this text through SweRfs_Cmd.
            ServerNamTx.Text = Decrypt(AppIni.GetString(UtilityForms.baseReg, UtilityForms.lastserver, ""), "")
            Exmpl.Text = "مثال  :" + My.Computer.Name + "\"
            RB_WindowsAuth.Checked = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub Choos_Bakindx(sender As Object, e As EventArgs) Handles BrosPatch.Click
        Try
            Dim BrsFoldr As New FolderBrowserDialog()
            ' Cancelling the dialog leaves PatchFile unchanged.
            If BrsFoldr.ShowDialog() = DialogResult.OK Then
                PatchFile.Text = BrsFoldr.SelectedPath
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Keeps the header text matched to the panel that is showing.
    ''' </summary>
    Private Sub Chang_tex(sender As Object, e As EventArgs) Handles PanelServr.VisibleChanged
        Try
            If PanelServr.Visible Then
                Label3.Text = "استرجاع قاعده بيانات"
            Else
                Label3.Text = "اضافه اتصال بقاعده بيانات"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Polls Thrd_Inet on each tick and does nothing until it has stopped. Then, if the step
    ''' succeeded, it closes the form when Stat_Prog is set, or otherwise moves to the database
    ''' panel. In every stopped case it re-enables the controls, stops itself, clears Qry_Rsul and
    ''' shows any Procss_Msg.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try

            ' The shared fields are read only after this check, once the worker has finished
            ' writing them.
            If Thrd_Inet.ThreadState = System.Threading.ThreadState.Stopped Then
                If Qry_Rsul Then
                    If Stat_Prog And RB_WindowsAuth.Checked Then

                        If Wz_DB_ExStat = -1 Then
                            Procss_Msg = "تم اكتشاف قاعده البيانات بنجاح"
                            Me.Close()
                        Else
                            Procss_Msg = "تم استرجاع قاعده البيانات بنجاح"
                            Me.Close()
                        End If
                        Procss_Msg = "تم اكتشاف قاعده البيانات بنجاح"
                        Me.Close()


                    ElseIf Stat_Prog And Not RB_WindowsAuth.Checked Then
                        Procss_Msg = "تم استرجاع قاعده البيانات بنجاح"
                        Me.Close()
                    Else
                        ' Reached when Qry_Rsul is True but Stat_Prog is False, which in this code
                        ' is the Windows-authentication connect step.
                        PanelServr.Visible = False
                        PanelDBNam.Visible = True
                        ButPrv.Visible = True
                    End If
                End If
                but_Prv.Enabled = True
                But_Next.Enabled = True
                Panl_Serv.Enabled = True
                Img_Load.Visible = False
                Timer1.Enabled = False
                Qry_Rsul = False
                If Procss_Msg <> "" Then
                    ' Messages containing the tested word get the OK icon in green; every other
                    ' message gets the error icon in red.
                    If Procss_Msg.Contains("فشل") Then
                        ShowMessage(Procss_Msg, False, False, My.Resources.Msg_Ok, Color.Green)
                    Else
                        ShowMessage(Procss_Msg, False, False, My.Resources.Msg_Err, Color.Red)
                    End If
                End If
            End If
        Catch ex As Exception
            ' If polling throws, the controls are restored and the timer is stopped, so the form
            ' is not left disabled.
            but_Prv.Enabled = True
            But_Next.Enabled = True
            Panl_Serv.Enabled = True
            Img_Load.Visible = False
            Procss_Msg = ex.Message
            Timer1.Enabled = False
        End Try
    End Sub
    ''' <summary>
    ''' Waits for the enumeration thread, then turns each row into a server name for the combo, and
    ''' either selects the first entry or offers outside help when nothing usable was found.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Try
            If Thrd_Status.ThreadState = System.Threading.ThreadState.Stopped Then
                but_Prv.Enabled = True
                But_Next.Enabled = True
                Panl_Serv.Enabled = True
                Img_Load.Visible = False
                Dim regKey As RegistryKey
                For Each row As DataRow In db_NamDta.Rows
                    Dim Serch_Data As String = row("ServerName").ToString
                    ' Each entry is ServerName, or ServerName\InstanceName when the instance is
                    ' not empty, so PC1 with SQLEXPRESS gives PC1\SQLEXPRESS.
                    If row("InstanceName") IsNot Nothing Then
                        If Not row("InstanceName").ToString() = String.Empty Then
                            Serch_Data &= String.Format("\{0}", row("InstanceName"))
                        End If
                    End If
                    ' Entries without this computer's name followed by a backslash get one added
                    ' after the computer name, so a default instance PC1 on computer PC1 becomes
                    ' PC1\, which passes the four-character check in Conect_Server.
                    If Not Serch_Data.Contains(My.Computer.Name + "\") Then Serch_Data = Replace(Serch_Data, My.Computer.Name, My.Computer.Name + "\")
                    ServerNamCB.Items.Add(Serch_Data)
                Next
                ' Flushes pending registry writes before the program key is opened below.
                UtilityForms.RefreshReg()
                Timer2.Enabled = False
                regKey = Registry.CurrentUser.OpenSubKey("Dev-obp.win_")

                ' Or evaluates both sides; either a missing program key or an empty list leads to
                ' the help prompt.
                If regKey Is Nothing Or ServerNamCB.Items.Count < 1 Then

                    DialogMsg.OK_Button.Text = "استعلام من الانترنت"
                    ShowMessage("لم يتم اكتشاف اسم خادم SQL في جهازك " + vbNewLine + "سوف يتم نقلك الى موقع مساعد لاكتشاف خادم SQL في جهازك !", True, False, My.Resources.Msg_Info, Color.Blue)
                    DialogMsg.OK_Button.Text = "اكتشاف"
                    ' The dialog's result decides: OK opens a help page in the default browser,
                    ' and Cancel just leaves.
                    Select Case DialogMsg.DialogResult
                        Case Windows.Forms.DialogResult.OK
                            System.Diagnostics.Process.Start("https://sqlhelp.example/detect")
                        Case Windows.Forms.DialogResult.Cancel
                            Exit Sub
                    End Select
                Else
                    ' Selecting the first entry raises ServerNamCB.TextChanged, so SweRfs_Cmd
                    ' copies it into ServerNamTx.
                    ServerNamCB.SelectedIndex = 0
                End If
            End If
        Catch ex As Exception
            Beep()
            Timer2.Enabled = False
        End Try
    End Sub
    Private Sub WizrdCretDB_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The aliases must be set before the timers or any worker-driven handler use them.
            But_Next = ButNext
            but_Prv = ButPrv
            Img_Load = load_img
            Panl_Serv = PanelServr

            ' Disables the wizard and shows the loading image while enumeration runs; Timer2_Tick
            ' re-enables everything once the thread stops.
            Thrd_Status = New Thread(AddressOf Load_Balcup_Dats)

            But_Next.Enabled = False
            but_Prv.Enabled = False
            Panl_Serv.Enabled = False
            Img_Load.Visible = True
            Thrd_Status.Start()
            Timer2.Enabled = True
        Catch ex As Exception
            Timer2.Enabled = False
            Beep()
        End Try
    End Sub
    ''' <summary>
    ''' Copies the entries already held by ResultList; the server is not queried here.
    ''' </summary>
    Private Sub Chck_DB_auth()
        Try
            ' Runs on Thrd_Inet during the Windows-authentication step; clearing first prevents
            ' duplicate entries when the step is repeated.
            db_Com_Box.Items.Clear()
            For Each rowitm In ResultList.Items
                db_Com_Box.Items.Add(rowitm)
            Next
        Catch ex As Exception
            Procss_Msg = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Keeps ServerNamTx, which Conect_Server reads, matched to the combo.
    ''' </summary>
    Private Sub SweRfs_Cmd(sender As Object, e As EventArgs) Handles ServerNamCB.TextChanged
        Try
            ServerNamTx.Text = ServerNamCB.Text
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub Dasta_Open()
        ' Joins the four BakPath parts with backslashes and then removes every dot, so parts a,
        ' b.c, d and e give a\bc\d\e.
        Dim Pathdelet As String = Replace(UtilityForms.BakPath_1 + "\" + UtilityForms.BakPath_2 + "\" + UtilityForms.BakPath_3 + "\" + UtilityForms.BakPath_4, ".", "")
        Conn.ConnectionString = UtilityForms.Master_OleConStr

        ' Each branch stores RunDml's result text in ResltStrg_Qur, which Get_Info_QureBasDta
        ' compares after WaitForm closes.
        ResltStrg_Qur = ClsExc_Sql.RunDml("Restore Database [" + CStr(UtilityForms.DbNameObj) + "] From  Disk='" + CStr(UtilityForms.DbNameObj), False)

        ' The branch depends on whether IntFn returns more than 0 for a server database named
        ' Pathdelet.
        If ClsExc_Sql.IntFn("select name from [sys].databases where name='" + Pathdelet + "'", False) > 0 Then
            Dim rowIn As DataRow = ClsExc_Sql.RunQuery("SELECT * FROM [sys].databases WHERE(name = '" + CStr(UtilityForms.DbNameObj), False).Rows(0)

            ResltStrg_Qur = ClsExc_Sql.RunDml("Restore Database [" + Pathdelet + "] From  Disk='" + rowIn("File_Location").ToString() + "] From  Disk='" + rowIn("Logical_Name").ToString() + "' TO N'" + rowIn("PhysicalName").ToString() + "', MOVE N'" + Pathdelet + "'", False)
        Else
            ResltStrg_Qur = ClsExc_Sql.RunDml("Restore Database [" + My.Computer.Name.ToString() + "] From  Disk='" + Pathdelet + "' WITH  REPLACE ", False)
        End If
    End Sub
    Private Sub Get_Info_QureBasDta(sender As Object, e As EventArgs) Handles But_Sql_Net.Click
        Try

            ' Works only while CheckBox_Type is checked; otherwise it prompts and stops.
            If Not CheckBox_Type.Checked Then
                ShowMessage("يجب تفعيل اضافه الاتصال اليدوى ", False, False, My.Resources.Msg_Info, Color.Blue)
                Exit Sub
            Else
                ' WaitForm runs Dasta_Open. ResltStrg_Qur must equal "Record(s) Updated" for the success
                ' branch.
                Using pallwain = New WaitForm(AddressOf Dasta_Open)
                    pallwain.ShowDialog(Me)
                End Using

                If ResltStrg_Qur <> "Record(s) Updated" Then
                    MsgBox(ResltStrg_Qur, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
                Else
                    ' On success upatch is set True, and the saved last server and database name
                    ' are overwritten with empty values before the form closes.
                    AppIni.WriteBoolean(UtilityForms.core_url, UtilityForms.upatch, True)
                    AppIni.WriteString(UtilityForms.baseReg, UtilityForms.lastserver, Encrypt(Trim(""), ""))
                    AppIni.WriteString(UtilityForms.core_url, UtilityForms.auth, "")
                    ShowMessage("تم اضافه اتصال بقاعده البيانات بنجاح", False, False, My.Resources.Msg_Ok, Color.DarkGreen)
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub LocaWinfro(sender As Object, e As EventArgs) Handles But_Sql_Local.Click
        Try

            ' Same CheckBox_Type gate; it shows the wizard panels and hides the front panel, which
            ' Das_Da_But1 reverses.
            If Not CheckBox_Type.Checked Then
                ShowMessage("يجب تفعيل اضافه الاتصال اليدوى ", False, False, My.Resources.Msg_Info, Color.Blue)
                Exit Sub
            Else
                TLayoutP_Home.Visible = True
                TLPanl.Visible = True
                Panel_Fornt.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
End Class

''' <summary>
''' The wizard's own settings: the ini sections and keys it keeps the last server and sign-in in
''' (each name's text is the name itself), and the values its steps hand on.
''' </summary>
Module UtilityForms
    Public Const baseReg As String = "baseReg"
    Public Const lastserver As String = "lastserver"
    Public Const winsdo As String = "winsdo"
    Public Const core_url As String = "core_url"
    Public Const athr As String = "athr"
    Public Const auth As String = "auth"
    Public Const upatch As String = "upatch"
    Public Const winame As String = "winame"
    Public Const wipath As String = "wipath"
    ''' <summary>
    ''' Connection part without Data Source= or a provider. Conect_Server builds it, it is prefixed
    ''' for SqlClient and for OLE DB, and it is saved encrypted under core_url/athr.
    ''' </summary>
    Public Master_ConAsn_Str As String = ""
    ''' <summary>
    ''' Used by Dasta_Open as the OLE DB connection string.
    ''' </summary>
    Public Master_OleConStr As String = ""
    ''' <summary>
    ''' DbNameObj and BakPath_1 to BakPath_4 feed the restore text built in Dasta_Open.
    ''' </summary>
    Public DbNameObj As Object = ""
    Public BakPath_1 As String = ""
    Public BakPath_2 As String = ""
    Public BakPath_3 As String = ""
    Public BakPath_4 As String = ""
    ''' <summary>
    ''' Cleared when the wizard closes.
    ''' </summary>
    Public ViewList As Boolean

    ''' <summary>Makes the program's key under HKEY_CURRENT_USER, which Timer2_Tick looks for.</summary>
    Public Sub InitinReg(subKey As String)
        ' An empty subKey gives just the program key; otherwise subKey is appended after a
        ' backslash. CreateSubKey opens the key if it exists, and Close releases the returned
        ' handle.
        Registry.CurrentUser.CreateSubKey("Dev-obp.win_" & If(subKey = "", "", "\" & subKey)).Close()
    End Sub

    ''' <summary>Writes the registry's pending changes out.</summary>
    Public Sub RefreshReg()
        ' Called in Timer2_Tick just before the program key is opened.
        Registry.CurrentUser.Flush()
    End Sub
End Module
