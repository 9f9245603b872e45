' Saves, cancels, deletes, searches and prints ReqAqar records on a Windows form, and adds
' keyboard shortcuts and country and city lookups. A save with IDTx below 1 first inserts a row
' holding only year, branch and order number, reads its ID back, and then writes every field with
' one UPDATE keyed on that ID. Each RunDml result is compared with "Record(s) Updated" to decide
' success, and the binding source is committed or changed only after that check passes. Button
' captions carry state: BFind and BExt branch on their current text, and Panel5_VisibleChanged
' sets BFind's caption.
Partial Public Class ReqAqar
    Inherits System.Windows.Forms.Form

    Private ReadOnly Qr As New ClssQyery
    Dim OrderNo, qryIns, Ordr As String

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a quoted SQL literal, e.g. O'Neil
    ''' becomes O''Neil; Nothing becomes an empty string.
    ''' </summary>
    Private Shared Function SqlTx(ByVal s As String) As String
        Return If(s, "").Replace("'", "''")
    End Function

    Private Sub BSav_Click(sender As Object, e As EventArgs) Handles BSav.Click
        Try
            ' Ordr is preset to the success text, so later checks see success unless a RunDml call
            ' returns something else.
            Ordr = "Record(s) Updated"
            DatTx.Text = DatDP.Value.ToString(DateFmt)
            ' Validation stops at the first failing field, shows a message and focuses that field;
            ' the name needs at least three characters.
            If OrderNoTx.Text.Length < 1 Then ShowMessage("برجاء ادخال رقم الطلب", False, False, My.Resources.InfoImg, Color.Blue) : OrderNoTx.Focus() : Exit Sub
            If NamArTx.Text.Length < 3 Then ShowMessage("برجاء ادخال الاسم", False, False, My.Resources.InfoImg, Color.Blue) : NamArTx.Focus() : Exit Sub
            ' The duplicate check runs only when the order number differs from EditOrderNo, so
            ' resaving a record under its own number is not flagged as a duplicate of itself.
            If OrderNoTx.Text <> EditOrderNo Then
                If Qr.IntFn("SELECT COUNT(*) FROM ReqAqar WHERE T1='" & SqlTx(OrderNoTx.Text) &
                            "' AND NtcID=" & WorkYear, False) >= 1 Then
                    ShowMessage("رقم الطلب مسجل بالفعل", False, False, My.Resources.InfoImg, Color.Blue)
                    Exit Sub
                End If
            End If
            ' The nested single-line If binds Else to the inner If: the row ID is read back only
            ' after a successful insert, and a failed insert ends the save without a message.
            ' MAX(ID) picks the newest row with this year and order number.
            If ToInt(IDTx.Text, 0) < 1 Then Ordr = Qr.RunDml("INSERT INTO ReqAqar (NtcID,BrnchID,T1) VALUES (" & ToInt(WorkYear, 0) & "," & ToInt(BranchId, 0) & ",'" & SqlTx(OrderNoTx.Text) & "')", False) : If Ordr = "Record(s) Updated" Then IDTx.Text = Qr.IntFn("SELECT MAX(ID) FROM ReqAqar WHERE NtcID=" & WorkYear & " AND T1='" & SqlTx(OrderNoTx.Text) & "'", False) Else Exit Sub
            ' Empty combos become 0 through ToInt. T9 and T16 are written unquoted as numbers. The
            ' date goes into Dat1 through FormatDate and into Dat2 as the shown text.
            qryIns = "UPDATE ReqAqar SET NtcID=" & ToInt(WorkYear, 0) & ",BrnchID=" & ToInt(BranchId, 0) & ",T1='" & SqlTx(OrderNoTx.Text) & "',T2='" & SqlTx(NamArTx.Text) & "',N1=" & ToInt(NationCb.SelectedValue, 0) & ",Dat1=" & FormatDate(DatTx.Text, "yyyy/MM/dd") & ",Dat2='" & SqlTx(DatTx.Text) & "',T3='" & SqlTx(MobilTx.Text) & "',T4='" & SqlTx(EmilTx.Text) & "',N2=" & ToInt(CountryCb.SelectedValue, 0) & ",N3=" & ToInt(CityCb.SelectedValue, 0) & ",T5='" & SqlTx(TypTx.Text) & "',T6='" & SqlTx(AqarGhrdTx.Text) & "',T7='" & SqlTx(AqarStatCB.Text) & "',T8='" & SqlTx(WaghhCB.Text) & "',T9=" & ToDbl(EgarPricTx.Text) & ",N4=" & ToInt(RomAddTx.Value, 0) & ",T16=" & ToDbl(MesahTx.Text) & ",T17='" & SqlTx(WsfTx.Text) & "' WHERE ID=" & ToInt(IDTx.Text, 0)
            Ordr = Qr.RunDml(qryIns, False)
            ' The binding source is committed and the form reset only after the UPDATE succeeds;
            ' otherwise RunDml's returned text is shown to the user.
            If Ordr = "Record(s) Updated" Then
                FormOpt(True, False) : ReqAqarInfoBindingSource.EndEdit()
            Else
                MsgBox(Ordr, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BExt_Click(sender As Object, e As EventArgs) Handles BExt.Click
        Try
            ' With this caption BExt cancels the pending edit and keeps the form open; the form
            ' closes only when no rows remain. Any other caption falls through and closes the
            ' form.
            If BExt.Text = "إعاده" Then ReqAqarInfoBindingSource.CancelEdit() : FormOpt(True, False) : If ReqAqarInfoBindingSource.Count = 0 Then Me.Close() Else Exit Sub
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BDelt_Click(sender As Object, e As EventArgs) Handles BDelt.Click
        Try
            Ordr = "Record(s) Updated"
            ShowMessage("هل تريد حذف " & NamArTx.Text & " ؟", False, True, My.Resources.DeleteImg, Color.Red)
            ' The row is deleted only when the user confirms the dialog with OK.
            If DialogMsg.DialogResult = DialogResult.OK Then
                Ordr = Qr.RunDml("DELETE FROM ReqAqar WHERE ID=" & ToInt(IDTx.Text, 0), False)
                If Ordr = "Record(s) Updated" Then
                    ReqAqarInfoBindingSource.RemoveCurrent()
                    ' Once the last row is removed, a new-record entry starts so the form is not
                    ' left with an empty binding.
                    If ReqAqarInfoBindingSource.Count = 0 Then BNew.PerformClick()
                Else
                    MsgBox(Ordr, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BFind_Click(sender As Object, e As EventArgs) Handles BFind.Click
        Try
            ' The compared caption is the one Panel5_VisibleChanged sets while the panel is
            ' hidden, so the click shows the search panel. Otherwise it hides the panel and clears
            ' the Filter to show all rows again.
            If BFind.Text = "ماتريكس" Then Panel5.Visible = True : TypFld.SelectedIndex = 1 : SerchTx.Focus() Else SerchTx.Text = "" : Panel5.Visible = False : ReqAqarInfoBindingSource.Filter = ""
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BPrnt_Click(sender As Object, e As EventArgs) Handles BPrnt.Click
        Try
            Dim Rfr As String = ""
            ' Limits the report to rows whose Dat1 falls from Now, formatted with DateFmt, up to the
            ' next day, within this NtcID (WorkYear). The report file name also ends in
            ' NtcID.
            FrmRepV.ReportTA.SelectCommand.CommandText = "SELECT * FROM ReqAqar WHERE Dat1>='" & Now.ToString(DateFmt) & "' AND Dat1<'" & Now.AddDays(1).ToString(DateFmt) & "' AND NtcID=" & WorkYear
            Rfr = "Rpt\RepReqAqar" & WorkYear
            ShowReport("0", 0, "ReqAqar", Rfr, FrmRepV.ReportTA.SelectCommand.CommandText, FrmRepV.AqareDS.ReqAqar, "1174", True, "", Nothing)
        Catch ex As Exception
            ' Report errors go to ShowReportError rather than the MsgBox used by the other
            ' handlers.
            ShowReportError(ex.Message)
        End Try
    End Sub

    Private Sub ReqAqar_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Any error from a triggered button is ignored, so a failing shortcut never interrupts
        ' typing.
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter is swallowed and sent as Tab to move focus. The form gets these keys while
                ' a child control has focus only if KeyPreview is on.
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
            Case Keys.F11
                BPrnt.PerformClick()
            Case Keys.Escape
                BExt.PerformClick()
            ' Arrow keys always navigate records, even inside text boxes: Left goes to MovNxt,
            ' Right to Movprv, Up to MovLast and Down to MovFrst.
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

    Private Sub ReqAqar_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        Try
            ' If no control is active, the Name lookup throws, and the empty Catch ignores it.
            Select Case Me.ActiveControl.Name
                Case "MobilTx" : DigitsOnly(e, "Mob")
                Case "DatTx", "DatDP" : DigitsOnly(e, "Dat")
            End Select
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CountryCb_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CountryCb.SelectionChangeCommitted
        Try
            Dim FrmCt As New Countries
            ' The -1 entry opens the Countries editor. The table is then refilled, and the combo
            ' selects the ID at the dialog's current binding position.
            If CountryCb.SelectedValue = -1 Then
                FrmCt.ShowDialog()
                ZenmeRixDataSet.Countries.Rows.Clear()
                ZenmeRixDataAdapter.Fill(ZenmeRixDataSet.Countries)
                CountryCb.SelectedValue = FrmCt.LstBx("ID", FrmCt.FormBS.Position).Value
            End If
            ' Filters the info list by country, e.g. a selected value of 3 gives the filter "N4
            ' =3".
            ReqAqarInfoTableBindingSource.Filter = "N4 =" & CountryCb.SelectedValue & ""
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub CityCb_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CityCb.SelectionChangeCommitted
        Try
            Dim FrmCt As New Cities
            ' This works like the country lookup, but the dialog is first limited to cities whose
            ' N11 is the selected country. Errors here are silently ignored.
            If CityCb.SelectedValue = -1 Then FrmCt.FormBS.Filter = "N11=" & CountryCb.SelectedValue : FrmCt.ShowDialog() : ZenmeRixDataSet.Cities.Rows.Clear() : SqlDataAdapter1.Fill(ZenmeRixDataSet.Cities) : CityCb.SelectedValue = FrmCt.LstBx("ID", FrmCt.FormBS.Position).Value
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Panel5_VisibleChanged(sender As Object, e As EventArgs) Handles Panel5.VisibleChanged
        Try
            ' Panel visibility also drives FRec, BFind's caption and colour, and the form height:
            ' 543 when shown and 500 when hidden.
            If Panel5.Visible = False Then FRec.Visible = False : BFind.Text = "ماتريكس" : BFind.BackColor = NavBCol : ClientSize = New System.Drawing.Size(826, 500) Else FRec.Visible = True : BFind.Text = "اخفاء" : BFind.BackColor = WinBCol : ClientSize = New System.Drawing.Size(826, 543)
        Catch ex As Exception
        End Try
    End Sub
End Class
