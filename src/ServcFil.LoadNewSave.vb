Partial Public Class ServcFil
    Inherits System.Windows.Forms.Form

    Private ReadOnly QryDo As New ClssQyery
    ''' <summary>
    ''' Service number held when editing began. It is empty for a new record. BSav_Click compares
    ''' the number against it and skips the duplicate check when the number is unchanged.
    ''' </summary>
    Private LastKhadma As String
    ''' <summary>
    ''' SQLstr holds the full update command built in BSav_Click. SQLstring holds the result text
    ''' that RunDml returns for the insert or update.
    ''' </summary>
    Private SQLstr As String
    Private SQLstring As String

    ''' <summary>
    ''' Visb selects view mode and BdatTlb selects editing. Load, save and cancel call this with
    ''' (True, False); New and Edit call it with (False, True). Each toolbar button is set only when
    ''' SignAqar contains its right tag; otherwise it keeps its current state. Close does not end
    ''' this call, so the remaining controls are still set.
    ''' </summary>
    Private Sub TrnReplc(ByVal Visb As Boolean, ByVal BdatTlb As Boolean)
        Try
            If Not SettForm.SignAqar.Contains(HiddenStrings.Tag(229906)) Then Close()
            If SettForm.SignAqar.Contains(HiddenStrings.Tag(229938)) Then BNew.Enabled = Visb
            If SettForm.SignAqar.Contains(HiddenStrings.Tag(229968)) Then BEdt.Enabled = Visb
            If SettForm.SignAqar.Contains(HiddenStrings.Tag(229998)) Then BDelt.Enabled = Visb
            ' In a single-line If, both statements joined by the colon belong to Then, so Tnql
            ' follows the same right as BFind.
            If SettForm.SignAqar.Contains(HiddenStrings.Tag(230028)) Then BFind.Enabled = Visb : Tnql.Enabled = Visb
            If SettForm.SignAqar.Contains(HiddenStrings.Tag(230062)) Then BPrnt.Enabled = Visb
            BSav.Enabled = BdatTlb
            AmelBros.Enabled = BdatTlb
            Botn_Bros1.Enabled = BdatTlb
            DatDP.Enabled = BdatTlb
            ' Read-only fields follow Visb and enabled inputs follow BdatTlb, so every caller
            ' passes the two flags with opposite values.
            MountTx.ReadOnly = Visb
            KhadmaNoTx.ReadOnly = Visb
            MontTX.ReadOnly = Visb
            ByanTx.ReadOnly = Visb
            KhadmaTypCb.Enabled = BdatTlb
            Add_New.Text = ""
            DatTx.Visible = Visb
            ' The Exit caption marks the mode. BExt_Click tests it to choose between cancelling an
            ' edit and closing the form.
            If BSav.Enabled Then
                BExt.Text = HiddenStrings.Tag(132728)
            Else : BExt.Text = HiddenStrings.Tag(132750)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            ' Any failure while setting rights or controls closes the form.
            Close()
        End Try
    End Sub

    ''' <summary>
    ''' The table is cleared first so the refill does not leave earlier rows beside the new ones.
    ''' The SELECT is built from the saved row-count setting through PrintSelect, and the query is
    ''' limited to the current branch.
    ''' </summary>
    Private Sub FillTab()
        ZenmeRixDataSet.Servc_Fil.Rows.Clear()
        OleDbDataAdapter1.SelectCommand.Connection = Conn
        OleDbDataAdapter1.SelectCommand.CommandText = HiddenStrings.Tag(169264) & PrintSelect(HiddenStrings.Tag(2892))
        OleDbDataAdapter1.SelectCommand.CommandText += HiddenStrings.Tag(328780) & CStr(BranchId)
        OleDbDataAdapter1.Fill(ZenmeRixDataSet.Servc_Fil)
    End Sub

    Private Sub ServiceFil_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            TolBtn.Renderer = New ToolStripProfessionalRenderer(New ControlDarkCls)
            ZenmeRixDataSet.Servc_Fil.Rows.Clear()
            OleDbDataAdapter1.SelectCommand.Connection = Conn
            OleDbDataAdapter1.SelectCommand.CommandText = HiddenStrings.Tag(329270)
            ' All toolbar buttons start disabled. TrnReplc re-enables only those whose right tag
            ' is present, so a button the user has no right to stays off.
            BNew.Enabled = False
            BEdt.Enabled = False
            BDelt.Enabled = False
            BFind.Enabled = False
            Tnql.Enabled = False
            BPrnt.Enabled = False
            ViowRowLbl.Text = PrintValue(HiddenStrings.Tag(2892))
            FillTab()
            TrnReplc(True, False)

            OleDbDataAdapter1.Fill(ZenmeRixDataSet.Servc_Fil)
            ' With no records to show, the form starts a new one straight away.
            If BindingSource1.Count = 0 Then
                BNew.PerformClick()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub BNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BNew.Click
        Try
            ' The last service number for this branch is read before AddNew, because the new row
            ' starts with empty bound fields.
            Dim kha As String = QryDo.TxtFn(HiddenStrings.Tag(329356) & BranchId & HiddenStrings.Tag(329464), False)
            BindingSource1.AddNew()
            DatDP.Value = Today
            ' Clearing LastKhadma means a new record never matches it at save time, since an empty
            ' number is rejected first. The duplicate check therefore always runs for new records.
            LastKhadma = ""
            TrnReplc(False, True)
            Add_New.Text = HiddenStrings.Tag(134290)
            ' Only the numeric part is raised by one, and the text around it is kept. Replace with
            ' Start 1 and Count -1 changes every occurrence, so "S-41" becomes "S-42".
            KhadmaNoTx.Text = Replace(kha, ExtractNumber(kha), ToInt(ExtractNumber(kha), 0) + 1, 1, -1)

        Catch ex As Exception
            ' Any failure in the steps above leaves the new service numbered 1.
            KhadmaNoTx.Text = CStr(1)
        End Try
    End Sub

    Private Sub MountTx_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MountTx.TextChanged
        Try
            ' The amount is also shown in words. CDbl throws on text that is not numeric, and the
            ' Catch then resets the amount to 0.
            MontTX.Text = NumToWords(CDbl(MountTx.Text))
            ' Reformatting happens only in view mode, so what the user types while editing is not
            ' rewritten mid-entry.
            If Not BSav.Enabled Then
                MountTx.Text = FormatNumber(ToDbl(MountTx.Text), 2)
            End If

        Catch
            MountTx.Text = CStr(0)
        End Try
    End Sub

    ''' <summary>
    ''' A change to the filter raises ListChanged. The caption and colour then show whether a search
    ''' filter is active, and BFind_Click reads that caption to decide between searching and
    ''' clearing.
    ''' </summary>
    Private Sub BFind_Caption(sender As Object, e As EventArgs) Handles BindingSource1.ListChanged
        Try
            If BindingSource1.Filter = "" Then
                BFind.Text = HiddenStrings.Tag(147018)
                BFind.BackColor = NavBCol
            Else
                BFind.Text = HiddenStrings.Tag(171274)
                BFind.BackColor = WinBCol
            End If
        Catch
        End Try
    End Sub

    Private Sub BEdt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BEdt.Click
        Try
            ' The number shown when editing begins is kept, so saving without changing it skips
            ' the duplicate check.
            LastKhadma = KhadmaNoTx.Text
            TrnReplc(False, True)
            Add_New.Text = HiddenStrings.Tag(134414)
            ' The date picker is checked only when the stored date text parses as a date.
            If IsDate(DatTx.Text) Then
                DatDP.Checked = True
            Else : DatDP.Checked = False
            End If

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub BSav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSav.Click

        Try
            SQLstring = HiddenStrings.Tag(130146)
            ' DatTx is refreshed from the picker before validation, so the saved date text always
            ' follows the picker in DateFmt.
            DatTx.Text = DatDP.Value.ToString(DateFmt)
            ' Checks run in order: service number, then amount, then customer. Each failed check
            ' shows a message, moves the user to the field to fix and ends the save.
            If KhadmaNoTx.Text.Length < 1 Then ShowMessage((HiddenStrings.Tag(329514)), False, False, My.Resources.MsgInfo, Color.Blue) : KhadmaNoTx.Focus() : Exit Sub
            If ToDbl(MountTx.Text) = 0 Then ShowMessage((HiddenStrings.Tag(329558)), False, False, My.Resources.MsgInfo, Color.Blue) : MountTx.Focus() : Exit Sub
            ' A missing customer opens the customer picker directly.
            If ToInt(AmelIDTx.Text, 0) = 0 Then ShowMessage((HiddenStrings.Tag(329604)), False, False, My.Resources.MsgInfo, Color.Blue) : AmelBros.PerformClick() : Exit Sub
            ' An unchanged number skips the check. Otherwise any existing row in this branch with
            ' the same number blocks the save.
            If KhadmaNoTx.Text = LastKhadma Then
            ElseIf QryDo.IntFn(HiddenStrings.Tag(329648) & KhadmaNoTx.Text & HiddenStrings.Tag(169704) & BranchId, False) >= 1 Then
                ShowMessage((HiddenStrings.Tag(329760)), False, False, My.Resources.MsgInfo, Color.Blue)
                Exit Sub
            End If
            ' A record without an ID is new. An insert first creates its row with the branch, user
            ' and number, then the new ID is read back by branch and number. If the insert does
            ' not report success, the save stops here.
            If ToInt(KhadmaIDTx.Text, 0) < 1 Then
                SQLstring = QryDo.RunDml(HiddenStrings.Tag(329820) & ToInt(BranchId, 0) & HiddenStrings.Tag(130114) & ToInt(DataModule.LoginUserNo, 0) & HiddenStrings.Tag(130120) & KhadmaNoTx.Text & HiddenStrings.Tag(130138), False)
                If SQLstring <> HiddenStrings.Tag(130146) Then Exit Sub
                KhadmaIDTx.Text = CStr(QryDo.IntFn(HiddenStrings.Tag(329944) & BranchId & HiddenStrings.Tag(330056) & KhadmaNoTx.Text & HiddenStrings.Tag(133862), False))
            End If
            ' One update writes every field, keyed by KhadmaIDTx. The date is passed twice: once
            ' through FormatDate and once as the DatTx text.
            SQLstr = HiddenStrings.Tag(330090) & BranchId & HiddenStrings.Tag(134540) & DataModule.LoginUserNo & HiddenStrings.Tag(330158) & KhadmaNoTx.Text & HiddenStrings.Tag(330190) & FormatDate(DatTx.Text, HiddenStrings.Tag(142192)) & HiddenStrings.Tag(150660) & DatTx.Text & HiddenStrings.Tag(330214) & KhadmaTypCb.Text & HiddenStrings.Tag(330250) & ToInt(AmelIDTx.Text, 0) & HiddenStrings.Tag(134484) & ToInt(AqarIDTx.Text, 0) & HiddenStrings.Tag(184604) & AqarNoTX.Text & HiddenStrings.Tag(150524) & AqarNamATX.Text & HiddenStrings.Tag(318544) & TypTx.Text & ToInt(AqarIDTx.Text, 0) & HiddenStrings.Tag(330278) & ToInt(MalkIDTx.Text, 0) & HiddenStrings.Tag(330308) & ToDbl(MountTx.Text) & HiddenStrings.Tag(330332) & ByanTx.Text & HiddenStrings.Tag(134628) & TypTx.Text & HiddenStrings.Tag(330356) & ToInt(KhadmaIDTx.Text, 0)
            SQLstring = QryDo.RunDml((SQLstr), False)
            If SQLstring = HiddenStrings.Tag(130146) Then
                ' The same save-and-restore of the type combo as in BDelt_Click. Afterwards the
                ' form returns to view mode and EndEdit commits the bound row.
                Dim Kdtd As String = KhadmaTypCb.Text
                ZenmeRixDataSet.Servc_Fil.Rows.Clear()
                OleDbDataAdapter1.Fill(ZenmeRixDataSet.Servc_Fil)
                KhadmaTypCb.Text = (Kdtd)
                TrnReplc(True, False)
                BindingSource1.EndEdit()
            Else : MsgBox(SQLstring, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
End Class
