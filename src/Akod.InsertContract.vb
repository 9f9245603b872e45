Partial Public Class Akod
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These fields carry one save in Insertako from its checks to the SQL it builds. CountT and
    ''' Taxt are the totals written, including any previous amounts on a renewal.
    ''' </summary>
    Private ReadOnly cls As New ClssQyery
    Dim SelectQ As String
    Dim Result As String
    Dim AkodNo, AkodMode As String
    Dim StartPart As Integer
    Dim EndPart As Integer
    Dim AkodDate As DateTimePicker
    Dim PirodT As String
    Dim AkodVal As String
    Dim PirodState As String
    Dim PirodNo As Double
    Dim CountT As Double
    Dim Taxt As Double
    Dim Moantmokarara As Double
    Dim EgarTaxMokarar As Double
    Dim Egar As Double
    Dim VatTaxMokarar As Double
    Dim VatTax As Double
    Dim OldEgar As Double
    Dim OldVat As Double
    ''' <summary>
    ''' NewRunning is reset at the start of each Insertako. Only a fully successful AddToPayCls sets
    ''' it, so an earlier success cannot be mistaken for the current one.
    ''' </summary>
    Dim NewRunning, MultiUpdate As Boolean

    ''' <summary>
    ''' e is the DateDiff/DateAdd interval and n the number of intervals per installment. The checks
    ''' run in order, and each failure shows a message and exits before anything is written. Then
    ''' the payment header is created if missing, and the contract update, log row and links run as
    ''' one batch. For type 0 in new or renewal mode, the installments are generated last.
    ''' </summary>
    Private Sub Insertako(e As String, n As Integer)
        Try
            NewRunning = False
            AkodVal = AkdTypCB.Text
            FirstDofatDP = New DateTimePicker
            ' A save needs either an AqarIDTx id or a MultiTx count of at least 1.
            If ToInt(AqarIDTx.Text, 0) = 0 And ToInt(MultiTx.Text, 0) < 1 Then
                ShowMessage(Res.GetString(317418), False, False, My.Resources.MsgError, Color.Blue)
                AqarBros.PerformClick()
                Exit Sub
            ElseIf ToInt(MalkIDTx.Text, 0) = 0 Then
                ShowMessage(Res.GetString(184064), False, False, My.Resources.MsgError, Color.Blue)
                Exit Sub
            ElseIf ToInt(AmelIDTx.Text, 0) = 0 Then
                ShowMessage(Res.GetString(317454), False, False, My.Resources.MsgError, Color.Blue)
                AmelBros.PerformClick()
                Exit Sub
            ElseIf Trim(AkdNoTx.Text).Length < 1 Then
                ShowMessage(Res.GetString(317500), False, False, My.Resources.MsgError, Color.Blue)
                AkdNoTx.Focus()
                Exit Sub
            ElseIf AkdNoTx.Text <> OldAkdNo Then
                SelectQ = Res.GetString(317542)
                If ToInt(cls.RunQuery(SelectQ, False).Compute(Res.GetString(281082), Res.GetString(317706) & AkdNoTx.Text & Res.GetString(169704) & WorkYear).ToString, 0) >= 1 Then
                    ShowMessage(Res.GetString(317724), False, False, My.Resources.MsgError, Color.Blue)
                    Exit Sub
                End If
            End If
            If ToDbl(MonteTx.Text) = 0 Then
                ShowMessage(Res.GetString(317782), False, False, My.Resources.MsgError, Color.Blue)
                EgarNoTaxTx.Focus()
                Exit Sub
            ElseIf AkdTypCB.SelectedIndex = 0 Then
                ' Only type 0 needs a date range and a period. Other types take DatDb as the date,
                ' the start and the end alike.
                If DateDiff(Res.GetString(139178), Start_egarDP.Value, End_egarDP.Value) < 1 Then
                    ShowMessage(Res.GetString(317834), False, False, My.Resources.MsgError, Color.Blue)
                    End_egarDP.Focus()
                    Exit Sub
                ElseIf ToInt(PirodRqmTx.Value, 0) < 1 Or PirodTypCB.Text = "" Then
                    ShowMessage(Res.GetString(317946), False, False, My.Resources.MsgError, Color.Blue)
                    BPirod.PerformClick()
                    Exit Sub
                End If
                ' The SQL uses these DateFmt text copies, not the pickers directly.
                DatTx.Text = DatDb.Value.ToString(DateFmt)
                Start_egarTx.Text = Start_egarDP.Value.ToString(DateFmt)
                End_egarTx.Text = End_egarDP.Value.ToString(DateFmt)
            Else
                DatTx.Text = DatDb.Value.ToString(DateFmt)
                Start_egarTx.Text = DatDb.Value.ToString(DateFmt)
                End_egarTx.Text = DatDb.Value.ToString(DateFmt)
            End If
            ' The header row is created only once. When its insert succeeds, its id is read back
            ' by WorkYear and contract number; otherwise the method stops here.
            If ToInt(DofatIDTx.Text, 0) < 1 Then
                If cls.RunDml(Res.GetString(317994) & ToInt(WorkYear, 0) & Res.GetString(130120) & AkdNoTx.Text & Res.GetString(130138), False) = Res.GetString(130146) Then
                    DofatIDTx.Text = cls.IntFn(Res.GetString(318088) & WorkYear & Res.GetString(318186) & AkdNoTx.Text & Res.GetString(133862), False)
                Else
                    Exit Sub
                End If
            End If
            ' PrevMonte and PrevVat are non-zero only in renewal mode, so the stored totals
            ' accumulate. For example, 12000 already stored plus 6000 typed saves 18000.
            CountT = ToDbl(MonteTx.Text) + PrevMonte
            Taxt = ToDbl(VatTaxTx.Text) + PrevVat
            SelectQ = Res.GetString(318214) & ToInt(AqarIDTx.Text, 0) & Res.GetString(318270) & ToInt(MalkIDTx.Text, 0) & Res.GetString(318296) & ToInt(AmelIDTx.Text, 0) & Res.GetString(134510) & ToInt(WorkYear, 0) & Res.GetString(134540) & ToInt(DataModule.LoginUserNo, 0) & Res.GetString(318322) & ToDbl(CountT) & Res.GetString(184818) & ToDbl(Taxt) & Res.GetString(318352) & AkdTypCB.Text & Res.GetString(318380) & AkdNoTx.Text & Res.GetString(150494) & AqarNoTx.Text & Res.GetString(150524) & AqarNamATx.Text & Res.GetString(318408) & FormatDate(Start_egarTx.Text, Res.GetString(142192)) & Res.GetString(318442) & Start_egarTx.Text & Res.GetString(318480) & FormatDate(End_egarTx.Text, Res.GetString(142192)) & Res.GetString(318510) & End_egarTx.Text & Res.GetString(318544) & AqarIdMultiTx.Text & Res.GetString(318584) & ToInt(MultiTx.Text, 0) & Res.GetString(318612) & PirodTypCB.Text & Res.GetString(134628) & TypTx.Text & Res.GetString(318644) & ToInt(PirodRqmTx.Value, 0) & Res.GetString(318676) & NotsTx.Text & Res.GetString(150638) & FormatDate(DatTx.Text, Res.GetString(142192)) & Res.GetString(150660) & DatTx.Text & Res.GetString(318702) & PyWyTx.Text & Res.GetString(318728) & aqrTypTx.Text & Res.GetString(318758) & TaminTx.Text & Res.GetString(318786) & KhdmatTx.Text & Res.GetString(318816) & Rqm7Tx.Text & Res.GetString(318842) & DofatIDTx.Text
            SelectQ = SelectQ & Res.GetString(186156) & WorkYear & Res.GetString(130114) & DataModule.LoginUserNo & Res.GetString(130114) & ToInt(DofatIDTx.Text, 0) & Res.GetString(130120) & Now & Res.GetString(130128) & Me.Text & Res.GetString(130128) & AkdNoTx.Text & Res.GetString(129074) & AmelIDTx.Text & Res.GetString(129074) & AqarNamATx.Text & Res.GetString(129074) & CStr(Taxt) & Res.GetString(129074) & Start_egarTx.Text & Res.GetString(129074) & End_egarTx.Text & Res.GetString(129074) & PirodRqmTx.Value & Res.GetString(129074) & PirodTypText & Res.GetString(129074) & NotsTx.Text & Res.GetString(130128) & Add_New.Text & Res.GetString(130138)
            ' Link updates for listed ids are added only for types other than 0. Each entry has
            ' TypTx removed and is converted to an int, so a malformed entry becomes 0.
            If AqarIdMultiTx.Text.Length > 1 And AkdTypCB.SelectedIndex > 0 Then
                For Each p As String In AqarIdMultiTx.Text.Split(",")
                    SelectQ = SelectQ & Res.GetString(317064) & TypTx.Text & Res.GetString(317086) & AkdNoTx.Text & Res.GetString(317116) & ToInt(Replace(p, TypTx.Text, ""), 0)
                Next
            End If
            Result = cls.RunDml(SelectQ, False)
            ' Editing and types other than 0 finish after this batch: on success the form turns
            ' read-only and commits the row, and no installments are generated.
            If EditMode = BEdt.Name Or AkdTypCB.SelectedIndex > 0 Then
                If Result = Res.GetString(130146) Then
                    SetComponents(True, False)
                    AkodTableBindingSource.EndEdit()
                Else
                    MsgBox(Result, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
                End If
                Exit Sub
            ElseIf EditMode = BNew.Name Then
                FirstDofatDP.Value = Start_egarDP.Value
            ElseIf EditMode = BReNew.Name Then
                ' A renewal may not end before the current end date. Its installments start the
                ' day after the current end, so 31 Dec leads to 1 Jan.
                If Me.EndEgar.Value > End_egarDP.Value Then
                    ShowMessage(Res.GetString(318880), False, False, My.Resources.MsgError, Color.Blue)
                    End_egarDP.Focus()
                    Exit Sub
                Else
                    FirstDofatDP.Value = Me.EndEgar.Value.AddDays(1)
                End If
            End If
            If AkdTypCB.SelectedIndex = 0 Then
                PirodTypText = PirodTypCB.Text
                StartPart = DatePart(Res.GetString(139178), FirstDofatDP.Value)
                EndPart = DatePart(Res.GetString(139178), End_egarDP.Value)
                ' The count is whole intervals from the first installment to the end, divided by
                ' n, plus one unless the first date's DatePart exceeds the end's. Example: monthly
                ' from 1 Jan to 31 Dec gives 11 \ 1 = 11, plus 1, so 12. Quarterly gives 11 \ 3 =
                ' 3, plus 1, so 4.
                If StartPart > EndPart Then
                    DofatCount = DateDiff(e, FirstDofatDP.Value, End_egarDP.Value) \ n
                Else
                    DofatCount = DateDiff(e, FirstDofatDP.Value, End_egarDP.Value) \ n + 1
                End If
                DofaMonte = MonteTx.Text / DofatCount
                ' Fix keeps the whole part of each installment. AddToPayCls puts the dropped
                ' fractions on the last installment.
                DofaMonteFix = Fix(DofaMonte)
                DofaVat = VatTaxTx.Text / DofatCount
                DofaVatFix = Fix(DofaVat)
                ' AddToPayCls takes no arguments, so everything it needs is left in fields first.
                PirodInterval = e
                PirodLength = n
                Using wf As New WaitForm(AddressOf AddToPayCls)
                    wf.ShowDialog(Me)
                End Using
                ' On success the boxes show the accumulated totals. EndEgar moves to the new end,
                ' so the next renewal starts after it.
                If NewRunning Then
                    EgarNoTaxTx.Text = FormatNumber(ToDbl(CountT) - ToDbl(Taxt), 2)
                    VatTaxTx.Text = FormatNumber(Taxt, 2)
                    MonteTx.Text = FormatNumber(CountT, 2)
                    EndEgar.Value = End_egarDP.Value
                    MultiUpdate = False
                    SetComponents(True, False)
                    AkodTableBindingSource.EndEdit()
                Else
                    ' DmlResult holds either the failing RunDml text or the exception message from
                    ' AddToPayCls.
                    MsgBox(DmlResult, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub RefreshTransact()
        ' Dofat is cleared first so that rows do not pile up across refreshes. AkodFiltr is
        ' appended right after WorkYear, so it must supply its own connecting SQL.
        ZenmeRixDataSet.Dofat.Rows.Clear()
        OleDbDataAdapter1.SelectCommand.Connection = Conn
        OleDbDataAdapter1.SelectCommand.CommandText = Res.GetString(169264) & PrintSelect(Res.GetString(2624)) & Res.GetString(318988) & WorkYear & AkodFiltr
        OleDbDataAdapter1.Fill(ZenmeRixDataSet.Dofat)
    End Sub
End Class
