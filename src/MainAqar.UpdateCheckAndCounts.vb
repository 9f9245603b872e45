' Checks a server table for a newer program version, offers to start an updater, and records this
' installation's path and version in a server table on a background thread. StartUpdateCheck reads
' the AqarUpdate row, fills the shared AqarServ, MsdQ and LastChe fields, compares versions, then
' starts the thread running CheckUpdataProgram. The manual check runs LoadUpdateInfo under a
' WaitForm and then does the same comparison on those same fields. The remaining handlers open
' unit lists or set a report query's text on FrmRepV before calling ShowReport.
Imports System.Threading

Partial Public Class MainAqar
    Inherits System.Windows.Forms.Form

    Dim QClass As New ClssQyery
    Private ReadOnly QClassNet As New ClssQyery_Net

    Dim Tread As Thread
    Dim AqarServ As String
    Dim NewPath As String
    ''' <summary>
    ''' Row of aqarmd matching this installation's path, set only when CheckUpdataProgram finds one;
    ''' its Notes column is read afterwards.
    ''' </summary>
    Dim AqarDr As DataRow

    Dim DrAqar As DataTable
    Dim FirstUp As String
    Dim LastChe As String
    Dim MsdQ As String


    ''' <summary>
    ''' Runs on the thread started by StartUpdateCheck, so any exception is swallowed and the check
    ''' ends without telling the user.
    ''' </summary>
    Private Sub CheckUpdataProgram()

        Try
            ' The key combines log file, database number, data folder and data file, with every
            ' "..\" removed, so relative-path prefixes don't produce separate entries.
            NewPath = Replace(SqlLogFile & "_" & CintDataBase & "_" & DataFolder & "_" & DataFile, "..\", "")

            Dim PathText As String = SqlText(NewPath)

            DrAqar = QClassNet.RunQuery("select * from aqarmd where namepath ='" & PathText & "'", False)
            Dim Msg As String
            If DrAqar.Rows.Count > 0 Then
                AqarDr = DrAqar.Rows(0)
                ' A known installation gets its LastVer set to the running assembly version, and
                ' its LastId and Prog values go to SetServerInfo.
                QClassNet.RunDml("update aqarmd set LastVer='" & SqlText(My.Application.Info.Version.ToString()) & "'  where namepath ='" & PathText & "'", False)
                SetServerInfo(AqarDr("LastId").ToString(), AqarDr("Prog").ToString())
                AppIni.WriteString("Setting", "LastCu", AqarDr("Maiuser").ToString())
            Else
                ' Asks the server for a positive LastId under the same path. If there is one, a
                ' row is added that copies Own, Ver and LastId from the local aqarmd row whose id
                ' is ProjectCat. If not, a row is added with the machine name and zero counters.
                If QClassNet.IntFn("select LastId from aqarmd where NamePath ='" & PathText & "'", False) > 0 Then
                    Dim LastI As DataRow = QClass.RunQuery("select * from aqarmd where id =" & CStr(ProjectCat), False).Rows(0)
                    QClassNet.RunDml("insert into aqarmd ( NamePath,Own,Ver,LastId,Maiuser) values ('" & PathText & "','" & SqlText(LastI("Own").ToString()) & "','" & SqlText(LastI("Ver").ToString()) & "'," & LastI("LastId").ToString() & ",'" & PathText & "')", False)
                Else
                    QClassNet.RunDml("insert into aqarmd ( Own,LastId,Prog,NamePath) values ('" & SqlText(My.Computer.Name.ToString()) & "',0 ,0,'" & PathText & "')", False)
                End If
            End If
            ' Notes are shown only when longer than five characters.
            Msg = AqarDr("Notes").ToString()

            If Msg.Length > 5 Then ShowMessage(Msg, False, False, My.Resources.Alert, Color.Blue)

        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Doubles single quotes so a value can sit inside a quoted SQL literal, e.g. ab'c becomes
    ''' ab''c.
    ''' </summary>
    Private Shared Function SqlText(value As String) As String
        Return Replace(value, "'", "''")
    End Function


    Private Sub StartUpdateCheck()
        ' With Resume Next, a failing statement is skipped. An empty AqarUpdate table leaves Row
        ' as Nothing and the dependent lines do nothing, but the registration thread below still
        ' starts.
        On Error Resume Next
        ' A missing ChkUpdate key defaults to 1, so the check is on unless the setting is 0.
        If AppIni.GetInteger("Setting", "ChkUpdate", 1) <> 0 Then
            Dim Row As DataRow = QClassNet.RunQuery("select * from AqarUpdate", False).Rows(0)
            AqarServ = Row("Ver").ToString()
            MsdQ = Replace(AqarServ, ".", "")
            AppIni.WriteString("Setting", "UpdDate", Row("UpdDate").ToString())
            If Row("Notes").ToString().Length > 3 Then
                LastChe = Row("Notes").ToString() & vbCrLf
            End If
            LastChe = "يوجد إصدار جديد " & AqarServ & vbCrLf & LastChe & "هل تريد التحديث الآن؟"
            ' Versions with three digits or fewer after removing dots are ignored. For example,
            ' "1.2" gives "12" and no prompt appears.
            If MsdQ.Length > 3 Then
                If ToInt(VersionDev, 0) < ToInt(MsdQ, 0) Then
                    ShowMessage(LastChe, False, True, My.Resources.Alert, Color.Blue)
                    ' The updater starts only when DialogMsg was closed with OK after the prompt.
                    If My.Forms.DialogMsg.DialogResult = DialogResult.OK Then
                        Process.Start(My.Application.Info.DirectoryPath & "\NW\UpdateQAqarelec.exe")
                    End If
                End If
            End If
        End If
        Tread = New Thread(AddressOf CheckUpdataProgram)
        Tread.Start()
    End Sub


    Private Sub Clk2ShwTreVue(sender As Object, e As EventArgs) Handles FileLb.Click
        My.Forms.TreeViw.ShowDialog()

    End Sub


    ''' <summary>
    ''' Run by the WaitForm in PrecheTheUpdate. LastChe is cleared first so notes from an earlier
    ''' check aren't repeated. If the query fails, AqarServ and MsdQ keep their previous values.
    ''' </summary>
    Private Sub LoadUpdateInfo()
        On Error Resume Next
        LastChe = ""
        Dim Row As DataRow = QClassNet.RunQuery("select * from AqarUpdate", False).Rows(0)
        AqarServ = Row("Ver").ToString()
        MsdQ = Replace(AqarServ, ".", "")
        AppIni.WriteString("Setting", "UpdDate", Row("UpdDate").ToString())
        If Row("Notes").ToString().Length > 3 Then
            LastChe = Row("Notes").ToString() & vbCrLf
        End If
        LastChe = "يوجد إصدار جديد " & AqarServ & vbCrLf & LastChe & "هل تريد التحديث الآن؟"
    End Sub


    Private Sub PrecheTheUpdate(sender As Object, e As EventArgs) Handles chekupdat.Click
        Try

            Using Wait As New WaitForm(AddressOf LoadUpdateInfo)
                Wait.ShowDialog(Me)
            End Using

            ' If MsdQ was never assigned, reading Length throws and the catch below shows the
            ' message. A short version string shows nothing at all.
            If MsdQ.Length > 3 Then


                If ToInt(VersionDev, 0) < ToInt(MsdQ, 0) Then
                    ShowMessage(LastChe, False, True, My.Resources.Alert, Color.Blue)
                    If My.Forms.DialogMsg.DialogResult = DialogResult.OK Then
                        Process.Start(My.Application.Info.DirectoryPath & "\NW\UpdateQAqarelec.exe")
                    End If
                Else
                    ' Reached when the local version is equal to or newer than the server's.
                    ShowMessage("هذا البرنامج  مطابق للاحدث", False, False, My.Resources.Alert, Color.Blue)
                End If


            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, Me.Text)

        End Try



    End Sub


    ''' <summary>
    ''' Each of the three unit buttons passes its own fixed code to OpenUnits.
    ''' </summary>
    Private Sub AaeShqqat(sender As Object, e As EventArgs) Handles RB_MosafatShaqq.Click
        OpenUnits(2914)
    End Sub

    Private Sub AaeGrofat(sender As Object, e As EventArgs) Handles RB_MosafatGrf.Click
        OpenUnits(2880)
    End Sub

    Private Sub AaeMhlat(sender As Object, e As EventArgs) Handles RB_MosafatMahlat.Click
        OpenUnits(2690)
    End Sub

    Private Sub AaeMard(sender As Object, e As EventArgs) Handles RB_MosafatMard.Click
        Try

            ' Sets state to True on every sal1 row of the current project before the report. The
            ' report itself runs only if the CustBros form's DialogResult is OK.
            ExecuteSaved("update sal1 set state = 'True'  where custompropertycat=" & CStr(ProjectCat), "نجاح الاضافة ", 2)
            If My.Forms.CustBros.DialogResult = DialogResult.OK Then
                My.Forms.FrmRepV.ReportTA.SelectCommand.CommandText = "select distinct property1 FROM Aqarmas WHERE Custompropertycat  =" & CStr(ProjectName)

                ' The Mrakez rows are cleared first so the Fill doesn't append to rows left from
                ' an earlier run.
                My.Forms.FrmRepV.AqareDS.Mrakez.Rows.Clear()
                My.Forms.FrmRepV.ReportTA.SelectCommand.Connection = Conn
                My.Forms.FrmRepV.ReportBS.DataMember = "Mrakez"
                My.Forms.FrmRepV.ReportTA.Fill(My.Forms.FrmRepV.AqareDS.Mrakez)
                ' Selects today's unsold entries (state 0) for the current project whose
                ' pub_Developer equals today's formatted date. The like '%%' term lets any
                ' non-null SUBName through.
                My.Forms.FrmRepV.ComTA.SelectCommand.CommandText = "SELECT aqarmas.pub_Developer,aqarmas.Custompropertycat,Aqaresales.PlanProp, aqarmas.AqarType,Aqaresales.*, Aqarmas.AqarName As Pr1,Aqarmas.UNITPROJECT Mrc FROM Aqaresales INNER JOIN (Aqarmas INNER JOIN Aqarsub ON Aqarmas.AqarSubId = Aqarsub.SUBID) ON Aqaresales.AqardDiff =Aqarmas.id WHERE ((Aqaresales.startdate) = #" & Now.ToString(DateFmt) & "#) AND aqarmas.pub_Developer= '" & FormatDate(Now, DateFmt) & "' AND ((Aqaresales.state)=0 and aqarsub.SUBName like '%%')  AND (aqarmas.Custompropertycat)=" & CStr(ProjectCat)

                ShowReport("مبيعـات ", CStr(ProjectName), "Mard", "RepMard.rdlc", "مبيعـات لكل مشروع خلال اليوم" & CStr(ProjectName), My.Forms.FrmRepV.AqareDS.Mard, "dsAqare_dataset", True, "", Nothing)

            End If
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub
    Private Sub AaeVilla(sender As Object, e As EventArgs) Handles RB_MosafatVill.Click
        Try

            ' Same daily sales query as the Mard report, limited to AqarType 1, filling the Vailge
            ' table.
            My.Forms.FrmRepV.ComTA.SelectCommand.CommandText = "SELECT aqarmas.pub_Developer,aqarmas.Custompropertycat,Aqaresales.PlanProp, aqarmas.AqarType,Aqaresales.*, Aqarmas.AqarName As Pr1,Aqarmas.UNITPROJECT Mrc FROM Aqaresales INNER JOIN (Aqarmas INNER JOIN Aqarsub ON Aqarmas.AqarSubId = Aqarsub.SUBID) ON Aqaresales.AqardDiff =Aqarmas.id WHERE ((Aqaresales.startdate) = #" & Now.ToString(DateFmt) & "#) AND aqarmas.pub_Developer= '" & FormatDate(Now, DateFmt) & "' AND ((Aqaresales.state)=0 and aqarsub.SUBName like '%%') And aqarmas.AqarType=1 AND (aqarmas.Custompropertycat)=" & CStr(ProjectCat)

            ShowReport("مبيعـات", "0", "Vailge", "RepVilla.rdlc", "مبيعـات لكل مشروع خلال اليوم" & CStr(ProjectName), My.Forms.FrmRepV.AqareDS.Vailge, "dsAqare_dataset", True, "", Nothing)
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub


    Private Sub AaeWarsh(sender As Object, e As EventArgs) Handles RB_MosafatWrsh.Click
        Try

            ' Same daily sales query limited to AqarType 0, filling the Warsh table. Errors go to
            ' ShowReportError, as in the other report handlers.
            My.Forms.FrmRepV.ComTA.SelectCommand.CommandText = "SELECT aqarmas.pub_Developer,aqarmas.Custompropertycat,Aqaresales.PlanProp, aqarmas.AqarType,Aqaresales.*, Aqarmas.AqarName As Pr1,Aqarmas.UNITPROJECT Mrc FROM Aqaresales INNER JOIN (Aqarmas INNER JOIN Aqarsub ON Aqarmas.AqarSubId = Aqarsub.SUBID) ON Aqaresales.AqardDiff =Aqarmas.id WHERE ((Aqaresales.startdate) = #" & Now.ToString(DateFmt) & "#) AND aqarmas.pub_Developer= '" & FormatDate(Now, DateFmt) & "' AND ((Aqaresales.state)=0 and aqarsub.SUBName like '%%') AND aqarmas.AqarType=0 AND (aqarmas.Custompropertycat)=" & CStr(ProjectCat)

            ShowReport("مبيعـات", "0", "Warsh", "RepWarsh.rdlc", "مبيعـات لكل مشروع خلال اليوم" & CStr(ProjectName), My.Forms.FrmRepV.AqareDS.Warsh, "dsAqare_dataset", True, "", Nothing)
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub

End Class
