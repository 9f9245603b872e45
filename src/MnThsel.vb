Imports System.Data.Sql
Imports System.Data.SqlClient

Partial Public Class MnThsel
    Inherits System.Windows.Forms.UserControl

    Private Fgm1Z2L0eb8 As String
    Private FromDateText As String
    Private ToDateText As String
    Private BalacWhereCls, ClintKodmncsbtarpms, RprtNmHnKYu, SanadId, Ftext, BackUpSubName As String
    Private Qur, fhtr, C11, ControlNam, StrDtTy, grid_Other, Head_Statment As String
    Private AqarBooked As Boolean

    ''' <summary>
    ''' Reloads the Dofat rows joined to Agaz, then fills the CBMalkIDK combo from Malak when
    ''' RB_KH_Malak is checked and from Customers otherwise. The Dofat query is the same in both
    ''' branches. Each query matches the shared code '0000000' or the logged-in user's code.
    ''' </summary>
    Private Sub LoadDofatMaa_tkarer()

        Try
            If RB_KH_Malak.Checked Then
                OleDbDataAdapter1.SelectCommand.CommandText = " SELECT  " & "  Dofat.*,Agaz.Nsbt, Agaz.Nsbt as 'Agaz_name'  " &
  " FROM    Dofat,Agaz where   Agaz.AgzKod=Dofat.AgzKod and   " & _
               "   Clint_Kod = '0000000'  or  Clint_Kod = '" & DataModule.LoginUserNo & "'"
                ' The rows are cleared before Fill, so a repeated call does not keep rows left
                ' from an earlier load.
                ZenmeRixDataSet.Dofat.Rows.Clear()
                OleDbDataAdapter1.SelectCommand.Connection = Conn
                OleDbDataAdapter1.Fill(ZenmeRixDataSet.Dofat)

                'Display customers with invoices
                OleDbDataAdapter2.SelectCommand.CommandText = " SELECT Malak.* FROM Malak where   Malak_Kod = '0000000'  or  Malak_Kod = '" & DataModule.LoginUserNo & "' "
                ZenmeRixDataSet.Malak.Rows.Clear()
                OleDbDataAdapter2.SelectCommand.Connection = Conn
                OleDbDataAdapter2.Fill(ZenmeRixDataSet.Malak)

                ' The data source is set before DisplayMember and ValueMember. The filter on the
                ' next lines therefore uses the value of whichever row the rebound combo selects.
                ' If that value is '0000000', the filter becomes Kod_Clint='0000000'.
                Me.CBMalkIDK.DataSource = ZenmeRixDataSet.Malak
                CBMalkIDK.DisplayMember = "Malak_Nsm"
                CBMalkIDK.ValueMember = "Malak_Kod"
                GetKashfHsabEntryBindingSource.Filter = "Kod_Clint='" & CBMalkIDK.SelectedValue & "'"
                ' The caption marks the combo as listing owners. The other branch switches it to
                ' tenants.
                Label5.Text = "المالك :-"
            Else
                OleDbDataAdapter1.SelectCommand.CommandText = " SELECT  " & "  Dofat.*,Agaz.Nsbt, Agaz.Nsbt as 'Agaz_name'  " &
  " FROM    Dofat,Agaz where   Agaz.AgzKod=Dofat.AgzKod and   " & _
               "   Clint_Kod = '0000000'  or  Clint_Kod = '" & DataModule.LoginUserNo & "'"
                ZenmeRixDataSet.Dofat.Rows.Clear()
                OleDbDataAdapter1.SelectCommand.Connection = Conn
                OleDbDataAdapter1.Fill(ZenmeRixDataSet.Dofat)

                'Display customers with invoices
                OleDbDataAdapter2.SelectCommand.CommandText = "SELECT Customers.* FROM      Customers where   Kod_Clints = '0000000'  or  Kod_Clints = '" & DataModule.LoginUserNo & "'"
                ZenmeRixDataSet.Customers.Rows.Clear()
                OleDbDataAdapter2.SelectCommand.Connection = Conn
                OleDbDataAdapter2.Fill(ZenmeRixDataSet.Customers)

                Me.CBMalkIDK.DataSource = ZenmeRixDataSet.Customers
                CBMalkIDK.DisplayMember = "Nsm_Clints"
                CBMalkIDK.ValueMember = "Kod_Clints"
                ' The filter is the same string in both branches. Only the table behind the combo
                ' differs.
                GetKashfHsabEntryBindingSource.Filter = "Kod_Clint='" & CBMalkIDK.SelectedValue & "'"
                Label5.Text = "المستاجر :-"
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs only when the user commits a choice in the combo. It re-applies the Kod_Clint filter
    ''' for the new value and then shows TablAqar.
    ''' </summary>
    Private Sub Comboklin_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CBMalkIDK.SelectionChangeCommitted
        Try

            If RB_KH_Malak.Checked Then
                GetKashfHsabEntryBindingSource.Filter = ("Kod_Clint='" & CBMalkIDK.SelectedValue & "'")
            Else
                GetKashfHsabEntryBindingSource.Filter = ("Kod_Clint='" & CBMalkIDK.SelectedValue & "'")

            End If
            TablAqar.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)

        End Try
    End Sub


    ''' <summary>
    ''' If neither radio button is checked, focus moves to RB_KH_Malak but execution continues. The
    ''' browse then goes to the Tenant branch because RB_KH_Malak is not checked.
    ''' </summary>
    Private Sub adkhl_arpm_a_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try

            If Not RB_KH_Malak.Checked And Not RB_KH_Mstagren.Checked Then RB_KH_Malak.Focus()
            ' The lookup text ends with the logged-in user's code appended directly after the
            ' Malak_Onoa condition. "0000000" is passed as both remaining arguments.
            If RB_KH_Malak.Checked Then ShowBrowse("select top 1 Malak_Kod from Malak where Malak_Kod like @str and Malak_Onoa like @str1 " & DataModule.LoginUserNo, "0000000", "0000000") Else ShowBrowse("select top 1 Malak_Kod from Tenant where Malak_Kod like @str and Malak_Onoa like @str1 " & DataModule.LoginUserNo, "0000000", "0000000")
            ' A picked code is written into the combo and the filter is rebuilt only when the
            ' browse dialog returned OK. Cancelling leaves the current selection and filter as
            ' they were.
            If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                CBMalkIDK.SelectedValue = SelectedCustId
                If RB_KH_Malak.Checked Then
                    GetKashfHsabEntryBindingSource.Filter = ("Kod_Clint='" & CBMalkIDK.SelectedValue & "'")
                Else
                    GetKashfHsabEntryBindingSource.Filter = ("Kod_Clint='" & CBMalkIDK.SelectedValue & "'")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub


    ''' <summary>
    ''' Builds the date filter and shared query for the payments view, then opens a new DofatTahsel
    ''' control.
    ''' </summary>
    Private Sub RB_ArdDofat_Click(sender As Object, e As EventArgs) Handles RB_ArdDofat.Click

        Try
            ' DateDiff in days is negative only when the end date is before the start. A range
            ' from the 10th to the 5th gives -5 and is rejected; the same day gives 0 and passes.
            If DateDiff(DateInterval.Day, DfatMn.Value, DfatTo.Value) < 0 Then ShowMessage("تاريخ النهاية يجب ان يكون اكبر من البداية", False, False, My.Resources.MsgInfo, Color.Blue) : DfatTo.Focus() : Exit Sub

            Dim cnd5 As String
            ' StartDofa picks the filtered column: Frm_tarykh when checked, Tarykh otherwise.
            If StartDofa.Checked Then cnd5 = " and " & DateRangeFilter("Dofat.Frm_tarykh", DfatMn, DfatTo, False) Else cnd5 = " and " & DateRangeFilter("Dofat.Tarykh", DfatMn, DfatTo, False)

            ' Produces "MinValu1=<from>&MaxValu1=<to>", with both dates formatted by DateFmt.
            BalacWhereCls = "MinValu1=" & String.Format("{0:" & DateFmt & "}&MaxValu1={1:" & DateFmt & "}", DfatMn.Value, DfatTo.Value)

            Fgm1Z2L0eb8 = "MinValu1="

            FromDateText = DfatMn.Value.ToString(DateFmt)
            ToDateText = DfatTo.Value.ToString(DateFmt)

            ClintKodmncsbtarpms = ""

            ' FormQuery limits rows to the logged-in user's Clint_Kod plus the date condition. It
            ' is assigned before the new DofatTahsel is created and shown.
            FormQuery = " where Dofat.Clint_Kod = '" & DataModule.LoginUserNo & "' " & cnd5

            ' RprtNmHnKYu is set only after ShowControl returns.
            ShowControl(New DofatTahsel) : RprtNmHnKYu = "MantklaDofat"

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
End Class
