Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports ExcelDataReader
Imports System.Data.OleDb
Imports System.Management
Partial Public Class Mydany
    Inherits System.Windows.Forms.Form

    Private ReadOnly CMD As ClssQyery
    Dim UpdQry As String
    Dim DelQry As String
    Dim InsrtQry As String
    Sub MYdanyEdit(ByVal Enteble As Boolean, ByVal VLE As Boolean)
        Try
            BNew.Enabled() = Enteble
            BEdt.Enabled = Enteble
            BDelt.Enabled() = Enteble
            BFind.Enabled = Enteble
            BPrnt.Enabled() = Enteble

            BSav.Enabled = VLE
            GroupBox1.Enabled = VLE
            DatTx.Visible = Enteble
            DelQry = ""
            InsrtQry = ""

            MydanyDDGV.MultiSelect = Enteble
            If BSav.Enabled Then
                BExt.Text = (AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(132728))
            Else
                BExt.Text = (AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(132750))
            End If

            MydanyDDGV.AllowUserToAddRows() = VLE
            MydanyDDGV.AllowUserToDeleteRows() = VLE
            PanelEdt.Visible = VLE

            Tnql.Enabled = Enteble

        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Sub FillAutoSug()
        KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.VkYIJkdmXxk(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(148540) & KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.ByEIJ2G4YE5)
        MozfTx.AutoCompleteCustomSource() = KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.D8DI8ILpIMb

        KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.VkYIJkdmXxk(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(148654) & KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.ByEIJ2G4YE5)
        AdrssTx.AutoCompleteCustomSource() = KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.D8DI8ILpIMb

        KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.VkYIJkdmXxk(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(148770) & KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.ByEIJ2G4YE5)
        Mob1Tx.AutoCompleteCustomSource() = KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.D8DI8ILpIMb

        KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.VkYIJkdmXxk(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(148884) & KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.ByEIJ2G4YE5)
        Mob2Tx.AutoCompleteCustomSource() = KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.D8DI8ILpIMb
    End Sub
    Private Sub Mydany_KeyDown(sender As Object, e As KeyEventArgs)
        On Error Resume Next
        Select Case e.KeyCode

            Case Keys.Enter
                If Me.ActiveControl.Name <> AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(147216) Then
                    e.SuppressKeyPress = True
                    SendKeys.Send(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(132770))
                End If
            Case Keys.F2
                BNew.PerformClick()
            Case Keys.F3
                BEdt.PerformClick()
            Case Keys.F4
            Case Keys.F5
                BSav.PerformClick()
            Case Keys.F6
            Case Keys.F7
                BFind.PerformClick()
            Case Keys.F8
                BDelt.PerformClick()
            Case Keys.F9
            Case Keys.F10
            Case Keys.F11
                BPrnt.PerformClick()
            Case Keys.Escape
                BExt.PerformClick()
        End Select
    End Sub
    Private Sub FillMydanyD()
        AqarDS.MydanyD.Rows.Clear()
        MydanyDA.SelectCommand.Connection() = KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.QFJIJGnBoBR
        MydanyDA.SelectCommand.CommandText() = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(148998)
        MydanyDA.Fill(AqarDS.MydanyD)
    End Sub
    Private Sub Mydany_Load(sender As Object, e As EventArgs)
        Try
            AqarDS.Mydany.Rows.Clear()
            MydanyTAD.SelectCommand.Connection() = KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.QFJIJGnBoBR
            MydanyTAD.SelectCommand.CommandText() = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(149060) & KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.ByEIJ2G4YE5
            BNew.Enabled() = False
            BEdt.Enabled() = False
            BDelt.Enabled() = False
            BPrnt.Enabled() = False
            MYdanyEdit(True, False)


            MydanyTAD.Fill(AqarDS.Mydany)

            FillMydanyD()
            If MydanyBS.Count() = 0 Then
                BNew.PerformClick()
            End If
        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub BExt_Click(sender As Object, e As EventArgs) Handles BExt.Click
        Try
            If BExt.Text = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(132728) Then

                MydanyBS.CancelEdit()
                MYdanyEdit(True, False)
                If MydanyBS.Count() = 0 Then
                    Me.Close()
                Else
                    FillMydanyD()
                End If

            Else
                Me.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub BDelt_Click(sender As Object, e As EventArgs) Handles BDelt.Click
        Try
            UpdQry = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146)
            KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.iQKITu1UCm4(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(149610), False, True, Ik9euk1VLTFsdKqwSJ.Dajg8cXjqtAQHnbFNw.HjUIIH8t4R, Color.Red)
            If My.Forms.DialogMsg.DialogResult = DialogResult.OK Then
                UpdQry = CMD.RunDml(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(149664) & KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.l0OITBmKRam(IDTx.Text, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(149726) & KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.l0OITBmKRam(IDTx.Text, 0), False)
                If UpdQry = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146) Then
                    MydanyBS.RemoveCurrent()
                    If MydanyBS.Count() = 0 Then BNew.PerformClick()
                Else
                    MsgBox(UpdQry, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub BPrnt_Click(sender As Object, e As EventArgs) Handles BPrnt.Click
        Try
            FrmRepV.MydanyRepDA.SelectCommand.CommandText() = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140308) & Now.ToString(KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.UnHIJ0oCD5G) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140366) & KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.mXqITtGKXhl(Now, KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.UnHIJ0oCD5G) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140392) & AqarNamATx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140420) & MalkTx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140450) & AmelTx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140480) & DatTx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140510) & DatDB.Value.ToString(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(149798)) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140540) & N_oTx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140568) & AdrssTx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140598) & Mob1Tx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140628) & Mob2Tx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(149810) & MozfTx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(149840) & AqarNoTx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(149872) & MountTx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(149904) & KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.ByEIJ2G4YE5
            KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.gZEITpKuKO2(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(149988), IDTx.Text, AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3188), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(150012), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(150048) & IDTx.Text, FrmRepV.AqarDS.MydanyD, AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(141010), False, "", Nothing)
        Catch ex As Exception
            KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.dEQIT5RDK3l(ex.Message)
        End Try
    End Sub
End Class
