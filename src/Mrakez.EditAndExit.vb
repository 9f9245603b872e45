' Fills customer fields from a browse dialog, starts and cancels record editing, and maps keys to
' the form's buttons. The edit handler records the current number and name before switching modes.
' The exit handler reads its own caption: with one caption it cancels the pending edit on
' MrakezBindingSource, otherwise it closes the form. Two checkboxes swap between two resource
' captions as they toggle. The KeyDown handler forwards shortcuts through PerformClick, so each
' key does exactly what its button does.
Partial Public Class Mrakez
    Inherits System.Windows.Forms.Form

    Private Sub MalkBros_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MalkBros.Click
        Try
            ' The three boxes are filled only when CustBros reports OK, so cancelling the browse
            ' leaves them unchanged.
            ShowBrowse(LangObj.E004 & BranchId, LangObj.E001 + "Brosha_Frm", LangObj.E002)
            If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                ' The ID comes from SelectedCustId, while number and name are read from the
                ' dialog's own controls.
                MalkIDTx.Text = SelectedCustId
                MalkNoTx.Text = CustBros.BrosNo.Text
                MalkNamATx.Text = CustBros.BrosNam.Text
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' These hold the number and name captured when editing begins in BEdt_Click.
    ''' </summary>
    Dim OldAqarNo As String
    Dim OldAqarName As String
    Private Sub BEdt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BEdt.Click
        Try
            ' Values are captured before GobtnsEgr runs, so they reflect the record as it was
            ' before editing.
            OldAqarNo = AqarNoTx.Text
            OldAqarName = AqarNamATx.Text
            GobtnsEgr(False, True)
            Add_New.Text = My.Resources.E027
            AqdEgar.Enabled = False
            ' Any text IsDate cannot parse, including an empty box, leaves the date picker
            ' unchecked.
            If IsDate(DatTx.Text) Then DatDP.Checked = True Else DatDP.Checked = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub MasadCB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MasadCB.CheckedChanged
        Try
            If MasadCB.Checked = True Then
                MasadCB.Text = My.Resources.E018
            Else
                MasadCB.Text = My.Resources.E017
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TakeefCB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TakeefCB.CheckedChanged
        Try
            If TakeefCB.Checked Then
                TakeefCB.Text = My.Resources.E018
            Else
                TakeefCB.Text = My.Resources.E017
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BExt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BExt.Click
        Try
            If BExt.Text = My.Resources.E021 Then
                MrakezBindingSource.CancelEdit()
                GobtnsEgr(True, False)
                ' If the source has no rows after the cancel, the form closes instead of staying
                ' on an empty view.
                If MrakezBindingSource.Count = 0 Then Me.Close()
            Else
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub Mrakez_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' A failing shortcut is ignored silently rather than shown in a message box as in the
        ' other handlers.
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                ' Suppressing the key press keeps Enter from reaching the focused control, and the
                ' sent Tab moves focus onward.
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
                BPrnt.PerformClick()
            Case Keys.Escape
                BExt.PerformClick()
            ' The arrow keys map as written: Left to MovNxt, Right to Movprv, Up to MovLast and
            ' Down to MovFrst.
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

End Class
