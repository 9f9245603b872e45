' Builds a print preview of receipt data in the report viewer form, and stores a chosen count
' setting before reloading the receipt table. MakePrint copies the given table into the viewer's
' dataset and applies printer, paper, margin, orientation and copy settings from one INI section.
' It then refills the company table and, for QR invoice layouts, writes the seller name, VAT
' number and a QR image into the current row. MyPrint saves the menu's count, reruns the fill
' under a wait dialog and moves to the last row.
Imports Microsoft.Reporting.WinForms

Partial Public Class SandK
 Inherits System.Windows.Forms.Form

 Private Sub MakePrint(ByVal title As String, dataMember As String, reportFile As String, data As DataTable, section As String, Optional landscape As Boolean = False, Optional sortBy As String = "")
  Try
   Dim printerName As String = ""
   FrmRepV.Text = title
   FrmRepV.ReportBS.DataMember = dataMember
   FrmRepV.ReportBS.Sort = sortBy
   FrmRepV.AqareDS.Snd_Kabd.Rows.Clear()
   FrmRepV.AqareDS.Tables(dataMember).Merge(data)
   FrmRepV.ReportV.ProcessingMode = ProcessingMode.Local
   ' The report file is looked up in the executable's folder, so reportFile is a bare file name.
   FrmRepV.ReportV.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "\" & reportFile
   printerName = AppIni.GetString(section, "PrinterName", "")
   FrmRepV.ReportV.PrinterSettings.PrinterName = printerName

   Dim paperSizeIndex As Integer = AppIni.GetInteger(section, "PaperSize", 0), paperSourceIndex As Integer = AppIni.GetInteger(section, "PaperSource", 0)
   Dim pgs As New Printing.PageSettings
   pgs.PrinterSettings.PrinterName = printerName
   ' INI margins are multiplied by 3.937, which turns millimetres into the hundredths of an inch
   ' that Margins uses; a value of 10 gives 39.37, stored as 39.
   pgs.Margins.Top = AppIni.GetString(section, "MarginsTop", 1) * 3.937
   pgs.Margins.Left = AppIni.GetString(section, "MarginsLeft", 0) * 3.937
   pgs.Margins.Right = AppIni.GetString(section, "MarginsRight", 0) * 3.937
   pgs.Margins.Bottom = AppIni.GetString(section, "MarginsBottom", 0) * 3.937
   If AppIni.GetInteger(section, "SendToPrinter", 0) = 0 Then
    ' An index of -1 keeps the printer's default size; any other value must be a valid position in
    ' that printer's PaperSizes list.
    If Not paperSizeIndex = -1 Then
     pgs.PaperSize = pgs.PrinterSettings.PaperSizes.Item(paperSizeIndex)
    End If
   End If
   Dim paperSrc As New Printing.PaperSource
   paperSrc.RawKind = AppIni.GetInteger(section, "PaperSourceNew", 0)
   pgs.PaperSource = paperSrc
   If section = "SellReceiptPrinter" Then
    pgs.Landscape = landscape
   ElseIf AppIni.GetInteger(section, "LandScape", 0) = 0 Then
    pgs.Landscape = True
   Else
    pgs.Landscape = False
   End If
   FrmRepV.ReportV.PrinterSettings.Copies = AppIni.GetInteger(section, "Copies", 0)
   FrmRepV.ReportV.SetPageSettings(pgs)
   FrmRepV.ReportV.SetDisplayMode(DisplayMode.PrintLayout)
   FrmRepV.ReportV.ZoomMode = ZoomMode.FullPage
   ' Uncommenting "--and" turns on an extra filter in the company query; because the command text
   ' itself is changed, the filter stays on for later calls.
   If AppIni.GetInteger("ReportOpts", "ShowAllRecords", 0) = 0 Then FrmRepV.ComTA.SelectCommand.CommandText = Replace(FrmRepV.ComTA.SelectCommand.CommandText, "--and", "and")
   SumTotal = ToDbl(MountTx.Text)
   SumVat = ToDbl(VatTaxTx.Text)
   FrmRepV.AqareDS.Company.Rows.Clear()
   FrmRepV.ComTA.SelectCommand.Connection = Conn
   FrmRepV.ComTA.Fill(FrmRepV.AqareDS.Company)
   ' The QR seller fields are read only here; when this block is skipped, they keep whatever
   ' values an earlier call left.
   If AppIni.GetInteger("ReportOpts", "AllRowsInOnePage", 1) = 0 Or ToInt(MalkIDTx.Text, 0) < 1 Then
    QrSellerName = FrmRepV.ReportBS.Current("MalkVillage")
    QrVatNo = FrmRepV.ReportBS.Current("MalkVillage_id")
    ' Billid takes the old SndNote, then SndNote takes Bill; reversing these two lines would lose
    ' the original note.
    FrmRepV.ReportBS.Current("Billid") = FrmRepV.ReportBS.Current("SndNote")
    FrmRepV.ReportBS.Current("SndNote") = FrmRepV.ReportBS.Current("Bill")
    FrmRepV.ReportBS.EndEdit()

   End If

   If reportFile = "InvSaQR.rdlc" Or reportFile.StartsWith("NewSellRep_") Then
    Dim m As New InvSaQR
    FrmRepV.ReportBS.Current("BillDate") = QrSellerName
    FrmRepV.ReportBS.Current("CustomerName") = QrVatNo
    ' Totals are passed with two decimals, so 1234.5 becomes "1234.50".
    FrmRepV.ReportBS.Current("QRCodePic") = m.getQRbyt(QrSellerName, QrVatNo, QrDateTime, SumTotal.ToString("0.00"), SumVat.ToString("0.00"))
    FrmRepV.ReportBS.EndEdit()
   End If
   FrmRepV.ReportV.RefreshReport()
   FrmRepV.Show()

  Catch ex As Exception
   ShowReportError(ex.Message)
  End Try
 End Sub

 Private Sub MyPrint(ByVal copies As Integer)
  Try
   ' The "All" menu item passes 0 here.
   AppIni.WriteString("Printing", "PrintedCopy_", ToInt(copies, 0))
   Using oFrmProg As New WaitForm(AddressOf SndKabdTblAdpFill)
    oFrmProg.ShowDialog(Me)
   End Using
   ViowRowLbl.Text = PrintValue("PrintedCopy_")

   BindingSource1.MoveLast()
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
  MyPrint(0)
 End Sub

End Class
