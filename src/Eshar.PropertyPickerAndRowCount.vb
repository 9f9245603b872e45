
' Handles the toolbar, keyboard and menu actions of the Eshar record form: cancelling or closing,
' deleting the current record, toggling a search filter, printing a report, browsing through
' BrosFun, and choosing how many rows to load. EshaBindingSource is the shared state. Delete
' removes its current item only after the database reports success, cancel rolls back its pending
' edit, find sets or clears its Filter, and LoadRows reloads it and moves to its last row.
' Eshar_KeyDown routes shortcut keys to the same buttons through PerformClick, so each key follows
' that button's own logic.
Partial Public Class Eshar
    Inherits Form


#Region "Property"

    ''' <summary>
    ''' One query helper reused by delete and browse; ReadOnly keeps the same instance for the
    ''' form's lifetime.
    ''' </summary>
    Private ReadOnly Qry As New ClssQyery
    ''' <summary>
    ''' WHERE clause built in BPrnt_Click just before it is passed to ShowReport.
    ''' </summary>
    Private ReportWhere As String
    ''' <summary>
    ''' Result text of the last DML call; it is reset before each delete attempt, so only that
    ''' attempt's result is compared.
    ''' </summary>
    Private DmlResult As String
#End Region


#Region "BottomsIII"

    ''' <summary>
    ''' Exit event
    ''' </summary>
    Private Sub BExt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BExt.Click
        Try
            ' The button doubles as Cancel while editing: its caption decides whether to roll back
            ' the pending edit or just close the form.
            If BExt.Text = "إلغاء" Then
                EshaBindingSource.CancelEdit()
                SetControlsState(True, False)
                ' With no rows left after cancelling, for example a cancelled new record on an
                ' empty table, the form closes instead of staying empty.
                If EshaBindingSource.Count = 0 Then
                    Me.Close()
                End If
            Else
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Delete Event
    ''' </summary>
    Private Sub BDelt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BDelt.Click
        Try
            DmlResult = "خطأ فى البيانات"
            ShowMessage("هل تريد مسح " + EsharNoTx.Text + " ؟", False, True, My.Resources.MsgError, Color.Red)
            ' Only an OK answer runs the delete; any other answer leaves without touching the
            ' database. Val then CLng turns non-numeric ID text into 0.
            If DialogMsg.DialogResult = DialogResult.OK Then
                DmlResult = Qry.RunDml("Delete from Eshar where ID=" & CLng(Val(EsharIDTx.Text)), False)
            Else
                Exit Sub
            End If

            ' The row leaves the binding source only when the query returns this exact success
            ' text; any other text is shown and the row stays. If that was the last row, BNew
            ' starts a new empty record.
            If DmlResult = "Record(s) Updated" Then
                EshaBindingSource.RemoveCurrent()
                If EshaBindingSource.Count = 0 Then
                    BNew.PerformClick()
                End If
            Else
                MsgBox(DmlResult, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Searching
    ''' </summary>
    Private Sub BFind_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BFind.Click
        Try
            ' The same button toggles: with any other caption it opens the search filter, and with
            ' this caption it clears Filter so all rows show again.
            If BFind.Text <> "تجاهل" Then
                SearchFilterSource("Eshar", "الاسم", EshaBindingSource, "No", "Name", "ID", True, True, False)
            Else
                EshaBindingSource.Filter = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Printing
    ''' </summary>
    Private Sub BPrnt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BPrnt.Click
        Try
            ' The report adapter's query is bound to today's date in DateFmt and to the Hijri year
            ' text joined directly with WorkYear; ReportWhere then narrows the report to the
            ' current record's ID.
            FrmRepV.ReportTA.SelectCommand.CommandText = "SELECT Eshare_view.* FROM Eshare_view Where DateDay = '" & Now.ToString(DateFmt) & "' and السنه = " & ToHijri(Now, DateFmt) & "" & WorkYear
            ReportWhere = "Where ID=" & CLng(Val(EsharIDTx.Text))
            ShowReport(EsharTypCb.Text, EsharNoTx.Text, "Eshar", "Eshar_ID", ReportWhere, FrmRepV.AqareDS.Eshar, "Eshare(L)", False, "", Nothing)
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub


#End Region



#Region "Bottom154Bros"

    ''' <summary>
    ''' Shared handler for the browse menu items below, which all pass Eshar and an empty extra and
    ''' differ only in title. After the first browse dialog returns OK, the WorkYear row count picks
    ''' the path. Above one, the count is shown and a second browse must also return OK before
    ''' IsrtDataVal runs. Otherwise the count is stored in SelectedCustId and IsrtDataVal runs at
    ''' once.
    ''' </summary>
    Private Sub BrosFun(ByVal tableName As String, ByVal title As String, ByVal extra As String)
        Try
            ShowBrowse("select to restore  " + tableName + " Database     ID = " & WorkYear, "", "")
            If CustBros.DialogResult = DialogResult.OK Then
                ' The table name is built by prefixing SelectedCustId as text, so SelectedCustId 3
                ' with Eshar gives 3Eshar.
                If Qry.IntFn("select count(ID) from " & SelectedCustId & "" & tableName & " where ID=" & WorkYear, False) > 1 Then
                    ShowMessage("عدد السجلات = " & Qry.intgr & "    الـبــروز = " & CustBros.BrosNam.Text, False, False, My.Resources.MsgInfo, Color.Blue)
                    ShowBrowse("select  insert on Database     ID = " & SelectedCustId & "" & tableName & " where ID=" & WorkYear, title, extra)
                    If CustBros.DialogResult = DialogResult.OK Then
                        IsrtDataVal()
                    End If
                Else
                    ' The count query runs again, and its result, zero or one on this path,
                    ' replaces SelectedCustId before IsrtDataVal.
                    SelectedCustId = Qry.IntFn("select count(ID) from " & SelectedCustId & "" & tableName & " where ID=" & WorkYear, False)
                    IsrtDataVal()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' brows all
    ''' </summary>
    Private Sub Amar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Amar.Click
        BrosFun("Eshar", "الايـشـار", "")
    End Sub

    Private Sub Shaqaq_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Shaqaq.Click
        BrosFun("Eshar", "الشقق", "")
    End Sub

    Private Sub Grf_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Grf.Click
        BrosFun("Eshar", "الغرف", "")
    End Sub


    Private Sub Mahal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Mahal.Click
        BrosFun("Eshar", "المحلات", "")
    End Sub


    Private Sub MardLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MardLst.Click
        BrosFun("Eshar", "المرضي", "")
    End Sub

    Private Sub VillLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VillLst.Click
        BrosFun("Eshar", "الفلل", "")
    End Sub

    Private Sub EstrahaLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EstrahaLst.Click
        BrosFun("Eshar", "الاستراحات", "")
    End Sub

    Private Sub MazraLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MazraLst.Click
        BrosFun("Eshar", "المزارع", "")
    End Sub

    Private Sub AradyLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AradyLst.Click
        BrosFun("Eshar", "الاراضى", "")
    End Sub
    Private Sub WrshLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WrshLst.Click
        BrosFun("Eshar", "الورش", "")
    End Sub
    Private Sub MostodaLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MostodaLst.Click
        BrosFun("Eshar", "المستودعات", "")
    End Sub


#End Region


#Region "Form_Control"

    Private Sub Eshar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Any error raised while dispatching a key is skipped, so key handling continues.
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter is suppressed and sent as Tab, so it moves focus to the next control
                ' instead of reaching the focused one.
                e.SuppressKeyPress = True
                SendKeys.Send("{tab}")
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
            Case Keys.F11
                BPrnt.PerformClick()
            Case Keys.Escape
                BExt.PerformClick()
            ' Arrow keys navigate records: Left goes to the next record, Right to the previous, Up
            ' to the last and Down to the first.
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

    Private Sub Mrakez_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Mrakez.Click
        BrosFun("Eshar", "المراكز المحليه", "")
    End Sub
#End Region

#Region "Boterm"


    Private Sub Botn_Bros1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Botn_Bros1.Click
        Try
            ' The button stays darkened while its menu is open; BrosMenu_Closed restores
            ' HeaderColor when the menu closes.
            Botn_Bros1.BackColor = SystemColors.ControlDarkDark
            ContextMenuStrip1.Show(Botn_Bros1, 28, 24)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub BrosMenu_Closed(ByVal sender As Object, ByVal e As ToolStripDropDownClosedEventArgs) Handles ContextMenuStrip1.Closed
        Botn_Bros1.BackColor = HeaderColor
    End Sub

    Private Sub LoadRows(ByVal count As Integer)
        Try
            ' The chosen count is saved under Printing/Eshar before loading. GetData then runs
            ' inside the modal wait dialog, the label shows the saved value read back, and the
            ' current position moves to the last loaded row.
            AppIni.WriteString("Printing", "Eshar", CStr(ToInt(CStr(count), 0)))
            Using frm As New WaitForm(AddressOf GetData)
                frm.ShowDialog(Me)
            End Using
            ViowRowLbl.Text = PrintValue("Eshar")
            EshaBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub TSM1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM1.Click
        LoadRows(1)
    End Sub
    Private Sub TSM5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM5.Click
        LoadRows(5)
    End Sub
    Private Sub TSM10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM10.Click
        LoadRows(10)
    End Sub

    Private Sub TSM25_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM25.Click
        LoadRows(25)
    End Sub
    Private Sub TSM50_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM50.Click
        LoadRows(50)
    End Sub

    Private Sub TSM100_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM100.Click
        LoadRows(100)
    End Sub
    Private Sub TSM500_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM500.Click
        LoadRows(500)
    End Sub
    Private Sub TSM1000_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM1000.Click
        LoadRows(1000)
    End Sub
    Private Sub TSMAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSMAll.Click
        ' The All item saves 0 as its count, unlike the numbered items, which each save their own
        ' number.
        LoadRows(0)
    End Sub



#End Region

End Class
