''' <summary>
''' Toolbar for three cash reports: receipts, payments and cash movement. Each view or search stores
''' the report name, dates and condition in shared fields, and the matching print button reuses
''' them, so a print reflects the last report shown.
''' </summary>
Public Class MnAccont
    ''' <summary>
    ''' These hold the last shown report's name and its start and end dates as text in the frmat
    ''' pattern, for the print command.
    ''' </summary>
    Private repname, sdatMen, sdatTo As String
    ReadOnly qe As New ClssQyery
    Private cofirname As String = _KabdQry
    Private cosarfname As String = _SarfQry

#Region "Sub & Fun"
    Private Sub RB_ArdSandKabd_Click(sender As Object, e As EventArgs) Handles RB_ArdSandKabd.Click
        Try
            ' A negative day difference means the end date is before the start date. Equal dates
            ' pass and give a one-day report.
            If DateDiff(IntvDay, SndKMn.Value, SndKTo.Value) < 0 Then
                msg(_DatToErr, False, False, My.Resources.ErrImg, Color.Blue)
                SndKTo.Focus() : Exit Sub
            End If
            Dim vardeb As String = _DatCond + CoQty(_CrdDat, SndKMn, SndKTo, False)

            sTitle = Crpmsg.r0338 + String.Format(r0005 + frmat + r0006 + frmat + r0007, SndKMn.Value, SndKTo.Value)
            repname = repSandKabd

            sdatMen = SndKMn.Value.ToString(frmat) : sdatTo = SndKTo.Value.ToString(frmat)
            condstr = "" : conname = cofirname + airway + CStr(ByEYA) + vardeb
            ' FixVbl is set only after OpenRep returns, so a failed view leaves the print buttons
            ' tied to the earlier report.
            OpenRep(New SndRep()) : FixVbl = "SandKabd"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub RB_BahsSandKabd_Click(sender As Object, e As EventArgs) Handles RB_BahsSandKabd.Click
        Try
            DefFind(qyfrm, r0008, sdatb, " Union all select num,[from]-[too] ,frmnam,crddat ,banknom,bankname from sndepayrec", sdatOrd, True, False, False)
            sTitle = Crpmsg.r0338 + String.Format(r0005 + frmat + r0006 + frmat + r0007, SndSerch.DatMen.Value, SndSerch.DatTo.Value)
            repname = repSandKabd : sdatMen = SndSerch.DatMen.Value.ToString(frmat) : sdatTo = SndSerch.DatTo.Value.ToString(frmat)
            conname = cofirname + airway + CStr(ByEYA) + condFind
            MainAqar.TextBox1.Text = conname
            ' The title, dates and condition above are read from SndSerch whatever the dialog
            ' result. The report opens and FixVbl changes only on OK.
            If (SndSerch.DialogResult = DialogResult.OK) Then
                condstr = "" : OpenRep(New SndRep()) : FixVbl = "SandKabd"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub RB_ArdSandS_Click(sender As Object, e As EventArgs) Handles RB_ArdSandS.Click
        Try
            If DateDiff(IntvDay, SndSMn.Value, SndSTo.Value) < 0 Then
                msg(_DatToErr, False, False, My.Resources.ErrImg, Color.Blue)
                SndSTo.Focus() : Exit Sub
            End If
            Dim vardeb As String = _DatCond + CoQty(_CrdDat, SndSMn, SndSTo, False)

            sTitle = _SandSTitl + String.Format(r0005 + frmat + r0006 + frmat + r0007, SndSMn.Value, SndSTo.Value)
            repname = repSandSarf

            sdatMen = SndSMn.Value.ToString(frmat) : sdatTo = SndSTo.Value.ToString(frmat)

            condstr = "" : conname = cosarfname + airway + CStr(ByEYA) + vardeb : OpenRep(New SndRep()) : FixVbl = "SandrSarf"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub RB_BahsSandS_Click(sender As Object, e As EventArgs) Handles RB_BahsSandS.Click
        Try
            DefFind(qyfrm, r0008, sdatb, " Union all select num,[from]-[too] ,frmnam,crddat ,banknom,bankname from sndepayrec", sdatOrd, True, False, False)
            sTitle = _SandSTitl + String.Format(r0005 + frmat + r0006 + frmat + r0007, SndSerch.DatMen.Value, SndSerch.DatTo.Value)
            repname = repSandSarf : sdatMen = SndSerch.DatMen.Value.ToString(frmat)
            sdatTo = SndSerch.DatTo.Value.ToString(frmat) : conname = cosarfname + airway + CStr(ByEYA) + condFind
            MainAqar.TextBox1.Text = conname
            If (SndSerch.DialogResult = DialogResult.OK) Then
                condstr = "" : OpenRep(New SndRep()) : FixVbl = "SandrSarf"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub RB_SandKabd1_Click(sender As Object, e As EventArgs) Handles RB_SandKabd1.Click
        Dim frm As New SandK
        frm.ShowDialog()
    End Sub

    Private Sub RB_SandSarf1_Click(sender As Object, e As EventArgs) Handles RB_SandSarf1.Click
        ' Brings the open SandS default instance forward rather than showing a second copy.
        If SandS.Visible Then
            SandS.Activate()
        Else
            Dim frm As New SandS
            frm.ShowDialog()
        End If
    End Sub

    Private Sub RB_PrentSandKabd_Click(sender As Object, e As EventArgs) Handles RB_PrentSandKabd.Click
        Try
            ' Printing goes ahead only when the last report shown was the receipts report.
            ' Otherwise it beeps, because the shared fields would belong to another report.
            If FixVbl = "SandKabd" Then
                FrmRepV.SndAdapter.SelectCommand.CommandText = trcSND_sndepay + Now.ToString(frmat) + trcSND_nxtsndpay + cryp(Now, frmat) + trcSND_dinidb2v + repname + trcSND_dinidb3v + sdatMen + trcSND_dinidb4v + sdatTo + trcSND_kabd + CStr(ByEYA)
                PrintRep("الصندوق", CStr(0), SndR, repSnd, conname, FrmRepV.RepSet.Snd_Kabd, rptDir, True, condstr, Nothing)
            Else : Beep()
            End If
        Catch ex As Exception
            cnMsg(ex.Message)
        End Try
    End Sub

    Private Sub RB_PrentSandS_Click(sender As Object, e As EventArgs) Handles RB_PrentSandS.Click
        Try
            If FixVbl = "SandrSarf" Then
                FrmRepV.SndAdapter.SelectCommand.CommandText = trcSND_sndepay + Now.ToString(frmat) + trcSND_nxtsndpay + cryp(Now, frmat) + trcSND_dinidb2v + repname + trcSND_dinidb3v + sdatMen + trcSND_dinidb4v + sdatTo + trcSND_sarf + CStr(ByEYA)
                PrintRep("الصندوق", CStr(0), SndR, repSnd, conname, FrmRepV.RepSet.Snd_Kabd, rptDir, True, condstr, Nothing)
            Else : Beep()
            End If
        Catch ex As Exception
            cnMsg(ex.Message)
        End Try
    End Sub

    Private Sub RB_PrentHarktSandoq_Click(sender As Object, e As EventArgs) Handles RB_PrentHarktSandoq.Click
        Try
            If FixVbl = "HrktSndoq" Then
                FrmRepV.SndAdapter.SelectCommand.CommandText = trcSND_sndepay + Now.ToString(frmat) + trcSND_nxtsndpay + cryp(Now, frmat) + trcSND_dinidb2v + repname + trcSND_dinidb3v + sdatMen + trcSND_dinidb4v + sdatTo + trcSND_hrkt + CStr(ByEYA)
                PrintRep(repname, CStr(0), SndF, repHrkt, conname,
                    FrmRepV.RepSet.HrktSndoq, rptDir, False, condstr, Nothing)
            Else : Beep()
            End If
        Catch ex As Exception
            cnMsg(ex.Message)
        End Try
    End Sub

    Private Sub MnAccont_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the rights checks or date settings raise an error, execution moves on to the next
        ' line, so the control still loads.
        On Error Resume Next

        FixVbl = ""
        ' Buttons whose right code is not in elecrights are disabled, not hidden.
        If elecrights.Contains(xcrdkt) = False Then RB_SandKabd1.Enabled = False
        If elecrights.Contains(xcrdks) = False Then RB_SandSarf1.Enabled = False
        ' Start pickers default to the first day of the current month. End pickers keep their
        ' default value.
        Dim fdatm As New DateTime(Today.Year, Today.Month, 1)
        SndKMn.Value = fdatm
        SndSMn.Value = fdatm
        SndoqMn.Value = fdatm
    End Sub

    Private Sub RB_ArdHarktSandoq_Click(sender As Object, e As EventArgs) Handles RB_ArdHarktSandoq.Click
        Try
            If DateDiff(IntvDay, SndoqMn.Value, SndoqTo.Value) < 0 Then
                msg(_DatToErr2, False, False, My.Resources.ErrImg, Color.Blue)
                SndoqTo.Focus() : Exit Sub
            End If
            Dim vardeb As String = _DatCond + CoQty(_CrdDat, SndoqMn, SndoqTo, False)
            ' This condition covers only the start date, with the last argument True. It feeds the
            ' opening-balance figures below.
            Dim vardeb1 As String = _DatCond + CoQty(_CrdDat, SndoqMn, SndoqMn, True)
            ' The opening balance is the first query result minus the second. For example, 500
            ' minus 350 gives 150.
            Dim sysll As Integer = qe.IntFn(_ZerofrstrL + CStr(ByEYA) + vardeb1, False) - qe.IntFn(_ZerofrstrL2 + CStr(ByEYA) + vardeb1, False)
            Dim sysl, null As Integer
            ' A positive result fills sysl and leaves null at 0. A negative result goes to null,
            ' with noqut removed from its text, and sysl is 0.
            If NumVal(CStr(sysll), 0) >= 0 Then sysl = sysll : null = 0 Else null = CInt(Replace(CStr(sysll), noqut, "")) : sysl = 0
            Dim noqut1 As String
            ' Start dates before year 1900 use _ZeroPrv instead of a formatted day-before date.
            If Year(SndoqMn.Value) < 1900 Then noqut1 = _ZeroPrv Else noqut1 = String.Format(Qut + _DatToyr, SndoqMn.Value.AddDays(-1))
            ' The opening row is dated the day before the start date. A start on the first of a
            ' month gives the last day of the previous month.
            noqut1 = "(" + noqut1 + ",'" + SndoqMn.Value.AddDays(-1).ToString(frmat) + "'" + "," + CStr(sysl) + "," + CStr(null) + ")"
            ' A zero balance drops the opening row entirely.
            If NumVal(CStr(sysll), 0) = 0 Then noqut1 = ""
            sTitle = r0033 + String.Format(r0005 + frmat + r0006 + frmat + r0007, SndoqMn.Value, SndoqTo.Value)
            repname = "حرك سند صرف"
            sdatMen = SndoqMn.Value.ToString(frmat) : sdatTo = SndoqTo.Value.ToString(frmat)
            ' The same range condition is appended after both halrat and halrat2.
            condstr = "" : conname = noqut1 + halrat + CStr(ByEYA) + vardeb + halrat2 + CStr(ByEYA) + vardeb


            OpenRep(New HrktSndoq()) : FixVbl = "HrktSndoq"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub RB_BahsHarktSandoq_Click(sender As Object, e As EventArgs) Handles RB_BahsHarktSandoq.Click
        ' The dialog is shown before the Try block, so an error while showing it is not caught
        ' here.
        Dim frm As New Viw_HarktSandoq
        frm.ShowDialog()
        Try
            If frm.DialogResult = DialogResult.OK Then
                Dim gsm As String = frm.DatSt_Str, gsm1 As String = frm.DatPrv_Str
                ' The opening balance uses the dialog's prior-date condition with the same pay-way
                ' and bank filters as the range, so both parts of the report are filtered alike.
                Dim sysll As Integer = qe.IntFn(_ZerofrstrL + CStr(ByEYA) + gsm1 + frm.PayWay_Str + frm.Bank_Str, False) - qe.IntFn(_ZerofrstrL2 + CStr(ByEYA) + gsm1 + frm.PayWay_Str + frm.Bank_Str, False)
                Dim sysl, null As Integer
                If NumVal(CStr(sysll), 0) >= 0 Then sysl = sysll : null = 0 Else null = CInt(Replace(CStr(sysll), noqut, "")) : sysl = 0
                Dim noqut1 As String
                If Year(frm.DatMen.Value) < 1900 Then noqut1 = _ZeroPrv Else noqut1 = String.Format(Qut + _DatToyr, frm.DatMen.Value.AddDays(-1))
                noqut1 = "(" + noqut1 + ",'" + frm.DatMen.Value.AddDays(-1).ToString(frmat) + "'" + "," + CStr(sysl) + "," + CStr(null) + ")"
                If NumVal(CStr(sysll), 0) = 0 Then noqut1 = ""
                sTitle = frm.FormTitl_Str + String.Format(r0005 + frmat + r0006 + frmat + r0007, frm.DatMen.Value, frm.DatTo.Value)
                repname = frm.RepNam_Str : sdatMen = frm.DatMen.Value.ToString(frmat)
                sdatTo = frm.DatTo.Value.ToString(frmat) : condstr = "" : conname = noqut1 + halrat + CStr(ByEYA) + gsm + frm.PayWay_Str + frm.Bank_Str + halrat2 + CStr(ByEYA) + gsm + frm.PayWay_Str + frm.Bank_Str
                OpenRep(New HrktSndoq()) : FixVbl = "HrktSndoq"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub
#End Region

End Class
