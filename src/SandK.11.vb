Imports ZenmeRix.KZ1Vm1fChfdj8egJV0
Imports Microsoft.Reporting.WinForms

Partial Public Class SandK
 Inherits System.Windows.Forms.Form

 ''' <summary>
 ''' Sets up and shows the report viewer from the printer settings saved under the given section.
 ''' </summary>
 Private Sub MakePrint(ByVal title As String, dataMember As String, reportFile As String, data As DataTable, section As String, Optional landscape As Boolean = False, Optional sortBy As String = "")
  Try
   Dim printerName As String = ""
   FrmRepV.Text = title
   FrmRepV.apYFsTjKcaf().DataMember = dataMember
   FrmRepV.apYFsTjKcaf().Sort = sortBy
   FrmRepV.uRFabLZUbe3().Snd_Kabd.Rows.Clear()
   FrmRepV.uRFabLZUbe3().Tables(dataMember).Merge(data)
   FrmRepV.ReportV.ProcessingMode = ProcessingMode.Local
   FrmRepV.ReportV.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\" & reportFile
   printerName = aP4IJMm0OkN.GetString(section, "PrinterName", "")
   FrmRepV.ReportV.PrinterSettings.PrinterName = printerName

   Dim paperSizeIndex As Integer = aP4IJMm0OkN.GetInteger(section, "PaperSize", 0), paperSourceIndex As Integer = aP4IJMm0OkN.GetInteger(section, "PaperSource", 0)
   Dim pgs As New Printing.PageSettings
   pgs.PrinterSettings.PrinterName = printerName
   ' Stored margins are multiplied by 3.937 (100 / 25.4), which turns millimetres into the
   ' hundredths of an inch that PageSettings uses. For example, 10 becomes 39.37, and the default
   ' top value of 1 becomes about 4.
   pgs.Margins.Top = aP4IJMm0OkN.GetString(section, "MarginsTop", 1) * 3.937
   pgs.Margins.Left = aP4IJMm0OkN.GetString(section, "MarginsLeft", 0) * 3.937
   pgs.Margins.Right = aP4IJMm0OkN.GetString(section, "MarginsRight", 0) * 3.937
   pgs.Margins.Bottom = aP4IJMm0OkN.GetString(section, "MarginsBottom", 0) * 3.937
   If aP4IJMm0OkN.GetInteger(section, "SendToPrinter", 0) = 0 Then
    If Not paperSizeIndex = -1 Then
     ' The saved index must exist in this printer's PaperSizes list, or the exception lands in the
     ' Catch below.
     pgs.PaperSize = pgs.PrinterSettings.PaperSizes.Item(paperSizeIndex)
    End If
   End If
   Dim paperSrc As New Printing.PaperSource
   paperSrc.RawKind = aP4IJMm0OkN.GetInteger(section, "PaperSourceNew", 0)
   pgs.PaperSource = paperSrc
   If section = "SellReceiptPrinter" Then
    pgs.Landscape = landscape
   ElseIf aP4IJMm0OkN.GetInteger(section, "LandScape", 0) = 0 Then
    pgs.Landscape = True
   Else
    pgs.Landscape = False
   End If
   FrmRepV.ReportV.PrinterSettings.Copies = aP4IJMm0OkN.GetInteger(section, "Copies", 0)
   FrmRepV.ReportV.SetPageSettings(pgs)
   FrmRepV.ReportV.SetDisplayMode(DisplayMode.PrintLayout)
   FrmRepV.ReportV.ZoomMode = ZoomMode.FullPage
   ' Turns "--and" back into "and" so a commented-out filter in the query takes effect. Once it
   ' has been replaced, later calls leave the text unchanged.
   If aP4IJMm0OkN.GetInteger("ReportOpts", "ShowAllRecords", 0) = 0 Then FrmRepV.QTuFsJ7iCM6().SelectCommand.CommandText = Replace(FrmRepV.QTuFsJ7iCM6().SelectCommand.CommandText, "--and", "and")
   khXI7CSlTiA = QOmIT2SrgwF(MountTx.Text)
   D68I7wfOODI = QOmIT2SrgwF(VatTaxTx.Text)
   FrmRepV.uRFabLZUbe3().Company.Rows.Clear()
   FrmRepV.QTuFsJ7iCM6().SelectCommand.Connection = QFJIJGnBoBR
   FrmRepV.QTuFsJ7iCM6().Fill(FrmRepV.uRFabLZUbe3().Company)
   If aP4IJMm0OkN.GetInteger("ReportOpts", "AllRowsInOnePage", 1) = 0 Or l0OITBmKRam(MalkIDTx.Text, 0) < 1 Then
    XHvI70jR4H6 = FrmRepV.ExlFsu8kJWk().Current("MalkVillage")
    ax0I7YBgqbi = FrmRepV.ExlFsu8kJWk().Current("MalkVillage_id")
    FrmRepV.ExlFsu8kJWk().Current("Billid") = FrmRepV.ExlFsu8kJWk().Current("SndNote")
    FrmRepV.ExlFsu8kJWk().Current("SndNote") = FrmRepV.ExlFsu8kJWk().Current("Bill")
    FrmRepV.ExlFsu8kJWk().EndEdit()

   End If

   If reportFile = "InvSaQR.rdlc" Or reportFile.StartsWith("NewSellRep_") Then
    Dim m As New InvSaQR
    ' These values are refreshed at the block above only when its condition holds. Otherwise they
    ' keep whatever they held before.
    FrmRepV.ExlFsu8kJWk().Current("BillDate") = XHvI70jR4H6
    FrmRepV.ExlFsu8kJWk().Current("CustomerName") = ax0I7YBgqbi
    ' Amounts go to the QR code with two decimals, for example 115 becomes "115.00".
    FrmRepV.ExlFsu8kJWk().Current("QRCodePic") = m.getQRbyt(XHvI70jR4H6, ax0I7YBgqbi, uMDI7qwtysn, khXI7CSlTiA.ToString("0.00"), D68I7wfOODI.ToString("0.00"))
    FrmRepV.ExlFsu8kJWk().EndEdit()
   End If
   FrmRepV.ReportV.RefreshReport()
   FrmRepV.Show()

  Catch ex As Exception
   dEQIT5RDK3l(ex.Message)
  End Try
 End Sub

 Private Sub MyPrint(ByVal copies As Integer)
  Try
   aP4IJMm0OkN.WriteString("ReportOpts", "PrintedCopy_", l0OITBmKRam(copies, 0))
   Using oFrmProg As New WaitForm(AddressOf mMq1aok83b4)
    oFrmProg.ShowDialog(Me)
   End Using
   ViowRowLbl.Text = dx2IJZkj7j5("PrintedCopy_")

   zo0FTvyS1CA().MoveLast()
  Catch ex As Exception
   MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
  End Try
 End Sub
 Private Sub TSM1_Click(sender As Object, e As EventArgs) Handles TSM1.Click
  MyPrint(1)
 End Sub
 Private Sub TSM5_Click(sender As Object, e As EventArgs) Handles TSM5.Click
  MyPrint(5)
 End Sub
 Private Sub TSM10_Click(sender As Object, e As EventArgs) Handles TSM10.Click
  MyPrint(10)
 End Sub
 Private Sub TSM25_Click(sender As Object, e As EventArgs) Handles TSM25.Click
  MyPrint(25)
 End Sub
 Private Sub TSM50_Click(sender As Object, e As EventArgs) Handles TSM50.Click
  MyPrint(50)
 End Sub
 Private Sub TSM100_Click(sender As Object, e As EventArgs) Handles TSM100.Click
  MyPrint(100)
 End Sub
 Private Sub TSM500_Click(sender As Object, e As EventArgs) Handles TSM500.Click
  MyPrint(500)
 End Sub
 Private Sub TSM1000_Click(sender As Object, e As EventArgs) Handles TSM1000.Click
  MyPrint(1000)
 End Sub
 Private Sub TSMAll_Click(sender As Object, e As EventArgs) Handles TSMAll.Click
  ' Passing 0 records the All choice.
  MyPrint(0)
 End Sub

End Class
