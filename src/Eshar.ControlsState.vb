' Switches the form's buttons and input fields between browsing and editing, gated by permission
' codes found in SettForm.SignAqar. Any exception is shown in a message box, and the form then
' closes.
Imports System.Data.OleDb
Partial Public Class Eshar
    Inherits System.Windows.Forms.Form

    Friend WithEvents EsharCmd As OleDbCommand
    Friend WithEvents EsharCmd2 As OleDbCommand
    Friend WithEvents EsharAdapter As OleDbDataAdapter
    Friend WithEvents AmarMenu As System.Windows.Forms.ContextMenuStrip

    Private Sub SetControlsState(ByVal viewState As Boolean, ByVal editState As Boolean)
        Try
            ' Close does not leave this Sub, so the remaining steps still run after the form is
            ' told to close.
            If (Not SettForm.SignAqar.Contains("51")) Then
                Me.Close()
            End If
            ' When a code from 52 to 56 is absent, its button keeps whatever Enabled state it
            ' already had.
            If (SettForm.SignAqar.Contains("52")) Then
                BNew.Enabled = viewState
            End If
            If (SettForm.SignAqar.Contains("53")) Then
                BEdt.Enabled = viewState
            End If
            If (SettForm.SignAqar.Contains("54")) Then
                BDelt.Enabled = viewState
            End If
            If (SettForm.SignAqar.Contains("55")) Then
                Me.BFind.Enabled = viewState
                Me.Tnql.Enabled = viewState
            End If
            If (SettForm.SignAqar.Contains("56")) Then
                BPrnt.Enabled = viewState
            End If
            ' These editing controls follow editState whatever the permission codes say.
            BSav.Enabled = editState
            EsharTypCb.Enabled = editState
            DatDP.Enabled = editState
            EsharNoTx.ReadOnly = viewState
            ModoaTx.ReadOnly = viewState
            Add_New.Text = ""
            DatTx.Visible = viewState
            Botn_Bros1.Enabled = editState
            ' The exit button reads "cancel" while saving is possible and "close" otherwise.
            If BSav.Enabled = True Then
                BExt.Text = "إلغاء"
            Else
                BExt.Text = "إغلاق"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
            Me.Close()
        End Try
    End Sub

End Class
