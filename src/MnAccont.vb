''' <summary>
''' Builds and shows three families of report from ribbon-button clicks, tagged by FixVbl as
''' "SandKabd", "SandrSarf" and "HrktSndoq", and opens the two voucher-entry forms. Each display
''' handler checks or asks for a date range, turns it into an SQL condition, fills the shared
''' RepTitle, RepSql and RepSubSql, shows a report control and only then records its tag in FixVbl.
''' Each print handler works only when FixVbl holds its own tag; otherwise it beeps. So a report
''' must be displayed before it can be printed, and the print rebuilds its header query from the
''' stored repname, sdatMen and sdatTo. Load clears FixVbl, so no print works until a display
''' succeeds.
''' </summary>
Public Class MnAccont
    ''' <summary>
    ''' These hold the last shown report's name and its start and end dates as text in the DateFmt
    ''' pattern, for the print command.
    ''' </summary>
    Private repname, sdatMen, sdatTo, FixVbl As String
    ''' <summary>
    ''' Query helper whose IntFn returns one integer from a query; the "HrktSndoq" handlers use it
    ''' for the balance before the period.
    ''' </summary>
    ReadOnly qe As New ClssQyery
    ''' <summary>
    ''' Query prefixes for the two report kinds; each display handler appends airway, the work year
    ''' and a date condition to one of them.
    ''' </summary>
    Private cofirname As String = _KabdQry
    Private cosarfname As String = _SarfQry

