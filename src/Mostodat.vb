' Form for viewing and editing the records in the dataset's Mostodat table. Load fills the
' Countries and Cities lookups and the grid through OleDb adapters that share the Conn connection.
' EnableTools then switches the form between browse mode and edit mode. The new-record handler
' fetches the last stored number and proposes the next one. A browse dialog fills in the owner
' fields, and MoagrahCB drives MoagrahTxIaf both at load and whenever it changes.
Imports Microsoft.Reporting.WinForms
Imports Microsoft.VisualBasic.FileIO
Imports System.ComponentModel
Imports vb = Microsoft.VisualBasic


Partial Class Mostodat
    Inherits System.Windows.Forms.Form

    Friend WithEvents AqdEgar As Button
    Friend WithEvents RaqmTx As Label
    Friend WithEvents MoagrahCB As CheckBox
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    Friend WithEvents TSDViowRow As ToolStripDropDownButton
    Friend WithEvents TSMAll As ToolStripMenuItem
    Friend WithEvents TSM1000 As ToolStripMenuItem
    Friend WithEvents TSM500 As ToolStripMenuItem
    Friend WithEvents TSM100 As ToolStripMenuItem
    Friend WithEvents TSM50 As ToolStripMenuItem
    Friend WithEvents TSM25 As ToolStripMenuItem
    Friend WithEvents TSM10 As ToolStripMenuItem
    Friend WithEvents TSM5 As ToolStripMenuItem
    Friend WithEvents TSM1 As ToolStripMenuItem
    Friend WithEvents ViowRowLbl As ToolStripLabel
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents BReport As ToolStripDropDownButton
    Friend WithEvents RB_Mstagry As ToolStripMenuItem
    Friend WithEvents RB_Mosafat As ToolStripMenuItem

#Region "Enabling order"
    ''' <summary>
    ''' edt=True is browse mode: permitted buttons are enabled and text boxes are read-only.
    ''' Dsabl=True enables Save, the pickers and the combos for editing. Toolbar buttons are only
    ''' changed when SettForm.SignAqar holds their code; otherwise they keep their current state,
    ''' which Load first sets to disabled.
    ''' </summary>
    Private Sub EnableTools(ByVal edt As Boolean, Optional ByVal Dsabl As Boolean = False)
        Try
            ' Without the ST50 code the form is closed.
            If Not SettForm.SignAqar.Contains(ST50) Then Me.Close()
            If SettForm.SignAqar.Contains(ST27) Then BNew.Enabled = edt
            If SettForm.SignAqar.Contains(ST28) Then BEdt.Enabled = edt
            If SettForm.SignAqar.Contains(ST29) Then BDelt.Enabled = edt
            If SettForm.SignAqar.Contains(ST30) Then
                BFind.Enabled = edt
                Tnql.Enabled = edt
            End If
            If SettForm.SignAqar.Contains(ST31) Then BPrnt.Enabled = edt
            BSav.Enabled = Dsabl
            BReport.Enabled = edt
            MalkNew.Enabled = Dsabl
            MalkBros.Enabled = Dsabl
            SakNoTx.ReadOnly = edt
            DatDP.Enabled = Dsabl
            AqarAgeTx.ReadOnly = edt
            WaghhCB.Enabled = Dsabl
            TashtebTypCB.Enabled = Dsabl
            SomPricTx.ReadOnly = edt
            HamamatAddTx.Enabled = Dsabl
            RomAddTx.Enabled = Dsabl
            LoctionTx.ReadOnly = edt
            TakeefCB.Enabled = Dsabl
            AqarStatCB.Enabled = Dsabl
            EgarNoTaxTx.ReadOnly = edt
            ShmalTolTx.ReadOnly = edt
            GnobTolTx.ReadOnly = edt
            ShrqTolTx.ReadOnly = edt
            GrbTolTx.ReadOnly = edt
            MesahTx.ReadOnly = edt
            AqarNoTx.ReadOnly = edt
            AqarNamATx.ReadOnly = edt
            AdresATx.ReadOnly = edt
            CountryCb.Enabled = Dsabl
            CityCb.Enabled = Dsabl
            LoctionTx.ReadOnly = edt
            NotsTx.ReadOnly = edt
            AqarGhrdTX.ReadOnly = edt
            EgarNoTaxTx.ReadOnly = edt
            AqdEgar.Enabled = edt
            Add_New.Text = ""
            DatDP.ShowCheckBox = Dsabl
            DatTx.Visible = edt
            ' The exit button's caption follows the mode, using FndRJA while saving is possible
            ' and ExtFrma otherwise.
            If BSav.Enabled = True Then
                BExt.Text = FndRJA
            Else
                BExt.Text = ExtFrma
            End If
            ' The city selection is kept here and restored after the filter is reapplied, so
            ' changing the filter does not lose the chosen city.
            Dim x As Integer = CityCb.SelectedValue
            If edt = True Then
                MftyhGrMoasasBindingSource2.Filter = ""
            Else
                ' In edit mode the city list is limited to the selected country by concatenating
                ' FilFsX, the country value (with 0 passed to ToInt) and thFilter. In browse mode
                ' the filter is cleared so every city can display.
                MftyhGrMoasasBindingSource2.Filter = FilFsX & ToInt(CountryCb.SelectedValue, 0) & thFilter
            End If
            CityCb.SelectedValue = x
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

