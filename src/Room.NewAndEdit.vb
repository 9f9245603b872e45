' Partial form class that switches a record editor between browse mode and new/edit mode, with
' records reached through MalkBindSor and AqarElecDataSet. FrmSetng is the single switch: BNew and
' BEdt call it with (False, True) to open the inputs, and BExtClick calls it with (True, False) to
' go back to browsing. The caption of BExt doubles as the mode flag, since FrmSetng writes one of
' two fixed strings there and BExtClick compares against the first. The key handler maps function
' keys and arrows onto these same buttons.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Partial Public Class Room
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Query helper whose TxtFn returns a single text value, used by BNew to find the number the
    ''' new record builds on.
    ''' </summary>
    Private ReadOnly TxtSrch As New ClssQyery
    ''' <summary>
    ''' Record number at the time editing began, or empty when adding a new record.
    ''' </summary>
    Dim AqarNoTxOld As String
    Dim AsasTxOld As String
    Dim NameTxNew As String
    ''' <summary>
    ''' Cnt1 true means browse mode and CntBtn true means editing; callers pass them as opposites. A
    ''' button tied to a code in SettForm.SignAqar changes only when that code is present, so
    ''' otherwise it keeps its current state. When "531" is missing, Close is requested but the
    ''' remaining steps still run.
    ''' </summary>
    Private Sub FrmSetng(ByVal Cnt1 As Boolean, ByVal CntBtn As Boolean)
        Try

            If Not (SettForm.SignAqar.Contains("531")) Then
                Me.Close()
            End If

            If SettForm.SignAqar.Contains("532") Then
                BNew.Enabled = Cnt1
            End If

            If SettForm.SignAqar.Contains("533") Then
                BEdt.Enabled = Cnt1
            End If
            If SettForm.SignAqar.Contains("534") Then
                BDelt.Enabled = Cnt1
            End If
            If SettForm.SignAqar.Contains("535") Then
                BFind.Enabled = Cnt1
                Tnql.Enabled = Cnt1
            End If


            If SettForm.SignAqar.Contains("536") Then
                BPrnt.Enabled = Cnt1
            End If


            ' BSav is enabled only while editing, and the caption picked just below depends on
            ' this.
            BSav.Enabled = CntBtn

            BReport.Enabled = Cnt1

            MalkNew.Enabled = CntBtn
            MalkBros.Enabled = CntBtn

            MesahTx.ReadOnly = Cnt1
            AqarNoTx.ReadOnly = Cnt1
            WaghhCB.Enabled = CntBtn
            TashtebTypCB.Enabled = CntBtn
            AsasCB.Enabled = CntBtn
            SomPricTx.ReadOnly = Cnt1
            HamamatCb.Enabled = CntBtn
            KahrbaadadTx.Enabled = CntBtn
            SharfatCb.Enabled = CntBtn
            TabeqNoTx.Enabled = CntBtn
            TakeefCB.Enabled = CntBtn
            AqarStatCB.Enabled = CntBtn
            MatabkhCB.Enabled = CntBtn
            GazeCB.Enabled = CntBtn

            EgarNoTaxTx.ReadOnly = Cnt1
            AqarNoTx.ReadOnly = Cnt1

            NotsTx.ReadOnly = Cnt1
            Add_New.Text = ""

            EgarNoTaxTx.ReadOnly = Cnt1
            AqdEgar.Enabled = Cnt1

            ' BExtClick compares BExt.Text against this exact literal, so both strings must stay
            ' identical.
            If BSav.Enabled Then
                BExt.Text = "Ø¥ÙÙØ§ÙØ§â – "
            Else
                BExt.Text = "Ø®ÙÙÙØ¬â – "
            End If

            ' The city selection is read before the filter assignment and written back after it,
            ' so it ends unchanged.
            Dim CityIdTmp As Integer = CInt(CityCb.SelectedValue)
            If Cnt1 Then

                ImgFn1.Filter = ""
            Else
                ImgFn1.Filter = "Ø§ÙØµÙØ± |*.jpg;*.png;*.gif*|Ø®ÙØ§Ø±Ø¬â " & CStr(ToInt(CStr(CountryCb.SelectedValue), 0)) & "â "
            End If
            CityCb.SelectedValue = CityIdTmp

            ' The AsasCB text is kept while the Room table is cleared and refilled, then put back.
            AsasTxOld = AsasCB.Text

            AqarElecDataSet.Room.Rows.Clear()
            OleDbDataAdapter2.Fill(AqarElecDataSet.Room)
            AsasCB.Text = AsasTxOld

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Area, price and owner id are read before AddNew and written back afterwards, because AddNew
    ''' moves the bound controls to a new empty row.
    ''' </summary>
    Private Sub BNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BNew.Click
        Try

            Dim AqarNoTxTmp As String
            ' Text returned for the current owner and branch, used as the base for the next record
            ' number.
            AqarNoTxTmp = TxtSrch.TxtFn("Select T.* from Sakan as T where AmaerID=" & CStr(ToInt(AmaerIDTx.Text, 0)) & " and Offices_ID =" & CStr(BranchId) & "", False)


            Dim MesahTxtmp As Double
            Dim EgarPricTxtmp As Double
            Dim AmaerIDTxtmp As Integer

            EgarPricTxtmp = ToDbl(EgarPricTx.Text)
            MesahTxtmp = ToDbl(MesahTx.Text)
            AmaerIDTxtmp = ToInt(AmaerIDTx.Text, 0)
            NameTxNew = ""

            MalkBindSor.AddNew()

            AqarStatCB.Text = "Ø¬Ø¯ÙØ¯â– "

            AqarNoTxOld = ""

            AqarNoTx.Focus()

            FrmSetng(False, True)
            Add_New.Text = "Ø¬Ø¯ÙØ¯â– "

            MesahTx.Text = CStr(MesahTxtmp)
            EgarPricTx.Text = CStr(EgarPricTxtmp)
            AmaerIDTx.Text = CStr(AmaerIDTxtmp)
            ' The numeric part is incremented in place, so a returned "A12" with extracted "12"
            ' becomes "A13". If any step throws, the number falls back to 1.
            AqarNoTx.Text = Replace(AqarNoTxTmp, ExtractNumber(AqarNoTxTmp), CStr(ToInt(ExtractNumber(AqarNoTxTmp), 0) + 1))

        Catch ex As Exception
            AqarNoTx.Text = CStr(1)
        End Try

    End Sub

    Private Sub MoagrahCBCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoagrahCB.CheckedChanged
        Try
            ' The check state is passed straight through to UpdateAqdText.
            If MoagrahCB.Checked Then
                UpdateAqdText(True)
            Else
                UpdateAqdText(False)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub MalkBros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MalkBros.Click
        Try
            ShowBrowse("Select * From AmaerVw Where Offices_ID=" & CStr(BranchId), "Ø¨ÙØ§ØªØ± Ø§ÙØ¹ÙÙØ§Ø¡â– ", "Ø¨ÙØ§ØªØ±IDâ– ")
            ' The id is copied only when the browse dialog closes with OK.
            If CustBros.DialogResult = System.Windows.Forms.DialogResult.OK Then
                AmaerIDTx.Text = CStr(SelectedCustId)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BEdtClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BEdt.Click
        Try
            ' The composite name and the old number are captured before FrmSetng makes the fields
            ' editable.
            NameTxNew = AmarNamTx.Text & "â – (" & AsasCB.Text & ")â – (" & AqarNoTx.Text
            AqarNoTxOld = AqarNoTx.Text

            FrmSetng(False, True)
            Add_New.Text = "ØªØ¹Ø¯ÙÙ"
            AqdEgar.Enabled = False

            ' This runs after FrmSetng enabled MalkBros, so when MoagrahCB is checked the owner
            ' cannot be changed during an edit.
            If MoagrahCB.Checked Then
                MalkBros.Enabled = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TakeefCB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TakeefCB.CheckedChanged
        Try
            If TakeefCB.Checked Then

                TakeefCB.Text = "Ø´Ø±Ø·Ðâ– "
            Else
                TakeefCB.Text = "ØªÙÙÙØ³â– "
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BExtClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BExt.Click
        Try
            ' In edit mode Escape or Exit discards the pending row and returns to browse mode. The
            ' form closes only if no records remain.
            If BExt.Text = "Ø¥ÙÙØ§ÙØ§â – " Then
                MalkBindSor.CancelEdit()
                FrmSetng(True, False)
                If MalkBindSor.Count = 0 Then
                    Me.Close()
                End If
            Else
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub AqarBck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' A failing PerformClick is skipped instead of being reported.
        On Error Resume Next

        Select Case e.KeyCode
            ' Enter is swallowed and turned into Tab, so it moves focus instead of triggering a
            ' default action.
            Case Keys.Enter : e.SuppressKeyPress = True : SendKeys.Send("{TAB}")
            Case Keys.F2 : BNew.PerformClick()
            Case Keys.F3 : BEdt.PerformClick()
            Case Keys.F5 : BSav.PerformClick()
            Case Keys.F7 : BFind.PerformClick()
            Case Keys.F8 : BDelt.PerformClick()
            Case Keys.F9 : BPrnt.PerformClick()
            Case Keys.Escape : BExt.PerformClick()
            Case Keys.Left : MovNxt.PerformClick()
            Case Keys.Up : MovLast.PerformClick()
            Case Keys.Right : Movprv.PerformClick()
            Case Keys.Down : MovFrst.PerformClick()

        End Select
    End Sub

End Class
