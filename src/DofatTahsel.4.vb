Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms

Partial Public Class DofatTahsel
    Inherits System.Windows.Forms.UserControl

    Private Sub CallReport(title As String, dataMember As String, reportPath As String, data As DataTable, settingsKey As String, Optional landscape As Boolean = False, Optional sortExpr As String = "")
        Try
            Dim printerName As String = ""
            FrmRepV.Text = title
            FrmRepV.BsRep.DataMember = dataMember
            FrmRepV.BsRep.Sort = sortExpr
            FrmRepV.DtRep.Snd_Kabd.Rows.Clear()
            FrmRepV.DtRep.Tables(dataMember).Merge(data)
            FrmRepV.ReportV.ProcessingMode = ProcessingMode.Local
            FrmRepV.ReportV.LocalReport.ReportPath = My.Application.Info.DirectoryPath & "" & reportPath
            Dim paperSizeIdx, paperLink As Integer
            printerName = SMmkt.Sett.GetString(settingsKey, "PrntName", "")
            FrmRepV.ReportV.PrinterSettings.PrinterName = printerName
            Dim pageSet As New PageSettings
            pageSet.PrinterSettings.PrinterName = printerName
            ' Margins are in hundredths of an inch, so stored millimetres are multiplied by 3.937;
            ' 10 mm becomes 39.
            pageSet.Margins.Top = CInt(CDbl(SMmkt.Sett.GetString(settingsKey, "MrgTop", 1)) * 3.937)
            pageSet.Margins.Left = CInt(CDbl(SMmkt.Sett.GetString(settingsKey, "MrgLift", 0)) * 3.937)
            pageSet.Margins.Right = CInt(CDbl(SMmkt.Sett.GetString(settingsKey, "MrgRigh", 0)) * 3.937)
            pageSet.Margins.Bottom = CInt(CDbl(SMmkt.Sett.GetString(settingsKey, "MrgBomX", 0)) * 3.937)
            paperSizeIdx = SMmkt.Sett.GetInteger(settingsKey, "PpSzX", 0)
            paperLink = SMmkt.Sett.GetInteger(settingsKey, "PpLink", 0)
            ' The paper is picked by its index in the chosen printer's own PaperSizes list. An
            ' index of -1 or a nonzero PpSzXT keeps the printer's default paper.
            If SMmkt.Sett.GetInteger(settingsKey, "PpSzXT", 0) = 0 AndAlso paperSizeIdx <> -1 Then
                pageSet.PaperSize = pageSet.PrinterSettings.PaperSizes(paperSizeIdx)
            End If
            Dim paperSrc As New PaperSource With {
                .RawKind = SMmkt.Sett.GetInteger(settingsKey, "PpDras", 0)
            }
            pageSet.PaperSource = paperSrc
            ' With no settings key the caller's landscape argument decides the orientation.
            ' Otherwise a stored PpMods of 0 means landscape.
            If settingsKey = "" Then
                pageSet.Landscape = landscape
            Else
                If SMmkt.Sett.GetInteger(settingsKey, "PpMods", 0) = 0 Then
                    pageSet.Landscape = True
                Else
                    pageSet.Landscape = False
                End If
            End If
            ' CShort throws for a count outside the Short range, and the Catch reports it.
            FrmRepV.ReportV.PrinterSettings.Copies = CShort(SMmkt.Sett.GetInteger(settingsKey, "PpNoCs", 0))
            FrmRepV.ReportV.SetPageSettings(pageSet)
            FrmRepV.ReportV.SetDisplayMode(DisplayMode.PrintLayout)
            FrmRepV.ReportV.ZoomMode = ZoomMode.Percent
            If SMmkt.Sett.GetInteger("", "", 0) = 0 Then
                FrmRepV.CompanyDa.SelectCommand.CommandText = Replace(FrmRepV.CompanyDa.SelectCommand.CommandText, "", "")
            End If

            ' Clearing first stops repeated calls from adding duplicate company rows.
            FrmRepV.DtRep.Company.Rows.Clear()
            FrmRepV.CompanyDa.SelectCommand.Connection = SMmkt.Cnx
            FrmRepV.CompanyDa.Fill(FrmRepV.DtRep.Company)
            FrmRepV.ReportV.RefreshReport()

            FrmRepV.Show()
        Catch ex As Exception
            SMmkt.ShowError(ex.Message)
        End Try
    End Sub

    Private Sub TSandK_Click(sender As Object, e As EventArgs) Handles TSandK.Click
        Try
            SMmkt.ShowDialogMsg("", False, True, My.Resources.Question, Color.Blue)
            If DialogMsg.DialogResult = DialogResult.OK Then
                SMmkt.DeleteRecord(CInt(BsDofat.Current("ID")), CStr(BsDofat.Current("Name")))
                If SMmkt.ErrMsg = "" Then
                    ' The row leaves the binding only when DeleteRecord left ErrMsg empty, so the
                    ' grid matches the store.
                    BsDofat.RemoveCurrent()
                    SMmkt.ErrMsg = "" & SMmkt.DelName & ""
                    ' Totals are recomputed after the removal. With no rows left, SUM yields
                    ' DBNull, whose ToString is an empty string.
                    Cont.Text = CStr(SMmkt.ValInt(DtRep.DofatTahsel.Compute("SUM(Cont)", "").ToString, 0))
                    DofatS.Text = FormatNumber(SMmkt.ValDbl(DtRep.DofatTahsel.Compute("SUM(DofatS)", "").ToString), 2)
                    EgarS.Text = FormatNumber(SMmkt.ValDbl(DtRep.DofatTahsel.Compute("SUM(EgarS)", "").ToString), 2)
                    MadfoaS.Text = FormatNumber(SMmkt.ValDbl(DtRep.DofatTahsel.Compute("SUM(MadfoaS)", "").ToString), 2)
                    BaqeyS.Text = FormatNumber(SMmkt.ValDbl(DtRep.DofatTahsel.Compute("SUM(BaqeyS)", "").ToString), 2)
                End If
            Else
                SMmkt.ErrMsg = ""
            End If
        Catch ex As Exception
            SMmkt.ErrMsg = ex.Message
        Finally
            ' This runs on every path, so a cancel or an exception also updates the shown message.
            ErrTxt.Text = SMmkt.ErrMsg
        End Try
    End Sub

End Class
