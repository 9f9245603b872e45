' Switches the property form between browsing and editing, and starts a new record.
' SetNavigator(edt, sav) sets the form's state: edt enables navigation buttons and makes text
' boxes read-only, while sav enables saving and the combo boxes. BNew_Click adds a row to
' KismAqarTblBindingSource, moves to edit mode and proposes the next property number. Ticking
' MoagrahCB passes its state to SetAkdState.
Imports System.Data.OleDb
Imports QRCoder
Partial Public Class Estrha
    Inherits System.Windows.Forms.Form

    Private ReadOnly ImgFileDlg As New OpenFileDialog
    ''' <summary>
    ''' Without "112" in SettForm.SignAqar the form closes. Each gated button changes only when its
    ''' code is present, so otherwise it keeps its current state.
    ''' </summary>
    Private Sub SetNavigator(ByVal edt As Boolean, ByVal sav As Boolean)
        Try
            If Not SettForm.SignAqar.Contains("112") Then Me.Close()

            If SettForm.SignAqar.Contains("113") Then BNew.Enabled = edt
            If SettForm.SignAqar.Contains("114") Then BEdt.Enabled = edt
            If SettForm.SignAqar.Contains("115") Then BDelt.Enabled = edt
            If SettForm.SignAqar.Contains("116") Then
                BFind.Enabled = edt
                Tnql.Enabled = edt
            End If
            If SettForm.SignAqar.Contains("117") Then BPrnt.Enabled = edt

            BSav.Enabled = sav
            BReport.Enabled = edt
            MalkNew.Enabled = sav
            MalkBros.Enabled = sav

            SakNoTx.ReadOnly = edt
            DatDP.Enabled = sav

            AqarAgeTx.ReadOnly = edt
            WaghhCB.Enabled = sav
            SomPricTx.ReadOnly = edt

            NomAddTx.Enabled = sav
            HamamatAddTx.Enabled = sav
            MatabkhAddTx.Enabled = sav
            MdakhlAddTx.Enabled = sav

            DeptmanTx.ReadOnly = edt
            DeptWmanTx.ReadOnly = edt

            EstrhaTypCB.Enabled = sav
            TashtebTypCB.Enabled = sav

            LoctionTx.ReadOnly = edt
            TasrehCB.Enabled = sav
            AqarStatCB.Enabled = sav
            MlabCB.Enabled = sav
            HadiqaCB.Enabled = sav
            BrkatSbahaCB.Enabled = sav

            EgarNoTaxTx.ReadOnly = edt
            ShmalTolTx.ReadOnly = edt
            GnobTolTx.ReadOnly = edt
            ShrqTolTx.ReadOnly = edt
            GrbTolTx.ReadOnly = edt

            MesahTx.ReadOnly = edt
            AqarNoTx.ReadOnly = edt
            AqarNamATx.ReadOnly = edt

            AdresATx.ReadOnly = edt
            CountryCb.Enabled = sav
            CityCb.Enabled = sav
            LoctionTx.ReadOnly = edt
            NotsTx.ReadOnly = edt
            AqarGhrdTX.ReadOnly = edt
            EgarNoTaxTx.ReadOnly = edt

            AqdEgar.Enabled = edt
            Add_New.Text = ""

            DatDP.ShowCheckBox = sav
            DatTx.Visible = edt
            If BSav.Enabled Then
                BExt.Text = "ملغى"
            Else
                BExt.Text = "الغاء"
            End If
            Dim sf As Integer = CityCb.SelectedValue
            If edt Then
                ImgFileDlg.Filter = ""
            Else
                ImgFileDlg.Filter = "All Pic Files (*.jpg;*.bmp;*.png*) | *.jpg;*.bmp;*.png*" & ToInt(CountryCb.SelectedValue, 0) & " (*.jpg;*.bmp;*.png*)| *.jpg;*.bmp;*.png*"
            End If
            CityCb.SelectedValue = sf
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

#Region "BTNes"

    Private Sub BNew_Click(sender As Object, e As EventArgs) Handles BNew.Click
        Try

            ' Sorting descending and taking Top 1 returns the Sr_No_1 of the highest record in the
            ' table named by LFImexpFrm.TarasTxt.
            Dim SqTx As String = Qry.TxtFn("Select Top 1 Sr_No_1 From [" & LFImexpFrm.TarasTxt & "] Order by Sr_No_1 desc", False)

            KismAqarTblBindingSource.AddNew()
            AqarStatCB.Text = ("تــم الغــاء")
            DatDP.Checked = False
            oldAqarName = ""
            oldAqarNo = ""
            AqarNamATx.Focus()
            SetNavigator(False, True)
            Add_New.Text = ("اضافــة")
            ' For example, if SqTx is "A12" and ExtractNumber yields "12", Replace substitutes 13
            ' and gives "A13".
            AqarNoTx.Text = Replace(SqTx, ExtractNumber(SqTx), ToInt(ExtractNumber(SqTx), 0) + 1, 1)

        Catch ex As Exception
            ' Any exception from the steps above sets the number to 1, and the steps that had
            ' already run stay in effect.
            AqarNoTx.Text = 1

        End Try
    End Sub
#End Region
#Region "MOAGRAH"
    Private Sub MoagrahCB_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles MoagrahCB.CheckedChanged
        Try
            If MoagrahCB.Checked = True Then
                SetAkdState(True)
            Else
                SetAkdState(False)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)

        End Try
    End Sub
#End Region

End Class
