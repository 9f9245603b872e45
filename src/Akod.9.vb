Imports ZenmeRix.Module_AKdat
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Partial Public Class Akod
    Inherits System.Windows.Forms.Form


    Private Sub TSM100_Click(sender As Object, e As EventArgs) Handles TSM100.Click
        MyQry(100)


    End Sub

    Private Sub TSM500_Click(sender As Object, e As EventArgs) Handles TSM500.Click
        MyQry(500)

    End Sub

    Private Sub TSM1000_Click(sender As Object, e As EventArgs) Handles TSM1000.Click
        MyQry(1000)

    End Sub

    Private Sub TSMAll_Click(sender As Object, e As EventArgs) Handles TSMAll.Click
        ' The All item passes 0 rather than a row count.
        MyQry(0)

    End Sub

    Private Sub TsM_0_Click(sender As Object, e As EventArgs) Handles TsM_0.Click
        ' Menu names do not match layout numbers: TsM_0 prints layout 1, TsM_1 prints layout 0,
        ' TsM_3 prints layout 2.
        PrntAkd(1)
    End Sub

    Private Sub TsM_1_Click(sender As Object, e As EventArgs) Handles TsM_1.Click
        PrntAkd(0)
    End Sub

    Private Sub TsM_3_Click(sender As Object, e As EventArgs) Handles TsM_3.Click
        PrntAkd(2)
    End Sub

    Private Sub AmelNoTx_Click(sender As Object, e As EventArgs) Handles AmelNoTx.Click
        Try
            ' The id joins a prefix from MyReader with the tenant number as an integer. ShowDialog
            ' blocks this window until the record closes.
            Dim _MyReport = New Customers With {
                .idamil = MyReader.Getreq(327428) & CStr(AmelIDTx.Text.To_Int(0))
            }
            _MyReport.ShowDialog()
        Catch ex As Exception
            ' Any failure is shown right-aligned instead of escaping the click handler.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub MalkNoTx_Click(sender As Object, e As EventArgs) Handles MalkNoTx.Click
        Try
            Dim _MyReport = New Malak With {
               .idmalk = MyReader.Getreq(327458) & CStr(MalkIDTx.Text.To_Int(0))
           }
            _MyReport.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub


End Class
