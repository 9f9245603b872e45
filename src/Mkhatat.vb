''' <summary>
''' A data-entry form for Mkhatat records that belong to the logged-in user, bound through FormBS to
''' AqareDS.Mkhatat, which LoadData fills. SetEditMode switches the form between a view state and an
''' edit state, and it enables toolbar buttons only for the permission tokens found in
''' SettForm.SignAqar. New and Edit enter the edit state. Save inserts a stub row when the record
''' has no ID, then writes every field with one UPDATE by ID. Exit either cancels the pending edit
''' or closes the form. Updating is shared with the save check, and the saved row-count setting
''' limits how many records LoadData loads.
''' </summary>
Public Class Mkhatat
    ReadOnly QR As New ClssQyery
    ''' <summary>
    ''' Empty for a new record, or the code the record had when Edit was pressed; BSav_Click runs
    ''' the duplicate-code check only when the code differs from this value.
    ''' </summary>
    Dim Updating As String = ""
    ''' <summary>
    ''' SqlCmd keeps the result text of the last statement or an exception message; BDlt_Click's
    ''' Finally block decides from it whether to show a message.
    ''' </summary>
    Dim StrSql, SqlCmd As String
    ''' <summary>
    ''' Maps keys to toolbar and navigator buttons through PerformClick, so a button that is
    ''' disabled by permission or by the current view/edit state raises no Click from its shortcut
    ''' either.
    ''' </summary>
    Private Sub FrmKwd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Any error raised while a triggered handler runs is ignored, so a shortcut never surfaces
        ' an exception from here.
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                ' Suppressing the key stops Enter from reaching the focused control, and the Tab
                ' that follows moves focus to the next field.
                e.SuppressKeyPress = True
                SendKeys.Send("{Tab}")
            Case Keys.F2
                BNew.PerformClick()
            Case Keys.F3
                BEdt.PerformClick()
            Case Keys.F5
                BSav.PerformClick()
            Case Keys.F7
                BFind.PerformClick()
            Case Keys.F8
                BDelt.PerformClick()
            Case Keys.F9
                BImag.PerformClick()
            Case Keys.F11
                BPrnt.PerformClick()
            Case Keys.Escape
                BExt.PerformClick()
            Case Keys.Left
                MovNxt.PerformClick()
            Case Keys.Up
                MovLast.PerformClick()
            Case Keys.Right
                Movprv.PerformClick()
            Case Keys.Down
                MovFrst.PerformClick()
        End Select
    End Sub
    ''' <summary>
    ''' Call with (True, False) for browsing and (False, True) for editing. A button whose
    ''' permission token is missing is left as it was, and Load disables all of them first, so such
    ''' buttons stay off.
    ''' </summary>
    Private Sub SetEditMode(ByVal ViewMode As Boolean, ByVal EditMode As Boolean)
        Try
            If Not SettForm.SignAqar.Contains("MKHATAT_OPEN") Then Me.Close()
            If SettForm.SignAqar.Contains("MKHATAT_NEW") Then
                BNew.Enabled = ViewMode
            End If
            If SettForm.SignAqar.Contains("MKHATAT_EDIT") Then
                BEdt.Enabled = ViewMode
            End If
            If SettForm.SignAqar.Contains("MKHATAT_DELETE") Then
                BDelt.Enabled = ViewMode
            End If
            If SettForm.SignAqar.Contains("MKHATAT_FIND") Then
                BFind.Enabled = ViewMode : Tnql.Enabled = ViewMode
            End If
            If SettForm.SignAqar.Contains("MKHATAT_ATTACH") Then
                BImag.Enabled = ViewMode
            End If
            If SettForm.SignAqar.Contains("MKHATAT_PRINT") Then
                BPrnt.Enabled = ViewMode
            End If
            ' Save follows only EditMode, because the New and Edit tokens already decide whether
            ' edit mode can be reached.
            BSav.Enabled = EditMode
            LoctionTx.ReadOnly = ViewMode : ShmalTolTx.ReadOnly = ViewMode : GnobTolTx.ReadOnly = ViewMode : ShrqTolTx.ReadOnly = ViewMode : GrbTolTx.ReadOnly = ViewMode
            MesahTx.ReadOnly = ViewMode : MkhtatNoTx.ReadOnly = ViewMode : NamArTx.ReadOnly = ViewMode : AdresATx.ReadOnly = ViewMode
            CountryCb.Enabled = EditMode : CityCb.Enabled = EditMode
            LoctionTx.ReadOnly = ViewMode : NotsTx.ReadOnly = ViewMode
            ' Cleared here, so BtAdd_Click and BKshf_Click set their caption after calling this
            ' method.
            Add_New.Text = ""
            ' Btx_Click compares BExt's caption with the edit-state text set here to choose
            ' between cancel and close.
            If BSav.Enabled = True Then
                BExt.Text = "إلـغــاء"
            Else
                BExt.Text = "خـــروج"
            End If
            ' The city is saved first, because changing the filter can drop the selected row from
            ' the combo's list; assigning it back afterwards restores the bound city when that
            ' city is still listed.
            Dim CiTyVl As Integer = CInt(CityCb.SelectedValue)
            If ViewMode Then
                ' In view mode the filter is cleared, so a record's city shows whatever its
                ' country. In edit mode only cities of the chosen country are listed: country 3
                ' gives Country_Kod='3'.
                CitiesBS.Filter = ""
            Else
                CitiesBS.Filter = "Country_Kod='" & ToInt(CStr(CountryCb.SelectedValue), 0) & "'"
            End If
            CityCb.SelectedValue = CiTyVl
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Starts a new record and proposes a code one higher than the user's highest existing code.
    ''' </summary>
    Private Sub BtAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BNew.Click
        Try
            ' The maximum is read as text, so a code may carry non-digit characters around its
            ' number.
            Dim MaxIDWh As String = QR.TxtFn("SELECT MAX(Mkhatat_Kod) FROM Mkhatat WHERE Mkhatat_upuid ='" & DataModule.LoginUserNo & "'", False)
            ' AddNew adds a blank bound row; BSav_Click later chooses insert or update from IDTx,
            ' which follows this row.
            FormBS.AddNew()
            Updating = ""
            NamArTx.Focus()
            SetEditMode(False, True)
            Add_New.Text = "جديد"
            ' If the maximum is "K12" and ExtractNumber yields "12", then 12+1 replaces "12" and
            ' the result is "K13".
            MkhtatNoTx.Text = Replace(MaxIDWh, ExtractNumber(MaxIDWh), ToInt(ExtractNumber(MaxIDWh), 0) + 1)
        Catch
            ' Any exception in the block leaves the proposed code as 1.
            MkhtatNoTx.Text = 1
        End Try

    End Sub
    Private Sub BKshf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BEdt.Click
        Try
            ' Remembering the current code lets an unchanged code skip the duplicate check on
            ' save.
            Updating = MkhtatNoTx.Text
            SetEditMode(False, True)
            Add_New.Text = "تحديث"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub Btx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BExt.Click
        Try
            If BExt.Text = "إلـغــاء" Then
                ' CancelEdit discards the pending AddNew row or the field edits. If that leaves no
                ' rows at all, the form closes.
                FormBS.CancelEdit()
                SetEditMode(True, False)
                If FormBS.Count = 0 Then Me.Close()
            Else : Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub
    Private Sub BSav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSav.Click
        Try
            ' Validates, checks for a duplicate code, inserts a stub row if needed, then writes
            ' all fields with one UPDATE.
            SqlCmd = "OK"
            If MkhtatNoTx.Text.Length < 1 Then
                ShowMessage("لم يتم إدخال رقم العقــد", False, False, My.Resources.Resource.alrt, Color.Blue)
                MkhtatNoTx.Focus()
                Exit Sub
            End If
            ' The owner name needs at least 4 characters, so "abc" is rejected.
            If NamArTx.Text.Length < 4 Then
                ShowMessage("ادخل اسم المـالك", False, False, My.Resources.Resource.alrt, Color.Blue)
                NamArTx.Focus()
                Exit Sub
            End If
            ' For a new record Updating is empty, so any non-empty code is checked. During an
            ' edit, the check runs only if the code was changed.
            If MkhtatNoTx.Text <> Updating Then
                ' The lookup covers only the current user's records, so two users may use the same
                ' code.
                If QR.IntFn("SELECT [Mkhatat_Kod] FROM Mkhatat WHERE [Mkhatat_Kod]='" & SqlStr(MkhtatNoTx.Text) & "' AND [Mkhatat_upuid]=" & DataModule.LoginUserNo, False) >= 1 Then
                    ShowMessage("هذا العقد موجود بالفعل", False, False, My.Resources.Resource.alrt, Color.Blue)
                    Exit Sub
                End If
            End If
            ' A record whose ID is below 1 has not been stored yet. A stub row carrying user and
            ' code is inserted first, so new and edited records share the UPDATE below.
            If ToInt(IDTx.Text, 0) < 1 Then
                SqlCmd = QR.RunDml("INSERT INTO Mkhatat ([Khatat_Nw1]
                    ,[Mkhatat_upuid]
                    ,[Mkhatat_Kod])VALUES     ('" & ToInt(DataModule.LoginUserNo, 0) & "'
                    ,'" & ToInt(DataModule.LoginUserNo, 0) & "'
                    ,'" & SqlStr(MkhtatNoTx.Text) & "')", False)
                ' Stops before the UPDATE whenever the insert result differs from the success
                ' text.
                If SqlCmd <> "Record(s) Updated" Then Exit Sub
                ' Codes are unique per user after the check above, so the highest ID for this user
                ' and code is the row just inserted.
                IDTx.Text = QR.IntFn("SELECT MAX([ID]) FROM Mkhatat WHERE [Khatat_Nw1]='" & ToInt(DataModule.LoginUserNo, 0) & "' AND [Mkhatat_Kod]='" & SqlStr(MkhtatNoTx.Text) & "'", False)
            End If
            ' Numbers go through ToDbl/ToInt and text goes through SqlStr, so each value stays
            ' inside its quoted literal.
            StrSql = "UPDATE Mkhatat SET " _
                & "[Khatat_Nw1]='" & ToInt(DataModule.LoginUserNo, 0) & "', " _
                & "[Mkhatat_upuid]='" & ToInt(DataModule.LoginUserNo, 0) & "', " _
                & "[Mkhatat_Kod]='" & SqlStr(MkhtatNoTx.Text) & "', " _
                & "[ownerName]='" & SqlStr(NamArTx.Text) & "', " _
                & "[Mkhatat_Shmal_vl]='" & ToDbl(ShmalTolTx.Text) & "', " _
                & "[Mkhatat_Jnob_vl]='" & ToDbl(GnobTolTx.Text) & "', " _
                & "[Mkhatat_Shrq_vl]='" & ToDbl(ShrqTolTx.Text) & "', " _
                & "[Mkhatat_Grb_vl]='" & ToDbl(GrbTolTx.Text) & "', " _
                & "[Mkhatat_inc6h1Kod]='" & ToDbl(MesahTx.Text) & "', " _
                & "[Bldd_LL2]='" & SqlStr(LoctionTx.Text) & "', " _
                & "[Mkhatat_nts]='" & SqlStr(NotsTx.Text) & "', " _
                & "[Mkhatat_Adresat]='" & SqlStr(AdresATx.Text) & "', " _
                & "[localnam_c2]='" & ToInt(CStr(CountryCb.SelectedValue), 0) & "', " _
                & "[localnam_b2]='" & ToInt(CStr(CityCb.SelectedValue), 0) & "' " _
                & "WHERE [ID] = " & ToInt(IDTx.Text, 0)
            SqlCmd = QR.RunDml(StrSql, False)
            ' Only on the success text does the form return to view mode and commit the bound row
            ' with EndEdit; otherwise the result text is shown and edit mode stays on.
            If SqlCmd = "Record(s) Updated" Then
                SetEditMode(True, False)
                FormBS.EndEdit()
            Else
                MsgBox(SqlCmd, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BFnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BFind.Click
        Try
            ' Acts only while the button shows its search caption.
            If BFind.Text = "بحث(F7)" Then
                ' The browse query becomes, for user 7, SELECT ID, Mkhatat_Kod, Mkhatat_Kod FROM
                ' Mkhatat WHERE Mkhatat_upuid=7.
                ShowFind("Mkhatat WHERE Mkhatat_upuid=" & DataModule.LoginUserNo, "Mkhatat_Kod", "Mkhatat_Kod")
                If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                    ' Find searches only the rows LoadData loaded, so a record outside the current
                    ' TOP limit is not found and gives -1.
                    Dim RRHMA As Integer = FormBS.Find("ID", SelectedCustId)
                    FormBS.Position = RRHMA
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Also covers the case where ActiveControl is Nothing.
        On Error Resume Next
        Select Case Me.ActiveControl.Name
            ' The side lengths and the area box pass "." to DigitsOnly as an extra allowed
            ' character.
            Case "ShmalTolTx", "GnobTolTx", "ShrqTolTx", "GrbTolTx", "MesahTx"
                DigitsOnly(e, ".")
            Case Else : Exit Sub
        End Select
    End Sub
    Private Sub BDlt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BDelt.Click
        Try
            ' Preset to the success text, so declining the confirmation shows no message in
            ' Finally.
            SqlCmd = "Record(s) Updated"
            ShowMessage("تأكيد مسح العقد صاحب: " & NamArTx.Text, False, True, My.Resources.Resource.Hlp, Color.Red)
            If DialogMsg.DialogResult = Windows.Forms.DialogResult.OK Then
                ' The database row is deleted before anything else. Any other result ends the
                ' handler, and Finally shows that result.
                SqlCmd = QR.RunDml("DELETE FROM Mkhatat WHERE [ID] = " & ToInt(IDTx.Text, 0), False)
                If SqlCmd <> "Record(s) Updated" Then Exit Sub
                ' Writes a log row whose last value joins code, owner, country, city, address,
                ' location and notes with commas.
                SqlCmd = QR.RunDml("INSERT INTO userActivity ([nem_do_3]
                    ,[nem_do_4]
                    ,[Date_do]
                    ,[Name_Form_do]
                    ,[ckqyRtbaEjar]
                    ,[Katag])VALUES     ('" & DataModule.LoginUserNo & "'
                    ,'" & BranchID & "'
                    ,'" & ToInt(IDTx.Text, 0) & "'
                    ,'" & Now & "'
                    ,'" & Me.Text & "'
                    ,'" & SqlStr(MkhtatNoTx.Text) & "," & SqlStr(NamArTx.Text) & "," & SqlStr(CountryCb.Text) & "," & SqlStr(CityCb.Text) & "," & SqlStr(AdresATx.Text) & "," & SqlStr(LoctionTx.Text) & "," & SqlStr(NotsTx.Text) & "')", False)
                ' Removes only the local bound row; the database delete already succeeded.
                FormBS.RemoveCurrent()
                ' If no record is left, the form goes straight into creating a new one.
                If FormBS.Count = 0 Then BNew.PerformClick()
            End If
        Catch ex As Exception
            SqlCmd = ex.Message
        Finally
            ' Shows any non-success result, including exception text caught above.
            If SqlCmd <> "Record(s) Updated" Then MsgBox(SqlCmd, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BPrnt.Click
        Try
            Dim MwqEjar As String = ""
            ' The report query is rebuilt on every print and adds two print-date columns, from
            ' Now.ToString(DateFmt) and FormatDate, ahead of all of the user's records.
            FrmRepV.ReportTA.SelectCommand.CommandText = "SELECT '" & Now.ToString(DateFmt) & "' AS PrintDate, '" _
            & FormatDate(Now, DateFmt) & "' AS PrintDateH, * FROM Mkhatat WHERE Mkhatat_upuid = " & DataModule.LoginUserNo
            MwqEjar = "Include Mkhatat_Kod = " & DataModule.LoginUserNo
            ShowReport("عـقود التأجير", CStr(0), "Mkhatat", "RptMkhatat", MwqEjar, FrmRepV.AqareDS.Mkhatat, "FrmReports", True, "", Nothing)
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub
    Private Sub BLoction1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BLoction1.Click
        OpenMap(AdresATx, CityCb, CountryCb)
    End Sub
    Private Sub BLoction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BLoction.Click
        SelectMapLocation(LoctionTx)
    End Sub
    ''' <summary>
    ''' The entry with value -1 opens the Countries form. Afterwards the combo takes the row that
    ''' was current in that form.
    ''' </summary>
    Private Sub CntryCb_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CountryCb.SelectionChangeCommitted
        Try
            Dim FmKwd As New Countries
            If CountryCb.SelectedValue = -1 Then
                FmKwd.ShowDialog()
                ' Cleared first so that Fill reloads the table from empty, including any country
                ' just added.
                AqareDS.Countries.Rows.Clear()
                CountriesTA.Fill(AqareDS.Countries)
                CountryCb.SelectedValue = FmKwd.LstBx.Item("ID", FmKwd.FormBS.Position).Value
            End If
            ' Country 4 limits the city list with Country_Kod='4'.
            CitiesBS.Filter = "Country_Kod='" & CountryCb.SelectedValue & "'"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub CityCb_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CityCb.SelectionChangeCommitted
        Try
            Dim FmKwd As New Cities
            If CityCb.SelectedValue = -1 Then
                ' The Cities form opens already limited to the selected country.
                FmKwd.FormBS.Filter = "Country_Kod=" & CountryCb.SelectedValue
                FmKwd.ShowDialog()
                AqareDS.Cities.Rows.Clear()
                CitiesTA.Fill(AqareDS.Cities)
                CityCb.SelectedValue = FmKwd.LstBx.Item("ID", FmKwd.FormBS.Position).Value
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Lookup tables are filled before the records so the combos can show the bound country and
    ''' city values.
    ''' </summary>
    Private Sub FrmKwd1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CountriesTA.SelectCommand.Connection = Conn
            CitiesTA.SelectCommand.Connection = Conn
            CitiesTA.SelectCommand.CommandText = "SELECT ID, namC, namB, Country_Kod FROM Cities ORDER BY namC, namB"
            CountriesTA.SelectCommand.CommandText = "SELECT ID, namC, Country_Kod FROM Countries ORDER BY namC"
            CountriesTA.Fill(AqareDS.Countries)
            CitiesTA.Fill(AqareDS.Cities)
            ' Every button starts disabled; SetEditMode then enables only those with permission
            ' tokens.
            BNew.Enabled = False : BEdt.Enabled = False : BDelt.Enabled = False : BFind.Enabled = False : Tnql.Enabled = False : BImag.Enabled = False : BPrnt.Enabled = False
            ViowRowLbl.Text = PrintValue("Mkhatat")
            Call LoadData()
            SetEditMode(True, False)
            ' With no records the form opens directly on a new one.
            If FormBS.Count = 0 Then BNew.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Saves the row count under Printing/Mkhatat, reloads the records while a wait form is shown
    ''' modally, and moves to the last row. A count of 0 means every row.
    ''' </summary>
    Private Sub ViewRows(ByVal RecodNo As Integer)
        Try
            AppIni.WriteString("Printing", "Mkhatat", ToInt(CStr(RecodNo), 0))
            Using wfOpining As New WaitForm(AddressOf LoadData) : wfOpining.ShowDialog(Me) : End Using
            ViowRowLbl.Text = PrintValue("Mkhatat")
            FormBS.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' The row limit is read from the same saved setting, so a setting of 25 loads SELECT TOP 25 *
    ''' FROM Mkhatat WHERE Mkhatat_upuid = 7 for user 7.
    ''' </summary>
    Private Sub LoadData()
        AqareDS.Mkhatat.Rows.Clear()
        FormTA.SelectCommand.Connection = Conn
        FormTA.SelectCommand.CommandText = "SELECT TOP " & ViowRowTop("Mkhatat") & " * FROM Mkhatat WHERE Mkhatat_upuid = " & DataModule.LoginUserNo
        FormTA.Fill(AqareDS.Mkhatat)
    End Sub
    ''' <summary>
    ''' Each menu item passes its count to ViewRows; TSMAll passes 0.
    ''' </summary>
    Private Sub TSM1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM1.Click
        ViewRows(1)
    End Sub
    Private Sub TSM5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM5.Click
        ViewRows(5)
    End Sub
    Private Sub TSM10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM10.Click
        ViewRows(10)
    End Sub
    Private Sub TSM25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM25.Click
        ViewRows(25)
    End Sub
    Private Sub TSM50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM50.Click
        ViewRows(50)
    End Sub
    Private Sub TSM100_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM100.Click
        ViewRows(100)
    End Sub
    Private Sub TSM500_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM500.Click
        ViewRows(500)
    End Sub
    Private Sub TSM1000_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM1000.Click
        ViewRows(1000)
    End Sub
    Private Sub TSMAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSMAll.Click
        ViewRows(0)
    End Sub
    Private Sub BImag_Click(ByVal sender As Object, e As EventArgs) Handles BImag.Click
        Try
            ' With 0 as ToInt's fallback, a record that has not been saved gives ItemID 0.
            ItemID = ToInt(IDTx.Text, 0)
            TypID = "Mkhatat"
            Dim BridAl9wd As New AlbumAll
            BridAl9wd.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the browse list over fromWhere with its ID and the two columns; the pick comes back in SelectedCustId.
    ''' </summary>
    Private Sub ShowFind(ByVal fromWhere As String, ByVal noColumn As String, ByVal nameColumn As String)
        ShowBrowse("SELECT ID, " & noColumn & ", " & nameColumn & " FROM " & fromWhere, noColumn, nameColumn)
    End Sub
    ''' <summary>
    ''' The TOP count of the list: the rows menu's count saved under key, or every row when it is 0.
    ''' </summary>
    Private Function ViowRowTop(ByVal key As String) As String
        Dim n As Integer = ToInt(PrintValue(key), 0)
        ' A saved value of 0, or one ToInt cannot read, becomes Integer.MaxValue, 2147483647,
        ' which loads every row.
        Return If(n > 0, CStr(n), CStr(Integer.MaxValue))
    End Function
    ''' <summary>
    ''' Doubles single quotes so a value stays inside a quoted SQL literal: O'Hara becomes O''Hara.
    ''' </summary>
    Private Function SqlStr(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function
End Class
