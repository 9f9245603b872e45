' Switches the Vailge form between viewing and editing a record. SetEditMode takes two flags:
' viewMode makes text boxes read-only and enables the browsing buttons, while editMode enables
' combo boxes, pickers and saving. The new, edit, delete, find and print buttons change only when
' SettForm.SignAqar contains the matching Trns.Tran string; otherwise they keep their previous
' state.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Imports System.Math

Partial Public Class Vailge
    Inherits System.Windows.Forms.Form

    Private Sub SetEditMode(ByVal viewMode As Boolean, ByVal editMode As Boolean)
        Try

            ' If SettForm.SignAqar lacks this string, the form is closed, but the rest of the
            ' method still runs.
            If SettForm.SignAqar.Contains(Trns.Tran(228592)) = False Then Me.Close()
            If SettForm.SignAqar.Contains(Trns.Tran(228618)) Then BNew.Enabled = viewMode
            If SettForm.SignAqar.Contains(Trns.Tran(228642)) Then BEdt.Enabled = viewMode
            If SettForm.SignAqar.Contains(Trns.Tran(228666)) Then BDelt.Enabled = viewMode
            ' In a single-line If, the statement after the colon is also conditional, so Tnql
            ' changes only when the find button does.
            If SettForm.SignAqar.Contains(Trns.Tran(228690)) Then BFind.Enabled = viewMode : Tnql.Enabled = viewMode
            If SettForm.SignAqar.Contains(Trns.Tran(228718)) Then BPrnt.Enabled = viewMode
            BSav.Enabled = editMode
            BReport.Enabled = viewMode
            MalkNew.Enabled = editMode : MalkBros.Enabled = editMode
            SakNoTx.ReadOnly = viewMode
            DatDP.Enabled = editMode
            AqarAgeTx.ReadOnly = viewMode
            WaghhCB.Enabled = editMode
            TashtebTypCB.Enabled = editMode : BaytTypCB.Enabled = editMode : SomPricTx.ReadOnly = viewMode
            NomAddTx.Enabled = editMode : MatabkhAddTx.Enabled = editMode : MaishaAddTx.Enabled = editMode : HamamatAddTx.Enabled = editMode
            MagalsAddTx.Enabled = editMode : SharfatAddTx.Enabled = editMode
            LoctionTx.ReadOnly = viewMode
            GrafSumTx.Enabled = editMode : ScurtyRoomCB.Enabled = editMode : TakeefCB.Enabled = editMode : AqarStatCB.Enabled = editMode
            KhadmRoomCB.Enabled = editMode : BrkatSbahaCB.Enabled = editMode : CarKrageCB.Enabled = editMode : HadiqaCB.Enabled = editMode
            EgarNoTaxTx.ReadOnly = viewMode

            ShmalTolTx.ReadOnly = viewMode : GnobTolTx.ReadOnly = viewMode : ShrqTolTx.ReadOnly = viewMode : GrbTolTx.ReadOnly = viewMode
            MesahTx.ReadOnly = viewMode
            AqarNoTx.ReadOnly = viewMode
            AqarNamATx.ReadOnly = viewMode
            AdresATx.ReadOnly = viewMode
            CountryCb.Enabled = editMode : CityCb.Enabled = editMode
            LoctionTx.ReadOnly = viewMode : NotsTx.ReadOnly = viewMode : AqarGhrdTX.ReadOnly = viewMode : EgarNoTaxTx.ReadOnly = viewMode
            AqdEgar.Enabled = viewMode : Add_New.Text = ""
            DatDP.ShowCheckBox = editMode
            DatTx.Visible = viewMode
            ' BSav.Enabled was just set to editMode, so the exit button's caption follows the
            ' mode.
            If BSav.Enabled Then BExt.Text = Trns.Tran(132728) Else BExt.Text = Trns.Tran(132750)
            ' The city selection is saved before the binding source filter changes and restored
            ' afterwards.
            Dim CityCbSel As Integer = CityCb.SelectedValue
            ' A country value that is not a number becomes 0 in the filter.
            If viewMode = True Then ImgFnBindingSource.Filter = "" Else ImgFnBindingSource.Filter = Trns.Tran(179192) & ToInt(CountryCb.SelectedValue, 0) & Trns.Tran(179218)
            CityCb.SelectedValue = CityCbSel
        Catch ex As Exception

            ' After any exception, the remaining controls keep their old state.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

End Class
