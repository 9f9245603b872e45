' Handles the Shaqaqe record form's new-record, cancel and exit, owner browsing, checkbox captions
' and keyboard shortcuts. LockForm switches between view and edit mode. BNew_Click calls it with
' (False, True) to start an entry, and BExt_Click calls it with (True, False) to go back to
' viewing. Each call also refills ZenmeRixDataSet1.Shaqaqe through OleDbDataAdapter2.
' HandelKeyDown turns function and arrow keys into button clicks, so keyboard actions follow the
' same paths as the buttons.
Imports System.ComponentModel
Imports System.Data.SqlClient

Partial Public Class Shaqaqe
    Inherits System.Windows.Forms.Form
    Private ReadOnly OpenFileDialog1 As New OpenFileDialog

    '-------------------------------------------------
    Private ReadOnly Qr As New ClssQyery
    ''' <summary>
    ''' Holds the AsasCB text across the dataset refill in LockForm so it can be put back after the
    ''' rebind.
    ''' </summary>
    Dim AsasTxt As String
    ''-------------------------------------------------
    Private Sub LockForm(ByVal Vew As Boolean, ByVal Edt As Boolean)
        Try

            ' Close is only requested here, and the rest of the method still runs afterwards.
            If Not SettForm.SignAqar.Contains("TGdadAqar") Then Close()
            ' These buttons change only when the permission token is present; without it they keep
            ' their previous state.
            If SettForm.SignAqar.Contains("TGdaddirct") Then BNew.Enabled = Vew
            If SettForm.SignAqar.Contains("TGdaddirct") Then BEdt.Enabled = Vew
            If SettForm.SignAqar.Contains("TGdaddirct") Then BDelt.Enabled = Vew
            If SettForm.SignAqar.Contains("TGdaddirct") Then
                BFind.Enabled = Vew
                Tnql.Enabled = Vew
            End If
            If SettForm.SignAqar.Contains("TGdaddirct") Then BPrnt.Enabled = Vew
            BSav.Enabled = Edt
            BReport.Enabled = Vew
            MalkNew.Enabled = Edt
            MalkBros.Enabled = Edt
            AqdEgar.Enabled = Vew

            MesahTx.ReadOnly = Vew
            AqarNoTx.ReadOnly = Vew

            KahrbaadadTx.Enabled = Edt
            WaghhCB.Enabled = Edt
            TashtebTypCB.Enabled = Edt
            AsasCB.Enabled = Edt
            SomPricTx.ReadOnly = Vew
            NomAddTx.Enabled = Edt
            MatabkhAddTx.Enabled = Edt
            MaishaAddTx.Enabled = Edt
            HamamatAddTx.Enabled = Edt
            MagalsAddTx.Enabled = Edt
            SharfatAddTx.Enabled = Edt
            TabeqNoTx.Enabled = Edt

            GrafSumTx.Enabled = Edt
            TakeefCB.Enabled = Edt
            AqarStatCB.Enabled = Edt
            MatabkhRofofCB.Enabled = Edt
            GazeCB.Enabled = Edt

            VatTaxTx.ReadOnly = Vew
            EgarNoTaxTx.ReadOnly = Vew

            AqarNoTx.ReadOnly = Vew
            NotsTx.ReadOnly = Vew
            Add_New.Text = ""
            ' BExt_Click reads this caption to decide between cancelling the entry and closing the
            ' form.
            If BSav.Enabled = True Then
                BExt.Text = "الغاء"
            Else
                BExt.Text = "خروج"
            End If
            ' The city selection is saved here and restored after the refill, because refilling
            ' the bound table can change the combo's value.
            Dim m As Integer = CityCb.SelectedValue
            If Vew = True Then
                OpenFileDialog1.Filter = ""
            Else
                OpenFileDialog1.Filter = "جميع الملفات ( * ) |*|Images (*.jpg)|*.jpg" & ToInt(CountryCb.SelectedValue, 0) & ""
            End If
            CityCb.SelectedValue = m
            AsasTxt = AsasCB.Text
            ' Clearing before Fill keeps reloaded rows from being appended to the existing ones.
            ZenmeRixDataSet1.Shaqaqe.Rows.Clear()
            OleDbDataAdapter2.Fill(ZenmeRixDataSet1.Shaqaqe)

            AsasCB.Text = AsasTxt
        Catch ex As Exception

        End Try
    End Sub
    ''-------------------------------------------------
    Private Sub BNew_Click(sender As Object, e As EventArgs) Handles BNew.Click
        Try
            ' Gets the highest existing AqarNo as text for the current owner code and WorkYear,
            ' which is the base for the next number.
            Dim A As String = Qr.TxtFn("SELECT Max(AqarNo) FROM Shaqaqe WHERE (CmpCod = '" & ToInt(AmaerIDTx.Text, 0) & "') AND (YrCode = '" & WorkYear & "')", False)
            ' These values are captured before AddNew, because the new bound row replaces the
            ' bound text boxes; they are written back after LockForm.
            Dim B As Double = ToDbl(EgarPricTx.Text)   'إيجار فعلي
            Dim C As Double = ToDbl(MesahTx.Text)   'متر
            Dim D As Integer = ToInt(AmaerIDTx.Text, 0)   'كود المالك
            '=================
            SqlUNo = ""
            TasgelAqarBindingSource.AddNew()

            '========================================
            AqarStatCB.Text = "ايجار" 'ايجار فعلي

            Add_New.Text = ""
            OldAqarNo = ""
            AqarNoTx.Focus()
            LockForm(False, True)
            ''----------------------------

            MesahTx.Text = C
            EgarPricTx.Text = B
            AmaerIDTx.Text = D

            ' Replaces the numeric part returned by ExtractNumber with that number plus one, so
            ' any text around it is kept.
            AqarNoTx.Text = Replace(A, ExtractNumber(A), ToInt(ExtractNumber(A), 0) + 1)
        Catch ex As Exception
            ' Any failure above, including during the numbering, falls back to record number 1.
            AqarNoTx.Text = 1

        End Try
    End Sub

    Private Sub MoagrahCB_CheckedChanged(sender As Object, e As EventArgs) Handles MoagrahCB.CheckedChanged
        Try
            If MoagrahCB.Checked = True Then
                ' The checkbox state is passed straight to SetAkdState.
                SetAkdState(True)
            Else
                SetAkdState(False)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub MalkBros_Click(sender As Object, e As EventArgs) Handles MalkBros.Click
        Try
            ' AmaerIDTx is updated only when the browse dialog ends with OK.
            ShowBrowse("Where CmpCod = '" & WorkYear, "", "MstagryTbl")
            If CustBros.DialogResult = System.Windows.Forms.DialogResult.OK Then
                AmaerIDTx.Text = SelectedCustId
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TakeefCB_CheckedChanged(sender As Object, e As EventArgs) Handles TakeefCB.CheckedChanged
        Try
            If TakeefCB.Checked = True Then
                ' The checkbox caption follows its state: one caption when checked and the other
                ' when unchecked.
                TakeefCB.Text = "اشتراك"
            Else
                TakeefCB.Text = "عدد"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BExt_Click(sender As Object, e As EventArgs) Handles BExt.Click
        Try
            If BExt.Text = "الغاء" Then
                ' Discards the pending row and returns to view mode; if no rows remain, the form
                ' closes because there is nothing to show.
                TasgelAqarBindingSource.CancelEdit()
                LockForm(True, False)

                If TasgelAqarBindingSource.Count = 0 Then Me.Close()
            Else
                Me.Close()
            End If
            '================================================
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''-------------------------------------------------
    '***  Handel Key down   ****'
    Private Sub HandelKeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' On Error Resume Next means a failure in any triggered click is ignored and never
        ' reported.
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                ' Suppressing the key press stops Enter from reaching the focused control.
                e.SuppressKeyPress = True
                SendKeys.Send("")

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

            ' Arrow keys map Left to next, Up to last, Right to previous and Down to first.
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
