Imports ZenmeRix.PublicModule
Imports System.Data.Sql
Imports System.Data.SqlClient

Partial Public Class MnThsel
    Inherits System.Windows.Forms.UserControl

    Private Fgm1Z2L0eb8 As String
    Private F5m1ZTHhE1Z As String
    Private MHq1ZJDCT6g As String

    Private Sub LoadDofatMaa_tkarer()

        Try
            If RB_KH_Malak.Checked Then
                SqlDataAdapter_Dofat_Nsm.SelectCommand.CommandText = " SELECT  " & "  Dofat.*,Agaz.Nsbt, Agaz.Nsbt as 'Agaz_name'  " &
  " FROM    Dofat,Agaz where   Agaz.AgzKod=Dofat.AgzKod and   " & _
               "   Clint_Kod = '0000000'  or  Clint_Kod = '" & Human_Kod & "'"
                MyDataSet.Dofat.Rows.Clear()
                SqlDataAdapter_Dofat_Nsm.SelectCommand.Connection = Human_Balnc
                SqlDataAdapter_Dofat_Nsm.Fill(MyDataSet.Dofat)

                'Display customers with invoices
                SqlDataAdapter_Clints.SelectCommand.CommandText = " SELECT Malak.* FROM Malak where   Malak_Kod = '0000000'  or  Malak_Kod = '" & Human_Kod & "' "
                MyDataSet.Malak.Rows.Clear()
                SqlDataAdapter_Clints.SelectCommand.Connection = Human_Balnc
                SqlDataAdapter_Clints.Fill(MyDataSet.Malak)

                Me.CBMalkIDK.DataSource = malk
                CBMalkIDK.DisplayMember = "Malak_Nsm"
                CBMalkIDK.ValueMember = "Malak_Kod"
                BindingSource_Dofat_Nsm.Filter = "Kod_Clint='" & CBMalkIDK.SelectedValue
                Label5.Text = "المالك :-"
            Else
                SqlDataAdapter_Dofat_Nsm.SelectCommand.CommandText = " SELECT  " & "  Dofat.*,Agaz.Nsbt, Agaz.Nsbt as 'Agaz_name'  " &
  " FROM    Dofat,Agaz where   Agaz.AgzKod=Dofat.AgzKod and   " & _
               "   Clint_Kod = '0000000'  or  Clint_Kod = '" & Human_Kod & "'"
                MyDataSet.Dofat.Rows.Clear()
                SqlDataAdapter_Dofat_Nsm.SelectCommand.Connection = Human_Balnc
                SqlDataAdapter_Dofat_Nsm.Fill(MyDataSet.Dofat)

                'Display customers with invoices
                SqlDataAdapter_Clints.SelectCommand.CommandText = "SELECT Customers.* FROM      Customers where   Kod_Clints = '0000000'  or  Kod_Clints = '" & Human_Kod & "'"
                MyDataSet.Customers.Rows.Clear()
                SqlDataAdapter_Clints.SelectCommand.Connection = Human_Balnc
                SqlDataAdapter_Clints.Fill(MyDataSet.Customers)

                Me.CBMalkIDK.DataSource = customers
                CBMalkIDK.DisplayMember = "Nsm_Clints"
                CBMalkIDK.ValueMember = "Kod_Clints"
                BindingSource_Dofat_Nsm.Filter = "Kod_Clint='" & CBMalkIDK.SelectedValue
                Label5.Text = "المستاجر :-"
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Comboklin_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CBMalkIDK.SelectionChangeCommitted
        Try

            If RB_KH_Malak.Checked Then
                BindingSource_Dofat_Nsm.Filter = ("Kod_Clint='" & CBMalkIDK.SelectedValue)
            Else
                BindingSource_Dofat_Nsm.Filter = ("Kod_Clint='" & CBMalkIDK.SelectedValue)

            End If
            TablAqar.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)

        End Try
    End Sub


    Private Sub adkhl_arpm_a_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try

            If Not RB_KH_Malak.Checked And Not RB_KH_Mstagren.Checked Then RB_KH_Malak.Focus()
            If RB_KH_Malak.Checked Then AlertOfWrng("select top 1 Malak_Kod from Malak where Malak_Kod like @str and Malak_Onoa like @str1 " & Human_Kod, "0000000", "0000000") Else AlertOfWrng("select top 1 Malak_Kod from Tenant where Malak_Kod like @str and Malak_Onoa like @str1 " & Human_Kod, "0000000", "0000000")
            If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                CBMalkIDK.SelectedValue = SelectedKod
                If RB_KH_Malak.Checked Then
                    BindingSource_Dofat_Nsm.Filter = ("Kod_Clint='" & CBMalkIDK.SelectedValue)
                Else
                    BindingSource_Dofat_Nsm.Filter = ("Kod_Clint='" & CBMalkIDK.SelectedValue)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub


    Private Sub RB_ArdDofat_Click(sender As Object, e As EventArgs) Handles RB_ArdDofat.Click

        Try
            If DateDiff(DateInterval.Day, DfatMn.Value, DfatTo.Value) < 0 Then CusMsgbox("تاريخ النهاية يجب ان يكون اكبر من البداية", False, False, , Color.Blue) : DfatTo.Focus() : Exit Sub

            Dim cnd5 As String
            If StartDofa.Checked Then cnd5 = " and " & DateRangeCnd("Dofat.Frm_tarykh", DfatMn, DfatTo, False) Else cnd5 = " and " & DateRangeCnd("Dofat.Tarykh", DfatMn, DfatTo, False)

            BalacWhereCls = "MinValu1=" & String.Format("{0:" & DtFm & "}&MaxValu1={1:" & DtFm & "}", DfatMn.Value, DfatTo.Value)

            Fgm1Z2L0eb8 = "MinValu1="

            F5m1ZTHhE1Z = DfatMn.Value.ToString(DtFm)
            MHq1ZJDCT6g = DfatTo.Value.ToString(DtFm)

            ClintKodmncsbtarpms = ""

            DofatWhere = " where Dofat.Clint_Kod = '" & Human_Kod & "' " & cnd5

            CallMDI_Cls(New DofatTahsel) : RprtNmHnKYu = "MantklaDofat"

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
End Class