#End Region

#Region "Method"

    ''' <summary>
    ''' The table is cleared first so that repeated calls replace the rows rather than add to them.
    ''' The SQL is built from the record type (TypAqar) and the current BranchId.
    ''' </summary>
    Private Sub FillingGrid()
        ZenmeRixDataSet.Mostodat.Rows.Clear()
        OleDbDataAdapter_Moste.SelectCommand.Connection = Conn
        OleDbDataAdapter_Moste.SelectCommand.CommandText = sldwy & PrintSelect(TypAqar) & valAND & tawly & BranchId & idmost
        Me.OleDbDataAdapter_Moste.Fill(Me.ZenmeRixDataSet.Mostodat)
    End Sub

#End Region

#Region "Form"
    Private Sub Mostodat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Connections must be assigned before any Fill. Countries is filled before Cities.
            Me.OleDbDataAdapter_Mst_doc.SelectCommand.Connection = Conn
            Me.OleDbDataAdapter_Mstgr.SelectCommand.Connection = Conn
            Me.OleDbDataAdapter_Mstgr.SelectCommand.CommandText = chackW28
            Me.OleDbDataAdapter_Mst_doc.SelectCommand.CommandText = chackW29
            Me.OleDbDataAdapter_Mst_doc.Fill(Me.ZenmeRixDataSet.Countries)
            Me.OleDbDataAdapter_Mstgr.Fill(Me.ZenmeRixDataSet.Cities)
            ' All toolbar buttons start disabled, so EnableTools(True) only turns on the ones the
            ' user's codes allow.
            BNew.Enabled = False : BEdt.Enabled = False : BDelt.Enabled = False : BFind.Enabled = False : Tnql.Enabled = False
            BPrnt.Enabled = False
            ViowRowLbl.Text = PrintValue(thiaql17)
            FillingGrid()
            EnableTools(True)
            If MoagrahCB.Checked = True Then
                MoagrahTxIaf(True)
            Else
                MoagrahTxIaf(False)
            End If
            ' With no records, a new record is started at once. Otherwise the last record is
            ' shown: BindingSource clamps a Position equal to Count, so 5 rows give position 4.
            If MftyhBindingSource.Count = 0 Then
                BNew.PerformClick()
            Else
                MftyhBindingSource.Position = MftyhBindingSource.Count
            End If
            TaxEgarLb.Text = MohtawatTxt & VatPercent & thmgof
            ' The amount without tax is price minus VAT, shown with two decimals. For example,
            ' 1150 and 150 give 1,000.00.
            EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarPricTx.Text) - ToDbl(VatTaxTx.Text), 2)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

#End Region

#Region "Control events"

    ' ║ Add_NEW ║
    Private Sub Add_New_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BNew.Click
        Try
            ' The last stored number is read before AddNew, so it reflects saved data only.
            Dim No1 As String = QueryObj.TxtFn(thiaql17 & BranchId & idmost, False)
            MftyhBindingSource.AddNew()
            AqarStatCB.Text = Oqod
            DatDP.Checked = False
            OldAqarNo = ""
            OldAqarName = ""
            AqarNamATx.Focus()
            ' Edit mode is entered after AddNew, so the blank row is the one being edited.
            EnableTools(False, True)
            Add_New.Text = AddedNewTbs
            ' The next number keeps any text around the digits and increments the numeric part.
            ' For example, "A-41" yields 41, then 42, giving "A-42".
            AqarNoTx.Text = Replace(No1, ExtractNumber(No1), ToInt(ExtractNumber(No1), 0) + 1)
        Catch ex As Exception
            ' Any failure in this handler, including an empty or non-numeric previous number,
            ' falls back to 1.
            AqarNoTx.Text = 1
        End Try

    End Sub

    ' ║ Malk Bros ║
    Private Sub Mulk_Bros_Click(sender As Object, e As EventArgs) Handles MalkBros.Click
        Try
            ' The browse key combines the button name with BranchId. The owner fields are filled
            ' only when the dialog returns OK.
            ShowBrowse(MalkBros.Name & BranchId, SakNoTx.Name, MalkNoTx.Name)
            If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                Me.MalkIDTx.Text = SelectedCustId
                Me.MalkNoTx.Text = CustBros.BrosNo.Text
                Me.MalkNamATx.Text = CustBros.BrosNam.Text
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    'Moagrah Checked
    Private Sub MoagrahCB_CheckedChanged(sender As Object, e As EventArgs) Handles MoagrahCB.CheckedChanged
        Try
            ' Mirrors the check done in Load, so the fields governed by MoagrahTxIaf stay in step
            ' with the checkbox after every change.
            If MoagrahCB.Checked = True Then
                MoagrahTxIaf(True)
            Else
                MoagrahTxIaf(False)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

#End Region

End Class