#Region "Sub & Fun"
    Private Sub RB_ArdSandKabd_Click(sender As Object, e As EventArgs) Handles RB_ArdSandKabd.Click
        Try
            ' DateDiff counts days from start to end, so an equal start and end gives 0 and is
            ' accepted; an end one day before the start gives -1 and is rejected with the focus on
            ' the end picker.
            If DateDiff(DateInterval.Day, SndKMn.Value, SndKTo.Value) < 0 Then
                ShowMessage(_DatToErr, False, False, My.Resources.ErrImg, Color.Blue)
                SndKTo.Focus() : Exit Sub
            End If
            Dim vardeb As String = _DatCond + DateRangeFilter(_CrdDat, SndKMn, SndKTo, False)

            ' The format string is assembled around DateFmt and applied to the start and end
            ' values to form the date part of the title.
            RepTitle = Crpmsg.r0338 + String.Format(r0005 + DateFmt + r0006 + DateFmt + r0007, SndKMn.Value, SndKTo.Value)
            repname = repSandKabd

            sdatMen = SndKMn.Value.ToString(DateFmt) : sdatTo = SndKTo.Value.ToString(DateFmt)
            ' RepSubSql is cleared so no sub-query from an earlier report carries into this one.
            RepSubSql = "" : RepSql = cofirname + airway + CStr(WorkYear) + vardeb
            ' FixVbl is set after ShowControl; if showing the control throws, the catch runs and
            ' FixVbl keeps its previous tag.
            RepReady = True : ShowControl(New SndRep()) : FixVbl = "SandKabd"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub RB_BahsSandKabd_Click(sender As Object, e As EventArgs) Handles RB_BahsSandKabd.Click
        Try
            ' Runs the search dialog; the OK path below reads its chosen dates from SndSerch and
            ' the resulting condition from SearchFilter.
            BuildSearchFilter(qyfrm, r0008, sdatb, " Union all select num,[from]-[too] ,frmnam,crddat ,banknom,bankname from sndepayrec", sdatOrd, True, False, False)
            ' A cancelled search leaves the title, dates, condition and FixVbl of the last report
            ' shown, so its print button still prints that report.
            If SndSerch.DialogResult <> DialogResult.OK Then Exit Sub
            RepTitle = Crpmsg.r0338 + String.Format(r0005 + DateFmt + r0006 + DateFmt + r0007, SndSerch.DatMen.Value, SndSerch.DatTo.Value)
            repname = repSandKabd : sdatMen = SndSerch.DatMen.Value.ToString(DateFmt) : sdatTo = SndSerch.DatTo.Value.ToString(DateFmt)
            RepSql = cofirname + airway + CStr(WorkYear) + SearchFilter
            ' Copies the final query text into TextBox1 on the main form.
            MainAqar.TextBox1.Text = RepSql
            RepSubSql = "" : RepReady = True : ShowControl(New SndRep()) : FixVbl = "SandKabd"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub RB_ArdSandS_Click(sender As Object, e As EventArgs) Handles RB_ArdSandS.Click
        Try
            If DateDiff(DateInterval.Day, SndSMn.Value, SndSTo.Value) < 0 Then
                ShowMessage(_DatToErr, False, False, My.Resources.ErrImg, Color.Blue)
                SndSTo.Focus() : Exit Sub
            End If
            Dim vardeb As String = _DatCond + DateRangeFilter(_CrdDat, SndSMn, SndSTo, False)

            RepTitle = _SandSTitl + String.Format(r0005 + DateFmt + r0006 + DateFmt + r0007, SndSMn.Value, SndSTo.Value)
            repname = repSandSarf

            sdatMen = SndSMn.Value.ToString(DateFmt) : sdatTo = SndSTo.Value.ToString(DateFmt)

            RepSubSql = "" : RepSql = cosarfname + airway + CStr(WorkYear) + vardeb : RepReady = True : ShowControl(New SndRep()) : FixVbl = "SandrSarf"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub RB_BahsSandS_Click(sender As Object, e As EventArgs) Handles RB_BahsSandS.Click
        Try
            ' Passes the same union fragment as the "SandKabd" search, so the "SandrSarf" search
            ' differs only in the prefix and title used below.
            BuildSearchFilter(qyfrm, r0008, sdatb, " Union all select num,[from]-[too] ,frmnam,crddat ,banknom,bankname from sndepayrec", sdatOrd, True, False, False)
            If SndSerch.DialogResult <> DialogResult.OK Then Exit Sub
            RepTitle = _SandSTitl + String.Format(r0005 + DateFmt + r0006 + DateFmt + r0007, SndSerch.DatMen.Value, SndSerch.DatTo.Value)
            repname = repSandSarf : sdatMen = SndSerch.DatMen.Value.ToString(DateFmt)
            sdatTo = SndSerch.DatTo.Value.ToString(DateFmt) : RepSql = cosarfname + airway + CStr(WorkYear) + SearchFilter
            MainAqar.TextBox1.Text = RepSql
            RepSubSql = "" : RepReady = True : ShowControl(New SndRep()) : FixVbl = "SandrSarf"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Opens SandK modally and disposes it when the dialog closes.
    ''' </summary>
    Private Sub RB_SandKabd1_Click(sender As Object, e As EventArgs) Handles RB_SandKabd1.Click
        Dim frm As New SandK
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub RB_SandSarf1_Click(sender As Object, e As EventArgs) Handles RB_SandSarf1.Click
        ' If the SandS default instance is already visible it is brought forward instead of
        ' opening a second copy.
        If SandS.Visible Then
            SandS.Activate()
        Else
            Dim frm As New SandS
            frm.ShowDialog()
            frm.Dispose()
        End If
    End Sub

    Private Sub RB_PrentSandKabd_Click(sender As Object, e As EventArgs) Handles RB_PrentSandKabd.Click
        Try
            If FixVbl = "SandKabd" Then
                ' The header query interleaves the trcSND_ pieces with today's date in DateFmt,
                ' today as a Hijri date, repname, the stored start and end text, and the work
                ' year.
                FrmRepV.ComTA.SelectCommand.CommandText = trcSND_sndepay + Now.ToString(DateFmt) + trcSND_nxtsndpay + ToHijri(Now, DateFmt) + trcSND_dinidb2v + repname + trcSND_dinidb3v + sdatMen + trcSND_dinidb4v + sdatTo + trcSND_kabd + CStr(WorkYear)
                ' The "SandrSarf" print also fills the Snd_Kabd table, so both kinds share one
                ' dataset table.
                ShowReport("الصندوق", CStr(0), SndR, repSnd, RepSql, FrmRepV.AqareDS.Snd_Kabd, rptDir, True, RepSubSql, Nothing)
            Else : Beep()
            End If
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub

    Private Sub RB_PrentSandS_Click(sender As Object, e As EventArgs) Handles RB_PrentSandS.Click
        Try
            If FixVbl = "SandrSarf" Then
                FrmRepV.ComTA.SelectCommand.CommandText = trcSND_sndepay + Now.ToString(DateFmt) + trcSND_nxtsndpay + ToHijri(Now, DateFmt) + trcSND_dinidb2v + repname + trcSND_dinidb3v + sdatMen + trcSND_dinidb4v + sdatTo + trcSND_sarf + CStr(WorkYear)
                ShowReport("الصندوق", CStr(0), SndR, repSnd, RepSql, FrmRepV.AqareDS.Snd_Kabd, rptDir, True, RepSubSql, Nothing)
            Else : Beep()
            End If
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub

    Private Sub RB_PrentHarktSandoq_Click(sender As Object, e As EventArgs) Handles RB_PrentHarktSandoq.Click
        Try
            If FixVbl = "HrktSndoq" Then
                FrmRepV.ComTA.SelectCommand.CommandText = trcSND_sndepay + Now.ToString(DateFmt) + trcSND_nxtsndpay + ToHijri(Now, DateFmt) + trcSND_dinidb2v + repname + trcSND_dinidb3v + sdatMen + trcSND_dinidb4v + sdatTo + trcSND_hrkt + CStr(WorkYear)
                ' Unlike the other two prints, repname is passed as the title argument and the
                ' flag before RepSubSql is False.
                ShowReport(repname, CStr(0), SndF, repHrkt, RepSql,
                    FrmRepV.AqareDS.HrktSndoq, rptDir, False, RepSubSql, Nothing)
            Else : Beep()
            End If
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub

    Private Sub MnAccont_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any line that throws is skipped and the lines after it still run.
        On Error Resume Next

        FixVbl = ""
        If SettForm.SignAqar.Contains(xcrdkt) = False Then RB_SandKabd1.Enabled = False
        If SettForm.SignAqar.Contains(xcrdks) = False Then RB_SandSarf1.Enabled = False
        ' Day 1 of the current month; for day 17 of a month all three start pickers get day 1 of
        ' that month. End pickers are left as they are.
        Dim fdatm As New DateTime(Today.Year, Today.Month, 1)
        SndKMn.Value = fdatm
        SndSMn.Value = fdatm
        SndoqMn.Value = fdatm
    End Sub

    Private Sub RB_ArdHarktSandoq_Click(sender As Object, e As EventArgs) Handles RB_ArdHarktSandoq.Click
        Try
            If DateDiff(DateInterval.Day, SndoqMn.Value, SndoqTo.Value) < 0 Then
                ShowMessage(_DatToErr2, False, False, My.Resources.ErrImg, Color.Blue)
                SndoqTo.Focus() : Exit Sub
            End If
            Dim vardeb As String = _DatCond + DateRangeFilter(_CrdDat, SndoqMn, SndoqTo, False)
            ' Uses the start date as both ends with the flag True, which is the condition for the
            ' two balance queries, not for the period rows.
            Dim vardeb1 As String = _DatCond + DateRangeFilter(_CrdDat, SndoqMn, SndoqMn, True)
            ' The balance before the period is the first query's integer minus the second's; for
            ' 500 and 200 it is 300.
            Dim sysll As Integer = qe.IntFn(_ZerofrstrL + CStr(WorkYear) + vardeb1, False) - qe.IntFn(_ZerofrstrL2 + CStr(WorkYear) + vardeb1, False)
            Dim sysl, null As Integer
            ' Splits the balance into two columns, at most one of them non-zero: 300 gives sysl
            ' 300 and null 0. -300 gives sysl 0, and null comes from "-300" with every noqut
            ' removed, converted back to an integer.
            If ToInt(CStr(sysll), 0) >= 0 Then sysl = sysll : null = 0 Else null = CInt(Replace(CStr(sysll), noqut, "")) : sysl = 0
            Dim noqut1 As String
            ' Years before 1900 get _ZeroPrv in place of a dated label for the day before the
            ' start.
            If Year(SndoqMn.Value) < 1900 Then noqut1 = _ZeroPrv Else noqut1 = String.Format(Qut + _DatToyr, SndoqMn.Value.AddDays(-1))
            ' Builds one row: label, the day before the start as quoted DateFmt text, then sysl
            ' and null. A label X and a balance of 300 give "(X,'<day before>',300,0)".
            noqut1 = "(" + noqut1 + ",'" + SndoqMn.Value.AddDays(-1).ToString(DateFmt) + "'" + "," + CStr(sysl) + "," + CStr(null) + ")"
            ' A zero balance adds no opening row, so RepSql starts directly with halrat.
            If ToInt(CStr(sysll), 0) = 0 Then noqut1 = ""
            RepTitle = r0033 + String.Format(r0005 + DateFmt + r0006 + DateFmt + r0007, SndoqMn.Value, SndoqTo.Value)
            repname = "حرك سند صرف"
            sdatMen = SndoqMn.Value.ToString(DateFmt) : sdatTo = SndoqTo.Value.ToString(DateFmt)
            ' The same period condition follows both halrat and halrat2 with the work year.
            RepSubSql = "" : RepSql = noqut1 + halrat + CStr(WorkYear) + vardeb + halrat2 + CStr(WorkYear) + vardeb


            ShowControl(New HrktSndoq()) : FixVbl = "HrktSndoq"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub RB_BahsHarktSandoq_Click(sender As Object, e As EventArgs) Handles RB_BahsHarktSandoq.Click
        Dim frm As New Viw_HarktSandoq
        frm.ShowDialog()
        Try
            If frm.DialogResult = DialogResult.OK Then
                Dim gsm As String = frm.DatSt_Str, gsm1 As String = frm.DatPrv_Str
                ' The payment-way and bank conditions from the dialog are appended to both balance
                ' queries, so the opening balance uses the same extra filters as the rows.
                Dim sysll As Integer = qe.IntFn(_ZerofrstrL + CStr(WorkYear) + gsm1 + frm.PayWay_Str + frm.Bank_Str, False) - qe.IntFn(_ZerofrstrL2 + CStr(WorkYear) + gsm1 + frm.PayWay_Str + frm.Bank_Str, False)
                Dim sysl, null As Integer
                If ToInt(CStr(sysll), 0) >= 0 Then sysl = sysll : null = 0 Else null = CInt(Replace(CStr(sysll), noqut, "")) : sysl = 0
                Dim noqut1 As String
                ' Same opening-row rules as the display handler, using the dialog's start date.
                If Year(frm.DatMen.Value) < 1900 Then noqut1 = _ZeroPrv Else noqut1 = String.Format(Qut + _DatToyr, frm.DatMen.Value.AddDays(-1))
                noqut1 = "(" + noqut1 + ",'" + frm.DatMen.Value.AddDays(-1).ToString(DateFmt) + "'" + "," + CStr(sysl) + "," + CStr(null) + ")"
                If ToInt(CStr(sysll), 0) = 0 Then noqut1 = ""
                RepTitle = frm.FormTitl_Str + String.Format(r0005 + DateFmt + r0006 + DateFmt + r0007, frm.DatMen.Value, frm.DatTo.Value)
                repname = frm.RepNam_Str : sdatMen = frm.DatMen.Value.ToString(DateFmt)
                ' gsm, the dialog's period condition, is used for both halves, while gsm1 went
                ' only to the balance queries.
                sdatTo = frm.DatTo.Value.ToString(DateFmt) : RepSubSql = "" : RepSql = noqut1 + halrat + CStr(WorkYear) + gsm + frm.PayWay_Str + frm.Bank_Str + halrat2 + CStr(WorkYear) + gsm + frm.PayWay_Str + frm.Bank_Str
                ShowControl(New HrktSndoq()) : FixVbl = "HrktSndoq"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub
#End Region

End Class
