' Event handlers for a data-entry form that picks an owner through a browse dialog, switches into
' edit mode, toggles checkbox captions, cancels or closes, and maps function and arrow keys to its
' buttons. Edit mode is entered with SetEditMode(False, True) in BEdt_Click and left with
' SetEditMode(True, False) in BExt_Click. BEdt_Click stores the record number and name in Aqar and
' OldAqarNam before editing starts.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Partial Public Class Amaer
    Inherits Form
    
    Dim QcrImWd4G1E, vEEIm2eg7Mp As String

    Private Sub MalkBros_Click(sender As Object, e As EventArgs) Handles MalkBros.Click
        Try
            ' The first of the three strings has WorkYear appended, so the browse is tied to the
            ' current working year.
            ShowBrowse(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(154512) & CStr(WorkYear), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(154712), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(154730))
            ' The owner fields change only when the dialog returns OK. The ID comes from
            ' SelectedCustId, while the number and name are read from the dialog's own text boxes.
            If CustBros.DialogResult = DialogResult.OK Then
                MalkIDTx.Text = CStr(SelectedCustId)
                MalkNoTx.Text = CustBros.BrosNo.Text
                MalkNamATx.Text = CustBros.BrosNam.Text
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BEdt_Click(sender As Object, e As EventArgs) Handles BEdt.Click
        Try
            ' Keeps the record number and the name as they were before any edit.
            Aqar = AqarNoTx.Text
            OldAqarNam = AqarNamATx.Text
            SetEditMode(False, True)
            Add_New.Text = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(134414)
            AqdEgar.Enabled = False
            ' When MoagrahCB is checked, the owner cannot be changed while editing.
            If MoagrahCB.Checked Then MalkBros.Enabled = False
            ' The date picker's check box follows DatTx. Empty or unparsable text leaves it
            ' unchecked.
            If IsDate(DatTx.Text) Then
                DatDP.Checked = True
            Else
                DatDP.Checked = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub MasadCB_CheckedChanged(sender As Object, e As EventArgs) Handles MasadCB.CheckedChanged
        Try
            ' This handler and TakeefCB's switch between the same two captions by checked state.
            If MasadCB.Checked Then
                MasadCB.Text = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(184006)
            Else
                MasadCB.Text = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(183182)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TakeefCB_CheckedChanged(sender As Object, e As EventArgs) Handles TakeefCB.CheckedChanged
        Try
            If TakeefCB.Checked Then
                TakeefCB.Text = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(184006)
            Else
                TakeefCB.Text = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(183182)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BExt_Click(sender As Object, e As EventArgs) Handles BExt.Click
        Try
            ' When the button shows this caption it cancels: pending changes to the current item
            ' are dropped and view mode is restored.
            If BExt.Text = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(132728) Then
                Mst_BindingSource.CancelEdit()
                SetEditMode(True, False)
                ' For example, cancelling while no records remain closes the form.
                If Mst_BindingSource.Count = 0 Then Close()
            Else
                Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Keys reach this handler from child controls only when the form's KeyPreview is on.
    ''' </summary>
    Private Sub FormKeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Any error raised by a triggered button is silently skipped.
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Return
                ' Enter's default action is suppressed and replaced by a sent key sequence.
                e.SuppressKeyPress = True
                SendKeys.Send(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(132770))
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
            ' Left goes to next and Right to previous; Up goes to last and Down to first.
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
