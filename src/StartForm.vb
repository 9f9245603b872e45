' Splash form that, once shown, starts a background thread to read processor and BIOS details
' through WMI into ClsConst, test the database connection, create and seed tables and make
' folders, then records the outcome in LoadMainForm. A timer on the UI thread polls until that
' thread has stopped. It then closes the form on "Done", or shows the error text and offers the
' database wizard or a rebuild and retry of this form. The timer must not read LoadMainForm or the
' ClsConst values before the thread state is Stopped.
Imports System.Threading
Imports System.Management
Imports System.IO


Public NotInheritable Class StartForm
#Disable Warning IDE1006 ' النمط البادئ للاسم
    ''' <summary>
    ''' Worker running ShowDb; Timer1_Tick polls its ThreadState.
    ''' </summary>
    Dim th As Thread
#Enable Warning IDE1006 ' النمط البادئ للاسم
    ''' <summary>
    ''' Empty until ShowDb ends: "Done" on success, otherwise the exception message prefixed with
    ''' "HomeLoader".
    ''' </summary>
    Dim LoadMainForm As String = ""
    ReadOnly Query As New ClssQyery
    Private Sub ShowInfo1()
        On Error Resume Next
        Dim searcher As ManagementObjectSearcher = New ManagementObjectSearcher("select * from Win32_processor")
        ' Each Win32_Processor instance overwrites the same three fields, so the last one returned
        ' wins; with On Error Resume Next a failing property read is skipped and the earlier value
        ' stays.
        For Each queryObj As ManagementObject In searcher.Get()
            ClsConst.MotherBorad = queryObj("UniqueID").ToString()
            ClsConst.ProcessorID = queryObj("ProcessorID").ToString()
            ClsConst.ProcessorName = queryObj("Name").ToString()
        Next
    End Sub
    Private Sub Shoinfo2()
        On Error Resume Next
        Dim searcher1 As ManagementObjectSearcher = New ManagementObjectSearcher("Select * from Win32_BIOS")
        ' Same pattern for Win32_BIOS: the last instance returned sets all four fields.
        For Each queryObj As ManagementObject In searcher1.Get()
            ClsConst.BiosTitle = queryObj("Title").ToString()
            ClsConst.BiosUniqueID = queryObj("UniqueID").ToString()
            ClsConst.BiosName = queryObj("Name").ToString()
            ClsConst.BiosVersion = queryObj("Version").ToString()

        Next
    End Sub

    Private Sub ShowDb()

        ' Runs on the background thread; any exception ends up in LoadMainForm, and Finally closes
        ' Conn either way.
        Try

            ' A nonzero UseServer value selects server mode; 0 or a missing key selects the local
            ' file.
            ClsConst.UseServer = CBool(AppIni.GetInteger("DataBase", "UseServer", 0) <> 0)

            Dim DbPath As String

            If ClsConst.UseServer = False Then
                ' 77 marks local mode and 477 server mode for code that reads ClsConst.ConDb.
                ClsConst.ConDb = 77
                DbPath = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & ClsConst.ReadIniString(AppIni.GetString("DataBase", "IniPath", ""), "") & ";Jet OLEDB:Database Password=" & AppIni.GetString("DataBase", "DbPassword", "<db-password>") & ";"
            Else
                ClsConst.ConDb = 477
                ' dbServer is assigned in StartForm_Shown before this thread starts.
                DbPath = ClsConst.dbServer
            End If

            ShowInfo1()
            Shoinfo2()
            My.Settings("PathDb1") = DbPath
            Conn.ConnectionString = DbPath
            ' Opening and closing only proves the connection string works; a failure jumps to the
            ' Catch.
            Conn.Open()
            Conn.Close()

            ''''======NewTable
            Dim newTable1 As Boolean = False
            ClsConst.Sign = AppIni.GetInteger("Sign", "AqarKey.ini", 0) <> 0

            ' A count below 1 leads to the CREATE TABLE, and newTable1 then triggers the seed
            ' insert.
            If Query.IntFn("select count(ID) from Product", False) < 1 Then
                Query.RunDml("create table Product (ID Integer,Name Memo,RenteYear Integer,SaleYear Integer,RenteYear1 Integer,SaleYear1 Integer, ProductType Integer,StartRent Integer,EndRent Integer,TypeCost Integer, StartCost Integer,WaterBill Integer,EleqBill Integer,Termbill Integer,FixTermBill Integer, NoteID Integer, DoubleSort Integer, MakhazonNoteID Integer,GasBill Integer)", False)
                newTable1 = True
            End If

            If Query.IntFn("select count(ID) from ContarctMnt", False) < 1 Then
                ' The last column's name comes from ClsConst.msg("PrintId", "").
                Query.RunDml("create table ContarctMnt (ID Integer,NumMnt Memo,VladmotabreCost  Integer,OwnerCost  Integer,MaklafeCost  Integer,VladmotabreReteCost  Integer," &
                             "OwnerReteCost  Integer,OwnerSaleCost  Integer, NoteId Integer," & ClsConst.msg("PrintId", "") & " Integer)", False)
                newTable1 = True
            End If

            If newTable1 = True Then
                ' The text from ClsConst.SelectOldData gets ", N" appended, where N is the current
                ' Product row count, so with 0 rows the final selected value is 0.
                Dim ins As String = ClsConst.SelectOldData & " , " & CStr(Query.IntFn("select count(ID) from Product", False)) & " "
                Query.RunDml("insert into Product(ID,Name,RenteYear , SaleYear , RenteYear1 ,  SaleYear1 , ProductType ,  StartRent , EndRent ,  TypeCost ,  StartCost ,  WaterBill ,  EleqBill,  Termbill ,  FixTermBill ," &
                    " NoteID ,  DoubleSort ,  MakhazonNoteID , GasBill )  " & ins & "", False)
            End If

            Dim oldPath As String = My.Application.Info.DirectoryPath
            ' On first run SignPath defaults to a "sign" folder under the application directory;
            ' it is read back into OldInfo further down.
            If AppIni.GetString("SignPath", "AqarKey.ini", "") = "" Then
                AppIni.WriteString("SignPath", "AqarKey.ini", My.Application.Info.DirectoryPath & "\sign")
            End If
            Dim Instr As String = "  ALTER TABLE   Client  ADD Column CleanBill Long"
            ' Splitting on carriage returns lets Instr hold several statements; pieces of 9 or
            ' fewer characters after trimming are skipped.
            Dim sar() As String = Instr.Split(vbCr)
            For Each TMP As String In sar
                If Trim(TMP).Length > 9 Then Query.RunDml(TMP, False)
            Next
            ClsConst.OldInfo = AppIni.GetString("SignPath", "AqarKey.ini", My.Application.Info.DirectoryPath & "\sign")


            ' Creates the wID, sign and scan folders only when they are absent.
            If Not Directory.Exists(oldPath & "\wID") Then Directory.CreateDirectory(oldPath & "\wID")
            If Not Directory.Exists(ClsConst.OldInfo) Then Directory.CreateDirectory(ClsConst.OldInfo)
            If Not Directory.Exists(oldPath & "\scan") Then Directory.CreateDirectory(oldPath & "\scan")

            DialogResult = Windows.Forms.DialogResult.OK
            LoadMainForm = "Done"
        Catch ex As Exception

            LoadMainForm = "HomeLoader   " & ex.Message
        Finally
            Conn.Close()

        End Try
    End Sub

    Private Sub StartForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        Try

            ' Must be set before the thread starts, because ShowDb uses dbServer in server mode.
            ClsConst.dbServer = "Provider=Microsoft.Jet.OLEDB.4.0;Persist Security Info=False;Data Source = ;OLE DB Services=-7"

            ClsConst.ServerConnection.ConnectionString = ClsConst.dbServer
            th = New Thread(AddressOf ShowDb)
            th.Start()
            ' Appending "Item" matches the saved skin to a menu item Name, so the default
            ' "Color_Classic" checks "Color_ClassicItem".
            Dim SkinOFForm As String = AppIni.GetString("Skin", "AqarKey.ini", "Color_Classic") & "Item"
            For Each menuitem As ToolStripMenuItem In MainAqar.Color_.DropDownItems
                If SkinOFForm = menuitem.Name Then menuitem.Checked = True
            Next
            For Each ToolItem As ToolStripLabel In MainAqar.StatusStrip1.Items
                ToolItem.ForeColor = NavFCol
            Next

            Timer1.Enabled = True
        Catch ex As Exception
            Beep()


        End Try

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            ' Every tick returns here until the worker thread has finished.
            If (th.ThreadState = ThreadState.Stopped) Then
            Else
                Exit Sub
            End If
            ClsConst.MsgLogs(AppIni.GetString("MsgLogs", "AqarKey.ini", ""))
            ' Disabling the timer makes the steps below run once.
            Me.Timer1.Enabled = False
            If ClsConst.Sign Then
                ClsConst.TodaySign = ClsConst.CheckDate(True)
                ClsConst.ExpiredSign = ClsConst.CheckDateExpired(True)
                ' When the stored sign date is earlier than today, today's date is written to
                ' lastDateUse with English digits and no slashes, passed through ClsConst.msg, and
                ' the sign date is read again.
                If DateDiff("d", ClsConst.TodaySign, Today) > 0 Then

                    AppIni.WriteString("lastDateUse", "AqarKey.ini", ClsConst.msg(Replace(ClsConst.ToEnglish(Today.ToString, "en"), "/", ""), "-1"))
                    ClsConst.TodaySign = ClsConst.CheckDate(True)
                End If

            End If

            If LoadMainForm = "Done" Then
                Close()
            Else
                MainAqar.MHom.PerformClick()
                ImgLoding.Visible = False
                ' The buttons are relabelled for a yes/no question and restored after the answer.
                DialogMsg.OK_Button.Text = "نعم "
                DialogMsg.NO_Button.Text = "لا "
                ShowMessage(LoadMainForm, False, True, My.Resources.Resources.ErrorImage, Color.Red)

                Select Case DialogMsg.DialogResult()
                    ' OK sets this form's result to No and opens WizrdCretDB; No rebuilds the form
                    ' and retries the whole load.
                    Case Windows.Forms.DialogResult.OK
                        Me.DialogResult = Windows.Forms.DialogResult.No
                        WizrdCretDB.ShowDialog()
                    Case Windows.Forms.DialogResult.No
                        ClrForm()

                End Select
                DialogMsg.OK_Button.Text = "موافق "
                DialogMsg.NO_Button.Text = "رفض "
            End If
        Catch ex As Threading.ThreadStateException
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Disposes the controls and timer, rebuilds them with InitializeComponent, and calls
    ''' StartForm_Shown again to start a fresh thread and timer.
    ''' </summary>
    Private Sub ClrForm()
        For i As Integer = 0 To Me.Controls.Count - 1
            Me.Controls.Item(i).Dispose()
        Next
        Me.Controls.Clear()
        Me.Timer1.Dispose()
        InitializeComponent()
        StartForm_Shown(Me, Nothing)
    End Sub

End Class
