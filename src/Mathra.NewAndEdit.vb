' Code-behind for the Mathra form's browse, new-record and edit modes. SetAllowences switches
' every button and field between browse mode and editing mode, and the BNew and BEdt handlers both
' call it. They also set the AqarNoFr and AqarFr fields: blank for a new record, the current
' values for an edit. Errors in most handlers are shown in a message box and are not rethrown.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Partial Public Class Mathra
    Inherits System.Windows.Forms.Form

    Private ReadOnly ImgOpenDlg As New OpenFileDialog
    ''' <summary>
    ''' E true gives browse mode, with text fields read-only and action buttons enabled; n true
    ''' enables the editing controls and Save. Callers pass opposite values.
    ''' </summary>
    Private Sub SetAllowences(E As Boolean, n As Boolean)
        Try


            ' The form closes unless this code is in SettForm.SignAqar; each of the next lines
            ' enables its button only when its own code is present.
            If Not SettForm.SignAqar.Contains(170838) Then Me.Close()
            If SettForm.SignAqar.Contains(170864) Then BNew.Enabled = E
            If SettForm.SignAqar.Contains(170888) Then BEdt.Enabled = E
            If SettForm.SignAqar.Contains(170912) Then BDelt.Enabled = E
            If SettForm.SignAqar.Contains(170936) Then BFind.Enabled = E : Tnql.Enabled = e
            If SettForm.SignAqar.Contains(170964) Then BPrnt.Enabled = E

            BSav.Enabled = n : BReport.Enabled = e : MalkNew.Enabled = n : MalkBros.Enabled = n


            SakNoTx.ReadOnly = E : DatDP.Enabled = n : AqarAgeTx.ReadOnly = E : WaghhCB.Enabled = n
            SomPricTx.ReadOnly = E : RomAddTx.Enabled = n : HamamatAddTx.Enabled = n
            MrafqeOkhraTx.ReadOnly = E

            LoctionTx.ReadOnly = E : KhrabaCB.Enabled = n
            AqarStatCB.Enabled = n : MaaBearCB.Enabled = n : AsfltCB.Enabled = n : MoashyRoomCB.Enabled = n : MstodaCB.Enabled = n
            EgarNoTaxTx.ReadOnly = E
            ShmalTolTx.ReadOnly = E : GnobTolTx.ReadOnly = E : ShrqTolTx.ReadOnly = E : GrbTolTx.ReadOnly = E

            MesahTx.ReadOnly = E : AqarNoTx.ReadOnly = E : AqarNamATx.ReadOnly = E : AdresATx.ReadOnly = E
            CountryCb.Enabled = n : CityCb.Enabled = n : LoctionTx.ReadOnly = E : NotsTx.ReadOnly = E
            AqarGhrdTX.ReadOnly = E : EgarNoTaxTx.ReadOnly = E
            AqdEgar.Enabled = E : Add_New.Text = ""
            DatDP.ShowCheckBox = n : DatTx.Visible = E
            ' The exit button's caption depends on whether Save was just enabled, so it must
            ' follow the line that sets BSav.
            If BSav.Enabled = True Then
                BExt.Text = "تراجع"
            Else
                BExt.Text = "خروج"
            End If
            ' The current city selection is saved here and restored after the filter change.
            Dim CCsel As Integer = CityCb.SelectedValue
            If E = True Then
                ImgOpenDlg.Filter = ""
            Else
                ' The country value goes through ToInt with default 0, so a missing selection
                ' shows 0 in the label.
                ImgOpenDlg.Filter = "صور ملف ( *" + CStr(ToInt(CStr(CountryCb.SelectedValue), 0)) + "*  )|*.*"
            End If
            CityCb.SelectedValue = CCsel
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text) : End Try
    End Sub

    Private Sub BNew_Click(sender As Object, e As EventArgs) Handles BNew.Click
        Try
            ' The query fetches the current user's most recent Mathra_NO, ordered by descending
            ' Mathra_ID.
            Dim NoAqar As String = x.TxtFn("select Mathra_NO from Mathra where Mathra_ID_U=" + DataModule.LoginUserNo.ToString + " order by Mathra_ID desc", False)

            ' AddNew runs first so the values set below go into the new row.
            AqarElecDataSetBindingSource.AddNew() : AqarStatCB.Text = "0" : DatDP.Checked = False : AqarFr = ""
            AqarNoFr = "" : AqarNamATx.Focus() : SetAllowences(False, True)
            ' The caption is set after SetAllowences because that call clears Add_New.Text.
            Add_New.Text = "اضافة جديد"
            ' The numeric part is replaced by itself plus one; if ExtractNumber returns "41" from
            ' "A41", the result is "A42". Replace changes every occurrence of that digit string.
            AqarNoTx.Text = Replace(NoAqar, ExtractNumber(NoAqar), CStr(ToInt(ExtractNumber(NoAqar), 0) + 1))
        Catch
            ' Any failure, including an empty result, falls back to number 1.
            AqarNoTx.Text = 1
        End Try
    End Sub

    Private Sub MoagrahCB_CheckedChanged(sender As Object, e As EventArgs) Handles MoagrahCB.CheckedChanged
        Try
            If MoagrahCB.Checked = True Then
                ChangeCase(True)
            Else
                ChangeCase(False)
            End If
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text) : End Try
    End Sub

    Private Sub MalkBros_Click(sender As Object, e As EventArgs) Handles MalkBros.Click
        Try
            ShowBrowse("select نوع_السجل as الاسم ,n°_سجل as الكود,الايجاربشكل_قطعه,الايجاربشكل_نسبه,نسبه_الايجار,مره_لكل_فترة,رقم_التسلسل from Mathra where Mathra_ID_U=" & DataModule.LoginUserNo.ToString, "", "Mathra_NO")
            ' The owner fields are filled only when the browse dialog closed with OK.
            If CustBros.DialogResult = System.Windows.Forms.DialogResult.OK Then
                MalkIDTx.Text = SelectedCustId
                MalkNoTx.Text = CustBros.BrosNo.Text
                MalkNamATx.Text = CustBros.BrosNam.Text
            End If
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text) : End Try
    End Sub

    Private Sub BEdt_Click(sender As Object, e As EventArgs) Handles BEdt.Click
        Try
            ' The current number and name are kept before editing starts.
            AqarNoFr = AqarNoTx.Text : AqarFr = AqarNamATx.Text : SetAllowences(False, True)
            Add_New.Text = "تعديل سجل"
            AqdEgar.Enabled = False
            ' This line must follow SetAllowences, which re-enables MalkBros.
            If MoagrahCB.Checked = True Then MalkBros.Enabled = False
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text) : End Try
    End Sub
End Class
