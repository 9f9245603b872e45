' Runs the add, edit, cancel and keyboard-shortcut paths of the Arady form, and switches the
' controls between browsing and editing. Every path ends in VlusDs, which enables or locks
' controls through two flags and sets the exit button's caption. BExt_Click reads that caption to
' decide whether to cancel the pending edit or close the form. The shared state is
' AradyBindingSource and the fields AqarNoArb and TstRqm, which BNew_Click clears and
' btnEdit_Click fills from the current record.
Imports System.Resources
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Partial Public Class Arady
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One dialog instance kept for the form's lifetime; VlusDs sets its Filter each time the mode
    ''' changes.
    ''' </summary>
    Private ReadOnly ImgOpnDlg As New OpenFileDialog
    ''' <summary>
    ''' A is the browse flag: it enables navigation and report buttons and makes text boxes
    ''' read-only. B is the edit flag: it enables saving and the pickers. The handlers here pass
    ''' (False, True) to start an edit and (True, Nothing) to go back to browsing.
    ''' </summary>
    Private Sub VlusDs(ByVal A As Boolean, ByVal B As Boolean)
        Try
            ' Without code 1848 the form is closed, but the lines below still run on the closing
            ' form.
            If Not SettForm.SignAqar.Contains("1848") Then
                Me.Close()
            End If
            ' Buttons guarded by a code keep their earlier Enabled state when the code is absent.
            If SettForm.SignAqar.Contains("1849") Then
                BNew.Enabled = A
            End If
            If SettForm.SignAqar.Contains("1850") Then
                BEdt.Enabled = A
            End If

            If SettForm.SignAqar.Contains("1851") Then
                BDelt.Enabled = A
            End If

            If SettForm.SignAqar.Contains("1852") Then
                BFind.Enabled = A
                Tnql.Enabled = A
            End If

            If SettForm.SignAqar.Contains("1853") Then
                BPrnt.Enabled = A
            End If

            BSav.Enabled = B
            BReport.Enabled = A
            MalkNew.Enabled = B
            MalkBros.Enabled = B

            SakNoTx.ReadOnly = A
            DatDP.Enabled = B
            WaghhCB.Enabled = B
            SomPricTx.ReadOnly = A
            RkhstBnaCB.Enabled = B

            MrafqeOkhraTx.ReadOnly = A
            LoctionTx.ReadOnly = A
            KhrabaCB.Enabled = B
            AqarStatCB.Enabled = B
            MaaCB.Enabled = B
            AsfltCB.Enabled = B
            TasrifCB.Enabled = B
            EgarNoTaxTx.ReadOnly = A
            ShmalTolTx.ReadOnly = A
            GnobTolTx.ReadOnly = A
            ShrqTolTx.ReadOnly = A
            GrbTolTx.ReadOnly = A
            MesahTx.ReadOnly = A
            AqarNoTx.ReadOnly = A
            AqarNamATx.ReadOnly = A
            AdresATx.ReadOnly = A
            CountryCb.Enabled = B
            CityCb.Enabled = B
            LoctionTx.ReadOnly = A
            NotsTx.ReadOnly = A
            AqarGhrdTX.ReadOnly = A
            EgarNoTaxTx.ReadOnly = A
            AqdEgar.Enabled = A
            Add_New.Text = ""

            DatDP.ShowCheckBox = B

            DatTx.Visible = A
            ' BExt_Click compares against this caption, so it must stay in step with BSav.Enabled.
            If BSav.Enabled Then
                BExt.Text = "إلغاء"
            Else
                BExt.Text = "خروج"
            End If

            ' The city selection is read before the filter change and written back afterwards, so
            ' CityCb ends with the value it had on entry.
            Dim SelCit As Integer = CityCb.SelectedValue
            If A Then
                ImgOpnDlg.Filter = ""
            Else
                ImgOpnDlg.Filter = "ملفات عريضة الصور (JPEG) | *" & CStr(ToInt(CStr(CountryCb.SelectedValue), 0)) & """"
            End If

            CityCb.SelectedValue = SelCit

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub BNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BNew.Click
        Try
            ' The base code comes from the database before AddNew, so a failed query jumps to the
            ' Catch before a row is added.
            Dim M = Qry.TxtFn("Select dbo.B_AqarCod(" & WorkYear & ") return_value", False)
            AradyBindingSource.AddNew()
            AqarStatCB.Text = "شاغر"
            ' Nothing converts to False here, so the new record starts with no date checked.
            DatDP.Checked = Nothing
            TstRqm = ""
            Add_New.Text = ""
            AqarNoArb = ""
            AqarNamATx.Focus()
            VlusDs(False, True)

            ' Replace changes every occurrence of the number ExtractNumber yields. If it yields
            ' "7", each "7" in M becomes "8".
            AqarNoTx.Text = Replace(M, ExtractNumber(M), CStr(ToInt(ExtractNumber(M), 0) + 1))

        Catch
            ' Any failure in the block, not only in the number step, leaves the code as 1.
            AqarNoTx.Text = 1
        End Try
    End Sub

    Private Sub MalkBros_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MalkBros.Click
        Try
            ShowBrowse("Select Namae,Taktnb,Adrssa,HufzCod,Codno as [كود]  From Moalkas Where AqarNo=" & WorkYear,
                    "", "Moalkas")
            ' Fields are copied only when the browse dialog was confirmed; otherwise the owner
            ' boxes keep their values.
            If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                MalkIDTx.Text = SelectedCustId
                MalkNoTx.Text = CustBros.BrosNo.Text
                MalkNamATx.Text = CustBros.BrosNam.Text
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BEdt.Click
        Try
            ' Holds the number and name as they were before editing. BNew_Click sets both to empty
            ' strings, so they tell an edit apart from a new record.
            AqarNoArb = AqarNoTx.Text
            TstRqm = AqarNamATx.Text
            VlusDs(False, True)

            Add_New.Text = ""
            ' Runs after VlusDs so it overrides what VlusDs enabled; Nothing converts to False.
            AqdEgar.Enabled = Nothing
            If MoagrahCB.Checked Then MalkBros.Enabled = Nothing

            ' The picker's checkbox follows whether the stored date text parses as a date.
            If IsDate(DatTx.Text) Then
                DatDP.Checked = True
            Else
                DatDP.Checked = Nothing
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub KhrabaCB_CheckedChanged(sender As Object, e As EventArgs) Handles KhrabaCB.CheckedChanged
        Try
            If KhrabaCB.Checked = True Then
                KhrabaCB.Text = "خراب"
            Else
                KhrabaCB.Text = "جيد"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub BExt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BExt.Click
        Try
            If BExt.Text = "إلغاء" Then
                AradyBindingSource.CancelEdit()
                VlusDs(True, Nothing)
                ' When cancelling leaves no rows, for example after cancelling the first record of
                ' an empty source, there is nothing to browse, so the form closes.
                If AradyBindingSource.Count = 0 Then Close()
            Else
                Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub Arady_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' Errors raised by the triggered button handlers are ignored here, so a failing shortcut
        ' does nothing visible.
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                e.SuppressKeyPress = True
                SendKeys.Send("")
            ' Each shortcut calls PerformClick, so it runs the same handler as clicking the
            ' button.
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
