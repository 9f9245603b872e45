Partial Public Class ServcFil
    Inherits Form

    ''' <summary>
    ''' Query helper for this part of the class. It runs the delete and the picker detail lookup,
    ''' and its result table Qry.Tbl is read in Bros.
    ''' </summary>
    Private ReadOnly Qry As New ClssQyery
    ''' <summary>
    ''' Result text of the last delete. It is preset before the confirmation dialog and then
    ''' overwritten by what RunDml returns.
    ''' </summary>
    Private DmlResult As String

    Private Sub BExt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BExt.Click
        Try
            ' TrnReplc gives this caption the entry numbered 132728 while Save is enabled. This
            ' branch therefore cancels a new or edited record instead of closing the form.
            If BExt.Text = TextStore.GetText(132728) Then
                ' CancelEdit discards the pending AddNew or edit on the current row.
                ' TrnReplc(True, False) then locks the inputs and re-enables the buttons the
                ' user's rights allow.
                BindingSource1.CancelEdit()
                TrnReplc(True, False)
                ' If cancelling a new record leaves no rows, there is nothing to view and the form
                ' closes.
                If BindingSource1.Count = 0 Then Close()
            Else
                Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BDelt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BDelt.Click
        Try
            DmlResult = TextStore.GetText(130146)
            ' The confirmation's outcome is read from DialogMsg.DialogResult afterwards. The
            ' delete runs only when the user answers OK.
            ShowMessage(TextStore.GetText(330396), False, True, My.Resources.MsgError, Color.Red)
            If DialogMsg.DialogResult = System.Windows.Forms.DialogResult.OK Then
                ' The record key comes from KhadmaIDTx. The delete counts as done only when
                ' RunDml's result matches entry 130146; any other text is shown to the user as the
                ' error.
                DmlResult = Qry.RunDml(TextStore.GetText(330448) & KhadmaIDTx.Text, False)
                If DmlResult = TextStore.GetText(130146) Then
                    BindingSource1.RemoveCurrent()
                    ' The type text is saved before the table is cleared and refilled, then put
                    ' back, so the combo keeps the type the user had showing and does not take the
                    ' value of whichever row the refill leaves current.
                    Dim TypText As String = KhadmaTypCb.Text
                    ZenmeRixDataSet.Servc_Fil.Rows.Clear()
                    OleDbDataAdapter1.Fill(ZenmeRixDataSet.Servc_Fil)
                    KhadmaTypCb.Text = TypText
                    ' When the deleted record was the last one, a new record is started at once.
                    If BindingSource1.Count = 0 Then BNew.PerformClick()
                Else
                    MsgBox(DmlResult, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BFind_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BFind.Click
        Try
            ' BFind_Caption sets this caption whenever no filter is active. A click therefore
            ' opens the search while unfiltered and clears the filter otherwise.
            If BFind.Text = TextStore.GetText(147018) Then
                ' SearchFilterSource filters BindingSource1. The resulting ListChanged runs
                ' BFind_Caption, which switches the caption and colour.
                SearchFilterSource(TextStore.GetText(291594), TextStore.GetText(282392), BindingSource1, TextStore.GetText(25800), TextStore.GetText(85746), TextStore.GetText(85704), True, False, True)
            Else
                ' An empty filter shows all loaded rows again, and ListChanged restores the search
                ' caption.
                BindingSource1.Filter = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub ServcFil_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Any error raised while handling a shortcut is ignored.
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter is swallowed and replaced with a Tab keystroke, so Enter moves focus to
                ' the next control.
                e.SuppressKeyPress = True : SendKeys.Send(vbTab)
            Case Keys.F2
                ' PerformClick does nothing on a disabled button. The mode and rights set by
                ' TrnReplc therefore limit these shortcuts as well.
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
            ' Arrow keys are mirrored: Left moves to the next record, Right to the previous one,
            ' Up to the last and Down to the first.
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
    Private Sub SerfKhdmaTX_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        On Error Resume Next
        ' The form-level KeyPress checks the active control. Only the service number box is
        ' filtered, through DigitsOnly with 23.
        Select Case ActiveControl.Name
            Case KhadmaNoTx.Name : DigitsOnly(e, 23)
        End Select
    End Sub
    Private Sub MountTx_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MountTx.Validated
        ' After leaving the field, the amount is rewritten with two decimals. For example, 1500
        ' becomes 1500.00, plus any group separators the regional settings add.
        MountTx.Text = FormatNumber(ToDbl(MountTx.Text), 2)
    End Sub
    Private Sub AmelNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmelNew.Click
        Dim frm = New Customers
        frm.ShowDialog()
        ' ShowDialog does not dispose a form when it closes, so the customer form is disposed
        ' here.
        frm.Dispose()
    End Sub
    Private Sub Mrakez_Click(sender As Object, e As EventArgs) Handles Mrakez.Click
        ' Each list item passes three text entries to Bros: the name used inside both queries, the
        ' browse title and the browse table argument.
        Bros(TextStore.GetText(283084), TextStore.GetText(332190), TextStore.GetText(154432))
    End Sub
#Region "Bros"
    Private Sub Botn_Bros1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Botn_Bros1.Click
        Try
            Botn_Bros1.BackColor = SystemColors.ControlDarkDark
            ' The button stays dark while drop-down Og6 is open at offset (28, 24) from it.
            ' ClsDrfFrm restores the header colour when Og6 closes.
            Og6.Show(Botn_Bros1, 28, 24)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub ClsDrfFrm(ByVal sender As Object, ByVal e As ToolStripDropDownClosedEventArgs) Handles Og6.Closed
        Botn_Bros1.BackColor = HeaderColor
    End Sub
    Private Sub AmelBros_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AmelBros.Click
        Try
            ' The customer picker is limited to the current branch. On OK, the ID comes from
            ' SelectedCustId and the number and name come from the picker's own boxes.
            ShowBrowse(TextStore.GetText(154756) & BranchId, TextStore.GetText(154964),
                        TextStore.GetText(154984))
            If CustBros.DialogResult = System.Windows.Forms.DialogResult.OK Then
                AmelIDTx.Text = SelectedCustId
                AmelNoTX.Text = CustBros.BrosNo.Text : AmelNamATX.Text = CustBros.BrosNam.Text
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Shared picker for the property lists. ProcNam goes into both the browse query and the detail
    ''' query, while Tit and Tb_Bt pass through to ShowBrowse.
    ''' </summary>
    Private Sub Bros(ByVal ProcNam As String, ByVal Tit As String, ByVal Tb_Bt As String)
        Try
            ShowBrowse(TextStore.GetText(331306) & ProcNam & TextStore.GetText(331484) &
                        BranchId, Tit, Tb_Bt)
            If CustBros.DialogResult = System.Windows.Forms.DialogResult.OK Then
                ' The chosen ID drives a detail query. Only a result of exactly one row fills the
                ' fields; zero or several rows leave the owner and property fields unchanged.
                Qry.RunQuery(TextStore.GetText(331516) & ProcNam & TextStore.GetText(331940) & SelectedCustId, False)
                If Qry.Tbl.Rows.Count = 1 Then
                    With Qry.Tbl.Rows(0)
                        ' Values are copied with ToString, so a database null becomes empty text.
                        MalkIDTx.Text = .Item(TextStore.GetText(4742)).ToString : MalkNoTX.Text = .Item(TextStore.GetText(8630)).ToString : MalkNamATX.Text = .Item(TextStore.GetText(8646)).ToString
                        AqarIDTx.Text = .Item(TextStore.GetText(4758)).ToString : AqarNoTX.Text = .Item(TextStore.GetText(7954)).ToString : AqarNamATX.Text = .Item(TextStore.GetText(7970)).ToString
                        TypTx.Text = .Item(TextStore.GetText(4828)).ToString
                    End With
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub Amar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Amar.Click
        Bros(TextStore.GetText(283010), TextStore.GetText(249238), TextStore.GetText(154164))
    End Sub
    Private Sub Shaqaq_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Shaqaq.Click
        Bros(TextStore.GetText(283028), TextStore.GetText(331988), TextStore.GetText(154192))
    End Sub
    Private Sub Grf_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Grf.Click
        Bros(TextStore.GetText(283050), TextStore.GetText(332004), TextStore.GetText(154216))
    End Sub
    Private Sub Mahal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Mahal.Click
        Bros(TextStore.GetText(283066), TextStore.GetText(332020), TextStore.GetText(154242))
    End Sub
    Private Sub MardLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MardLst.Click
        Bros(TextStore.GetText(283104), TextStore.GetText(332040), TextStore.GetText(154458))
    End Sub
    Private Sub VillLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VillLst.Click
        Bros(TextStore.GetText(283120), TextStore.GetText(332060), TextStore.GetText(154266))
    End Sub
    Private Sub EstrahaLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EstrahaLst.Click
        Bros(TextStore.GetText(283140), TextStore.GetText(332082), TextStore.GetText(154292))
    End Sub
    Private Sub MazraLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MazraLst.Click
        Bros(TextStore.GetText(283160), TextStore.GetText(332108), TextStore.GetText(154324))
    End Sub
    Private Sub AradyLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AradyLst.Click
        Bros(TextStore.GetText(283180), TextStore.GetText(332128), TextStore.GetText(154352))
    End Sub
    Private Sub WrshLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WrshLst.Click
        Bros(TextStore.GetText(283198), TextStore.GetText(332148), TextStore.GetText(154376))
    End Sub
    Private Sub MostodaLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MostodaLst.Click
        Bros(TextStore.GetText(283216), TextStore.GetText(332164), TextStore.GetText(154402))
    End Sub
#End Region 'Bros
#Region " Print "
    Private Sub PrintFrm(ByVal sender As Object, ByVal e As EventArgs) Handles BPrnt.Click
        Try
            ' The report heading query carries today's date twice, once in DateFmt and once as the
            ' Hijri date from ToHijri, plus the branch ID.
            FrmRepV.ComTA.SelectCommand.CommandText = TextStore.GetText(140308) & Date.Now.ToString(DateFmt) & TextStore.GetText(140366) & ToHijri(Date.Now, DateFmt) & TextStore.GetText(170690) & BranchId
            ' Filtr limits the report rows to the current branch.
            Dim Filtr As String = TextStore.GetText(330528) & BranchId
            ShowReport(TextStore.GetText(331244), CStr(0), TextStore.GetText(2892), TextStore.GetText(331276), Filtr, FrmRepV.AqareDS.Servc_Fil, TextStore.GetText(141010), True, "", Nothing)
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub
#End Region 'Print
#Region " Rows "
    ''' <summary>
    ''' The row count is written to AppIni under entry 2892 before reloading, because FillTab and
    ''' the row label read that same entry back. TSMAll passes 0.
    ''' </summary>
    Private Sub ViewRows(ByVal RowsNo As Integer)
        Try
            AppIni.WriteString(TextStore.GetText(171472), TextStore.GetText(2892), CStr(ToInt(CStr(RowsNo), 0)))
            ' WaitForm runs FillTab while it is shown modally over this form, and Using disposes
            ' it afterwards.
            Using frm As New WaitForm(New Action(AddressOf FillTab))
                frm.ShowDialog(Me)
            End Using
            ViowRowLbl.Text = PrintValue(TextStore.GetText(2892))
            ' After the reload, the last row is selected.
            BindingSource1.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub TSM1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM1.Click
        ViewRows(1)
    End Sub
    Private Sub TSM5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM5.Click
        ViewRows(5)
    End Sub
    Private Sub TSM10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM10.Click
        ViewRows(10)
    End Sub
    Private Sub TSM25_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM25.Click
        ViewRows(25)
    End Sub
    Private Sub TSM50_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM50.Click
        ViewRows(50)
    End Sub
    Private Sub TSM100_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM100.Click
        ViewRows(100)
    End Sub
    Private Sub TSM500_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM500.Click
        ViewRows(500)
    End Sub
    Private Sub TSM1000_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM1000.Click
        ViewRows(1000)
    End Sub
    Private Sub TSMAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSMAll.Click
        ViewRows(0)
    End Sub
#End Region 'Rows
End Class
