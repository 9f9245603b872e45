' Drives an instalment grid on a form. Clicking an unpaid row places an edit panel over that row.
' Delete removes the record by id once no amount is paid, and print builds a report query from the
' header text boxes. CalcDofatSums walks the grid and writes the count, VAT, total, paid and
' balance into summary boxes, which BDelt_Click then reads, so the sums must be current before a
' delete. IndxSlctdRo is shared by both click handlers, and a timer repeats an activation check
' that can turn off ActiveOnline and hide the main panels.
Option Explicit On

Partial Public Class DofatEgr
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the SQL used here: the delete, the row count in the timer check and the linked-record
    ''' lookup after the dialog.
    ''' </summary>
    Private ReadOnly SandQyery As New ClssQyery
    Private RslQyery As String
    ''' <summary>
    ''' Row slot of the last click, computed as a pixel Y divided by the 28-pixel row height; both
    ''' click handlers write it.
    ''' </summary>
    Private IndxSlctdRo As Integer
    Private ReadOnly ValSdsgl As Boolean

    Private Sub YER1_Click(sender As Object, e As EventArgs) Handles YER1.Click
        CreateNewDofat("m", 12)
    End Sub
    Private Sub DofatTbleDGV_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DofatTbleDGV.CellMouseClick
        Try
            ' Clicks only act while BSav is enabled; clicking a paid row (Msdd True) hides the
            ' panel instead of showing it.
            If BSav.Enabled Then
                If DofatTbleDGV.Item("Msdd", e.RowIndex).Value = False Then
                    PanelEdt.Visible = True
                    ' .NET raises CellMouseClick before MouseClick, so the clicked row's index is taken here.
                    IndxSlctdRo = (DofatTbleDGV.GetRowDisplayRectangle(e.RowIndex, False).Y + e.Y) \ 28
                    ' Example: a click 40 pixels into a row whose display rectangle starts at Y 56
                    ' gives (56+40)\28 = 3, so the panel top would be 142+84 = 226. It moves only
                    ' if that top still leaves one 28-pixel row inside the grid's bottom edge;
                    ' otherwise it keeps its old place.
                    If (142 + IndxSlctdRo * 28) <= (DofatTbleDGV.Size.Height + DofatTbleDGV.Location.Y - 28) Then
                        PanelEdt.Location = New Point(25, 142 + (IndxSlctdRo * 28))
                    End If
                    ' Clicking the new-row placeholder shows a number one past its index (index 5
                    ' shows 6) and moves the binding source forward.
                    If e.RowIndex = DofatTbleDGV.NewRowIndex Then
                        DofatNoTx.Text = e.RowIndex + 1
                        DofatTbleBS.MoveNext()
                    End If
                Else
                    PanelEdt.Visible = False
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BDelt_Click(sender As Object, e As EventArgs) Handles BDelt.Click
        Try
            RslQyery = "0"
            ' ContDG holds the row count and MsddDG the paid total from CalcDofatSums. Deletion is
            ' refused when there are no rows or when more than 0.01 has been paid.
            If ToDbl(ContDG.Text) < 0.01 Then
                ShowMessage("لا يوجد فواتير لحزفها", False, False, My.Resources.InfoImg, Color.Blue)
                Exit Sub
            End If
            If ToDbl(MsddDG.Text) > 0.01 Then
                ShowMessage("لا يمكن الحذف بسبب وجود ارصده على العميل", False, False, My.Resources.InfoImg, Color.Blue)
                Exit Sub
            End If
            ShowMessage("هل تريد حذف حساب العميل ", False, True, My.Resources.WarnImg, Color.Red)
            If DialogMsg.DialogResult = DialogResult.OK Then
                ' The id goes through Val, so non-numeric text in DofatIDTx becomes 0 instead of
                ' raising an error.
                RslQyery = SandQyery.RunDml("Delete DofatEgr WHERE Aqar_IDDE=" + CStr(Val(DofatIDTx.Text)), False)
                ' "Record(s) Updated" from RunDml means success. Only then are local rows cleared; any other
                ' result is shown as the message.
                If RslQyery = "Record(s) Updated" Then
                    AqareDS.DofatTble.Rows.Clear()
                Else
                    MsgBox(RslQyery, vbInformation + vbMsgBoxRight, MainAqar.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try

    End Sub
    Private Sub BPrnt_Click(sender As Object, e As EventArgs) Handles BPrnt.Click
        Try
            ' Header values are embedded as literals with single quotes doubled, so names
            ' containing apostrophes keep the statement valid. Rows are filtered by WorkYear.
            FrmRepV.HeadrTA.SelectCommand.CommandText = "SELECT  *, '" + Now.ToString(DateFmt) + "' as HEader,'" + ToHijri(Now, DateFmt) + "' as EndDt,'" + AqarNamATx.Text.Replace("'", "''") + "' as NameAlq,'" + MalkNamATx.Text.Replace("'", "''") + "' as NameOwn,'" + AmelNamATx.Text.Replace("'", "''") + "' as NameMwq,'" + Start_egarTx.Text.Replace("'", "''") + "' as OpDate,'" + End_egarTx.Text.Replace("'", "''") + "' as EnDate,'" + AkdNoTx.Text.Replace("'", "''") + "' as NoaSndt,'" + MonteTx.Text.Replace("'", "''") + "' as NetoDG,'" + MsddDG.Text.Replace("'", "''") + "' as MsdadDG,'" + BlncDG.Text.Replace("'", "''") + "' as BlncDG FROM DofatEgr WHERE JoBno=" + CStr(WorkYear)
            ShowReport("SalesBiller.rpt", DofatIDTx.Text, "", "DofatEgr", "" + DofatIDTx.Text, FrmRepV.AqareDS.DofatTble, "", False, "", Nothing)
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub
    Private Sub ChkActv(sender As Object, e As EventArgs) Handles CheckTimer.Tick
        Try
            ' RowsNo is only used in the Else branch, where it is compared with MaxRows.
            Dim RowsNo As Integer = SandQyery.IntFn("" + CStr(WorkYear), False)
            If MainAqar.DemoVer.Text = "" And SettForm.CheckOnline Then
                ' The check fails when the network date is more than four days after today, or
                ' when the two UpToDateTimeNet calls fall on different days.
                If DateDiff("d", Today, SettForm.GetDateNet(False), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) > 4 Or DateDiff("d", SettForm.UpToDateTimeNet(True), SettForm.UpToDateTimeNet(False), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) <> 0 Then
                    SettForm.ActiveOnline = False
                    AppIni.WriteInteger("", "", 0)
                    ShowControl(New ActivPro)
                    MainAqar.Panel1.Visible = False
                    MainAqar.HeadrBN.Visible = False
                    ShowMessage("", False, False, My.Resources.WarnImg, Color.Red)
                    Exit Sub
                End If
                ' The check also fails once TodaySign is at least one day past ExpiredSign.
                If DateDiff("d", ClsConst.ExpiredSign, ClsConst.TodaySign, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) > 0 Then
                    SettForm.ActiveOnline = False
                    AppIni.WriteInteger("", "", 0)
                    ShowControl(New ActivPro)
                    MainAqar.Panel1.Visible = False
                    MainAqar.HeadrBN.Visible = False
                    ShowMessage("", False, False, My.Resources.WarnImg, Color.Red)
                End If
            Else
                ' In this branch the limit is a row count: more than MaxRows triggers the same
                ' lockout steps.
                If RowsNo > MaxRows Then
                    SettForm.ActiveOnline = False
                    AppIni.WriteInteger("", "", 0)
                    ShowMessage("", False, False, My.Resources.WarnImg, Color.Red)
                    ShowControl(New ActivPro)
                    MainAqar.Panel1.Visible = False
                    MainAqar.HeadrBN.Visible = False
                End If
            End If
        Catch ex As Exception
            ' Any exception only beeps, leaving the activation state as it was.
            Beep()
        End Try
    End Sub

    Private Sub MonteTx_TextChanged(sender As Object, e As EventArgs) Handles MonteTx.TextChanged

        On Error Resume Next
        ' Reformats VAT to two decimals and sets the pre-tax amount to total minus VAT; for
        ' example, 1,150 and 150 give 1,000.00. On Error Resume Next skips any step that fails.
        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
        EgarNoTaxTx.Text = FormatNumber(ToDbl(MonteTx.Text) - ToDbl(VatTaxTx.Text), 2)
    End Sub

    Private Sub DofatTbleDGV_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DofatTbleDGV.DataError
        ' Handling this event stops the grid from raising its default data-error dialog.
        e.Cancel = True
    End Sub

    Private Sub DofatTbleDGV_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DofatTbleDGV.CellFormatting
        Try
            ' Paid rows get a green SandNo cell with white text. These styles are only set here,
            ' never reset, so a row that later becomes unpaid keeps the colours.
            If DofatTbleDGV.Columns(e.ColumnIndex).Name = "Msdd" Then
                If Not e.Value Is Nothing Then
                    If e.Value = True Then
                        DofatTbleDGV.Rows(e.RowIndex).Cells("SandNo").Style.BackColor = Color.LimeGreen
                        DofatTbleDGV.Rows(e.RowIndex).Cells("SandNo").Style.ForeColor = Color.White
                    End If
                End If
            End If
        Catch ex As Exception
            DofatTbleDGV.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Black
        End Try
    End Sub
    Private Sub DofatTbleDGV_KeyDown(sender As Object, e As KeyEventArgs) Handles DofatTbleDGV.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Down, Keys.Up
                ' Arrow keys move off the row the panel was placed over, so the panel is hidden.
                PanelEdt.Visible = False
            Case Else
        End Select
    End Sub
    Private Sub DofatTbleDGV_MouseClick(sender As Object, e As MouseEventArgs) Handles DofatTbleDGV.MouseClick
        On Error Resume Next
        ' Clicks in the top 28 pixels, the header, are ignored; otherwise Y 100 gives slot 3.
        If e.Y < 28 Then Exit Sub
        IndxSlctdRo = e.Y \ 28
    End Sub
    Private Sub DofatTbleDGV_Scroll(sender As Object, e As ScrollEventArgs) Handles DofatTbleDGV.Scroll
        If ValSdsgl Then
            PanelEdt.Visible = False
        End If
    End Sub
    Private Sub DofatTbleDGV_SizeChanged(sender As Object, e As EventArgs) Handles DofatTbleDGV.SizeChanged
        Try
            ' The panel returns to just under the header, and any grid height other than 341 hides
            ' an open panel.
            PanelEdt.Location = New Point(30, DofatTbleDGV.Location.Y + 28)
            If DofatTbleDGV.Size.Height <> 341 And PanelEdt.Visible Then
                PanelEdt.Visible = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub DofatTbleDGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DofatTbleDGV.CellContentClick
        Try
            Dim SNDfrm As New SandK
            ' Column 12 holds the linked record id. The dialog opens only for clicks in column 8
            ' when that id is 1 or more.
            Dim SNDidd As Integer = DofatTbleDGV.Item(12, e.RowIndex).Value
            If e.ColumnIndex = 8 And SNDidd >= 1 Then
                SNDfrm.idsnd = " AND Id=" + CStr(ToInt(CStr(SNDidd), 0))
                SNDfrm.ShowDialog()
                ' After the dialog closes, if no SundDt5 row with that id remains, the grid row is
                ' unlinked, marked unpaid and committed, and the sums are recomputed.
                If SandQyery.IntFn("SELECT Sunddt5IDDH FROM SundDt5 WHERE Sunddt5IDDH=" + CStr(SNDidd), False) < 1 Then
                    DofatTbleBS.Current("SandNo") = ""
                    DofatTbleBS.Current("Msdd") = 0
                    DofatTbleBS.Current("SandID") = 0
                    DofatTbleBS.EndEdit()
                    CalcDofatSums()
                End If

            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Counts only rows whose column 17 value is above 0. Columns 7, 5 and 6 feed the non-VAT, VAT
    ''' and total sums, and column 6 also adds to the paid sum when Msdd is True. Example: one paid
    ''' and one unpaid row of 1,000 each give total 2,000.00, paid 1,000.00, balance 1,000.00 and
    ''' count 2.
    ''' </summary>
    Private Sub CalcDofatSums()
        On Error Resume Next
        Dim MsddDGSUM As Double = 0
        Dim rowscount As Integer = 0
        Dim EgrSum As Double = 0
        Dim VatTaxSum As Double = 0
        Dim NonVatsetlSum As Double = 0
        Dim rowind As Integer = 0
        For Each row As DataGridViewRow In DofatTbleDGV.Rows
            If row.IsNewRow = False Then
                If ToDbl(DofatTbleDGV.Item(17, rowind).Value.ToString) > 0 Then
                    rowscount += 1
                    NonVatsetlSum += ToDbl(DofatTbleDGV.Item(7, rowind).Value.ToString)
                    VatTaxSum += ToDbl(DofatTbleDGV.Item(5, rowind).Value.ToString)
                    EgrSum += ToDbl(DofatTbleDGV.Item(6, rowind).Value.ToString)
                    If DofatTbleDGV.Item("Msdd", rowind).Value = True Then
                        MsddDGSUM += ToDbl(DofatTbleDGV.Item(6, rowind).Value.ToString)

                    End If
                End If
            End If

            ' rowind is kept beside the For Each so that Item(column, rowind) reads the row
            ' currently being visited.
            rowind += 1
        Next


        MNonVatDG.Text = FormatNumber(NonVatsetlSum, 2)
        VatDG.Text = FormatNumber(VatTaxSum, 2)
        SumDG.Text = FormatNumber(EgrSum, 2)
        MsddDG.Text = FormatNumber(MsddDGSUM, 2)
        BlncDG.Text = FormatNumber(EgrSum - MsddDGSUM, 2)
        ContDG.Text = rowscount
    End Sub
End Class
