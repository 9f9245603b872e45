' Prepares the shared report viewer form and handles deleting a collection row from the grid.
' CallReport loads the given table into the viewer's dataset and points the local report at a file
' under the application folder. It then builds page settings from the named settings section,
' refreshes the company table over Conn and shows the viewer. The delete handler asks the user to
' confirm and calls DeleteRecord; only when LastResult comes back empty does it remove the bound
' row and recompute the footer totals.
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms

Partial Public Class DofatTahsel
    Inherits System.Windows.Forms.UserControl

    Private Sub CallReport(title As String, dataMember As String, reportPath As String, data As DataTable, settingsKey As String, Optional landscape As Boolean = False, Optional sortExpr As String = "")
        Try
            Dim printerName As String = ""
            FrmRepV.Text = title
            FrmRepV.ReportBS.DataMember = dataMember
            FrmRepV.ReportBS.Sort = sortExpr
            ' Merge adds to whatever the table already holds, so clearing first keeps rows from an
            ' earlier report out of this one.
            FrmRepV.AqareDS.Tables(dataMember).Rows.Clear()
            FrmRepV.AqareDS.Tables(dataMember).Merge(data)
            FrmRepV.ReportV.ProcessingMode = ProcessingMode.Local
            FrmRepV.ReportV.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "" & reportPath
            Dim paperSizeIdx, paperLink As Integer
            printerName = AppIni.GetString(settingsKey, "PrntName", "")
            FrmRepV.ReportV.PrinterSettings.PrinterName = printerName
            Dim pageSet As New PageSettings
            pageSet.PrinterSettings.PrinterName = printerName
            ' Stored margins are multiplied by 3.937 to give hundredths of an inch, the unit
            ' PageSettings uses; a stored 10 becomes CInt(39.37) = 39.
            pageSet.Margins.Top = CInt(CDbl(AppIni.GetString(settingsKey, "MrgTop", 1)) * 3.937)
            pageSet.Margins.Left = CInt(CDbl(AppIni.GetString(settingsKey, "MrgLift", 0)) * 3.937)
            pageSet.Margins.Right = CInt(CDbl(AppIni.GetString(settingsKey, "MrgRigh", 0)) * 3.937)
            pageSet.Margins.Bottom = CInt(CDbl(AppIni.GetString(settingsKey, "MrgBomX", 0)) * 3.937)
            paperSizeIdx = AppIni.GetInteger(settingsKey, "PpSzX", 0)
            paperLink = AppIni.GetInteger(settingsKey, "PpLink", 0)
            ' A paper size is taken by index from the printer's list only when PpSzXT is 0 and the
            ' index is not -1; otherwise the printer default stays.
            If AppIni.GetInteger(settingsKey, "PpSzXT", 0) = 0 AndAlso paperSizeIdx <> -1 Then
                pageSet.PaperSize = pageSet.PrinterSettings.PaperSizes(paperSizeIdx)
            End If
            Dim paperSrc As New PaperSource With {
                .RawKind = AppIni.GetInteger(settingsKey, "PpDras", 0)
            }
            pageSet.PaperSource = paperSrc
            If settingsKey = "" Then
                pageSet.Landscape = landscape
            Else
                ' A stored PpMods of 0 means landscape; any other value means portrait.
                If AppIni.GetInteger(settingsKey, "PpMods", 0) = 0 Then
                    pageSet.Landscape = True
                Else
                    pageSet.Landscape = False
                End If
            End If
            FrmRepV.ReportV.PrinterSettings.Copies = CShort(AppIni.GetInteger(settingsKey, "PpNoCs", 0))
            FrmRepV.ReportV.SetPageSettings(pageSet)
            FrmRepV.ReportV.SetDisplayMode(DisplayMode.PrintLayout)
            FrmRepV.ReportV.ZoomMode = ZoomMode.Percent
            If AppIni.GetInteger("", "", 0) = 0 Then
                FrmRepV.ComTA.SelectCommand.CommandText = Replace(FrmRepV.ComTA.SelectCommand.CommandText, "", "")
            End If

            FrmRepV.AqareDS.Company.Rows.Clear()
            FrmRepV.ComTA.SelectCommand.Connection = Conn
            ' The company table is refilled on every call, so the report reads current values.
            FrmRepV.ComTA.Fill(FrmRepV.AqareDS.Company)
            FrmRepV.ReportV.RefreshReport()

            FrmRepV.Show()
        Catch ex As Exception
            ' On any failure the viewer is not shown and only the message is reported.
            ShowReportError(ex.Message)
        End Try
    End Sub

    Private Sub TSandK_Click(sender As Object, e As EventArgs) Handles TSandK.Click
        Try
            ShowMessage("", False, True, My.Resources.Question, Color.Blue)
            If DialogMsg.DialogResult = DialogResult.OK Then
                ' With no current row, reading ID or Name throws, and the message ends up in
                ' ErrTxt.
                DeleteRecord(CInt(SndDGVBindingSource.Current("ID")), CStr(SndDGVBindingSource.Current("Name")))
                If LastResult = "" Then
                    ' The row leaves the binding only when DeleteRecord left LastResult empty, so the
                    ' grid matches the store.
                    SndDGVBindingSource.RemoveCurrent()
                    LastResult = "" & DelName & ""
                    ' Totals are recomputed over the whole table after the removal; with no rows
                    ' left, Compute returns DBNull, whose text is empty.
                    Cont.Text = CStr(ToInt(DatabaseDataSet.DofatTahsel.Compute("SUM(Cont)", "").ToString, 0))
                    DofatS.Text = FormatNumber(ToDbl(DatabaseDataSet.DofatTahsel.Compute("SUM(DofatS)", "").ToString), 2)
                    EgarS.Text = FormatNumber(ToDbl(DatabaseDataSet.DofatTahsel.Compute("SUM(EgarS)", "").ToString), 2)
                    MadfoaS.Text = FormatNumber(ToDbl(DatabaseDataSet.DofatTahsel.Compute("SUM(MadfoaS)", "").ToString), 2)
                    BaqeyS.Text = FormatNumber(ToDbl(DatabaseDataSet.DofatTahsel.Compute("SUM(BaqeyS)", "").ToString), 2)
                End If
            Else
                LastResult = ""
            End If
        Catch ex As Exception
            LastResult = ex.Message
        Finally
            ' Runs on every path, so the confirmation, cancel or error text always reaches ErrTxt.
            ErrTxt.Text = LastResult
        End Try
    End Sub

End Class
