' Runs a record form that switches between a browse mode and an edit mode. BNew and BEdt call
' ActButtons(False, True) to open the fields for editing, and BExt_Click calls ActButtons(True,
' False) to return to browsing. The text of BExt also acts as the mode flag: ActButtons sets it
' from whether BSav is enabled, and BExt_Click reads it to decide whether to cancel the edit or
' close the form. SQL1168 holds the record number being edited, or is empty for a new record. The
' key handler maps function and arrow keys onto the same buttons.
Partial Public Class Mard
    Inherits Form

#Region  "Form Define"
    Private ReadOnly Moreg As New ClssQyery
    Dim SQL1168 As String
    ''' <summary>
    ''' Holds the NshatMardCB text only while ActButtons refills the Mard table.
    ''' </summary>
    Dim vNot As String
    Dim SQLAmarNam As String
    ''' <summary>
    ''' Parameter e is true in browse mode and n is true in edit mode; callers always pass opposite
    ''' values. Each action button is enabled only when SettForm.SignAqar contains its marker
    ''' string. A button whose marker is absent keeps its current state.
    ''' </summary>
    Private Sub ActButtons(ByVal e As Boolean, ByVal n As Boolean)
        Try
            If Not SettForm.SignAqar.Contains("1033") Then
                Me.Close()
            End If
            If SettForm.SignAqar.Contains("1041") Then
                Me.BNew.Enabled = e
            End If
            If SettForm.SignAqar.Contains("1056") Then
                Me.BEdt.Enabled = e
            End If
            If SettForm.SignAqar.Contains("1087") Then
                Me.BDelt.Enabled = e
            End If
            If SettForm.SignAqar.Contains("1094") Then
                Me.BFind.Enabled = e
                Me.Tnql.Enabled = e
            End If
            If SettForm.SignAqar.Contains("1PrntCustAmawl") Then
                Me.BPrnt.Enabled = e
            End If

            Me.BSav.Enabled = n
            Me.BReport.Enabled = e
            Me.MalkNew.Enabled = n
            Me.MalkBros.Enabled = n

            Me.MesahTx.ReadOnly = e
            Me.AqarNoTx.ReadOnly = e
            Me.WaghhCB.Enabled = n
            Me.TashtebTypCB.Enabled = n
            Me.SomPricTx.ReadOnly = e
            Me.HamamatTx.Enabled = n
            Me.KahrbaadadTx.Enabled = n
            Me.MdakhlAddTx.Enabled = n
            Me.TakeefCB.Enabled = n
            Me.AqarStatCB.Enabled = n
            Me.RomAddTx.Enabled = n
            Me.EgarNoTaxTx.ReadOnly = e
            Me.AqarNoTx.ReadOnly = e
            Me.NotsTx.ReadOnly = e

            Me.Add_New.Text = ""
            Me.EgarNoTaxTx.ReadOnly = e
            Me.AqdEgar.Enabled = e
            ' Because n sets BSav, BExt shows Txt132728 exactly while editing, and BExt_Click
            ' relies on that text.
            If Me.BSav.Enabled = True Then
                Me.BExt.Text = Txt132728
            Else
                Me.BExt.Text = Txt132750
            End If
            ' The city selection is saved before the filter changes and put back afterwards, so
            ' the refresh does not leave a different city selected.
            Dim LastCity As Integer = CityCb.SelectedValue
            If e = True Then
                MwakaleinBindingSource.Filter = ""
            Else
                ' While editing, the list is filtered on the selected country, with 0 used when no
                ' value converts.
                MwakaleinBindingSource.Filter = Txt179192 & ToInt(CountryCb.SelectedValue, 0) & Txt179218
            End If
            Me.CityCb.SelectedValue = LastCity
            ' Refilling the Mard table resets the combo text, so it is kept in vNot and put back
            ' after Fill.
            vNot = NshatMardCB.Text
            RomAddTable1BindingSource1.Mard.Rows.Clear()
            NqlATableAdapter1.Fill(RomAddTable1BindingSource1.Mard)

            Me.NshatMardCB.Text = vNot


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BNew_Click(ByVal e As Object, ByVal n As EventArgs) Handles BNew.Click
        Try
            ' Price, area and MrakezID are read before AddNew, because the new blank record clears
            ' the bound fields; they are copied back below.
            Dim Img As String = Moreg.TxtFn("Pics/Mard/M" & ToInt(MrakezIDTx.Text, 0) & "/" & BranchID & ".jpg", False)

            Dim EgarPric As Double = ToDbl(EgarPricTx.Text)
            Dim MesahL As Double = ToDbl(MesahTx.Text)
            Dim MrakzID As Integer = ToInt(MrakezIDTx.Text, 0)

            OldTitle = ""
            AqarBindingSource.AddNew()
            Me.AqarStatCB.Text = Txt183522
            SQL1168 = ""
            Me.AqarNoTx.Focus()
            ActButtons(False, True)
            Me.Add_New.Text = Txt134290
            Me.MesahTx.Text = MesahL
            Me.EgarPricTx.Text = EgarPric
            Me.MrakezIDTx.Text = MrakzID
            ' The number that ExtractNumber finds in Img is replaced by that number plus one. For
            ' example, if it yields "7" from "B7", the new number becomes "B8". Any failure sets
            ' the number to 1, after the form is already in edit mode.
            Me.AqarNoTx.Text = Replace(Img, ExtractNumber(Img), ToInt(ExtractNumber(Img), 0) + 1)
        Catch ex As Exception
            Me.AqarNoTx.Text = 1
        End Try
    End Sub
    Private Sub MoagrahCB_CheckedChanged(ByVal e As Object, ByVal n As EventArgs) Handles MoagrahCB.CheckedChanged
        Try

            If Me.MoagrahCB.Checked = True Then
                AkdStat(True)
            Else
                AkdStat(False)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub MalkBros_Click(ByVal e As Object, ByVal n As EventArgs) Handles MalkBros.Click
        Try


            ShowBrowse(Txt249004 & BranchID, Txt249238, Txt154432)
            ' Only an OK result from the browse dialog copies the chosen SelectedCustId.
            If CustBros.DialogResult = DialogResult.OK Then
                Me.MrakezIDTx.Text = SelectedCustId
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BEdt_Click(ByVal e As Object, ByVal n As EventArgs) Handles BEdt.Click
        Try
            ' The record's name, activity and number are captured before editing starts, and
            ' SQL1168 keeps the original number.
            OldTitle = AmarNamTx.Text & Txt249258 & NshatMardCB.Text & Txt130172 & Me.AqarNoTx.Text
            SQL1168 = AqarNoTx.Text
            ActButtons(False, True)
            Me.Add_New.Text = Txt134414
            Me.AqdEgar.Enabled = False
            ' This runs after ActButtons, which has just enabled MalkBros, so the checkbox can
            ' override it.
            If Me.MoagrahCB.Checked = True Then Me.MalkBros.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BExt_Click(ByVal e As Object, ByVal n As EventArgs) Handles BExt.Click
        Try
            ' With the Txt132728 text the form is editing: the pending changes are discarded and
            ' browse mode returns. The form closes if no records remain.
            If Me.BExt.Text = Txt132728 Then
                AqarBindingSource.CancelEdit()
                ActButtons(True, False)
                If AqarBindingSource.Count = 0 Then
                    Me.Close()
                End If
            Else
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub TakeefCB_CheckedChanged(ByVal e As Object, ByVal n As EventArgs) Handles TakeefCB.CheckedChanged
        Try
            If Me.TakeefCB.Checked = True Then
                TakeefCB.Text = Txt184006
            Else
                TakeefCB.Text = Txt183182
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub Mard3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Errors are ignored so that a shortcut to a disabled or failing button does nothing.
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                ' Return
                e.SuppressKeyPress = True
                ' Enter is swallowed and replaced by the keys in Txt132770.
                SendKeys.Send(Txt132770)
            Case Keys.F2
                ' F2 = New
                Me.BNew.PerformClick()
            Case Keys.F3
                ' F3 = Edit
                Me.BEdt.PerformClick()
            Case Keys.F5
                ' F5 = Save
                Me.BSav.PerformClick()
            Case Keys.F7
                ' F7 = Find
                Me.BFind.PerformClick()
            Case Keys.F8
                ' F8 = Delete
                Me.BDelt.PerformClick()
            Case Keys.F9
                ' F9 = Print
                Me.BPrnt.PerformClick()
            Case Keys.Escape
                ' Escape = Exit
                Me.BExt.PerformClick()
            ' The arrow keys are mapped as Left to MovNxt, Up to MovLast, Right to Movprv and Down
            ' to MovFrst.
            Case Keys.Left
                Me.MovNxt.PerformClick()
            Case Keys.Up
                Me.MovLast.PerformClick()
            Case Keys.Right
                Me.Movprv.PerformClick()
            Case Keys.Down
                Me.MovFrst.PerformClick()
        End Select
    End Sub
#End Region
End Class
