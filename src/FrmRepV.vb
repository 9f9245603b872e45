' Each time the ReportV viewer starts printing, a LogHis row records the date, login user, time,
' form caption and RepNo text.
Imports Microsoft.Reporting.WinForms

Public Class FrmRepV
    Private ReadOnly ComQyery As New ClssQyery
    Private Sub Report_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
    End Sub
    Private Sub ReportPrintingBegin(ByVal sender As Object, ByVal e As ReportPrintEventArgs) Handles ReportV.PrintingBegin
        ' Single quotes in the caption and RepNo are doubled to stay inside their SQL literals;
        ' Acc is always False.
        ComQyery.RunDml("INSERT INTO LogHis(TranDt,ComNm,Time1,TranNm,NoTran,Acc) VALUES ('" & Today & "','" & DataModule.LoginUser & "','" & Now & "','" & Replace(Text, "'", "''") & "','" & Replace(RepNo.Text, "'", "''") & "',False)", False)
    End Sub
End Class
