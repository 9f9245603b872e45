Partial Public Class Akod
    Inherits System.Windows.Forms.Form

    Private ReadOnly cls As ClssQyery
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

    Private Sub Insertako(e As String, n As Integer)
        Try
            NewRunning = False
            AkodVal = AkdTypCB.Text
            AkodDate = New DateTimePicker
            If Val(AqarIDTx.Text, 0) = 0 And Val(MultiTx.Text, 0) < 1 Then
                UserMSGBox(Res.GetString(317418), False, False, MyCOLOR.Error, Color.Blue)
                AqarBros.PerformClick()
                Exit Sub
            ElseIf Val(MalkIDTx.Text, 0) = 0 Then
                UserMSGBox(Res.GetString(184064), False, False, MyCOLOR.Error, Color.Blue)
                Exit Sub
            ElseIf Val(AmelIDTx.Text, 0) = 0 Then
                UserMSGBox(Res.GetString(317454), False, False, MyCOLOR.Error, Color.Blue)
                AmelBros.PerformClick()
                Exit Sub
            ElseIf Trim(AkdNoTx.Text).Length < 1 Then
                UserMSGBox(Res.GetString(317500), False, False, MyCOLOR.Error, Color.Blue)
                AkdNoTx.Focus()
                Exit Sub
            ElseIf AkdNoTx.Text <> AkodNo Then
                SelectQ = Res.GetString(317542)
                If Val(cls.RunQuery(SelectQ, False).Compute(Res.GetString(281082), Res.GetString(317706) & AkdNoTx.Text & Res.GetString(169704) & CompanyID).ToString, 0) >= 1 Then
                    UserMSGBox(Res.GetString(317724), False, False, MyCOLOR.Error, Color.Blue)
                    Exit Sub
                End If
            End If
            If DblVal(MonteTx.Text) = 0 Then
                UserMSGBox(Res.GetString(317782), False, False, MyCOLOR.Error, Color.Blue)
                EgarNoTaxTx.Focus()
                Exit Sub
            ElseIf AkdTypCB.SelectedIndex = 0 Then
                If DateDiff(Res.GetString(139178), Start_egarDP.Value, End_egarDP.Value) < 1 Then
                    UserMSGBox(Res.GetString(317834), False, False, MyCOLOR.Error, Color.Blue)
                    End_egarDP.Focus()
                    Exit Sub
                ElseIf Val(PirodRqmTx.Value, 0) < 1 Or PirodTypCB.Text = "" Then
                    UserMSGBox(Res.GetString(317946), False, False, MyCOLOR.Error, Color.Blue)
                    BPirod.PerformClick()
                    Exit Sub
                End If
                DatTx.Text = DatDb.Value.ToString(DateFormat)
                Start_egarTx.Text = Start_egarDP.Value.ToString(DateFormat)
                End_egarTx.Text = End_egarDP.Value.ToString(DateFormat)
            Else
                DatTx.Text = DatDb.Value.ToString(DateFormat)
                Start_egarTx.Text = DatDb.Value.ToString(DateFormat)
                End_egarTx.Text = DatDb.Value.ToString(DateFormat)
            End If
            If Val(DofatIDTx.Text, 0) < 1 Then
                If cls.RunDml(Res.GetString(317994) & Val(CompanyID, 0) & Res.GetString(130120) & AkdNoTx.Text & Res.GetString(130138), False) = Res.GetString(130146) Then
                    DofatIDTx.Text = cls.IntFn(Res.GetString(318088) & CompanyID & Res.GetString(318186) & AkdNoTx.Text & Res.GetString(133862), False)
                Else
                    Exit Sub
                End If
            End If
            CountT = DblVal(MonteTx.Text) + OldEgar
            Taxt = DblVal(VatTaxTx.Text) + OldVat
            SelectQ = Res.GetString(318214) & Val(AqarIDTx.Text, 0) & Res.GetString(318270) & Val(MalkIDTx.Text, 0) & Res.GetString(318296) & Val(AmelIDTx.Text, 0) & Res.GetString(134510) & Val(CompanyID, 0) & Res.GetString(134540) & Val(UserID, 0) & Res.GetString(318322) & DblVal(CountT) & Res.GetString(184818) & DblVal(Taxt) & Res.GetString(318352) & AkdTypCB.Text & Res.GetString(318380) & AkdNoTx.Text & Res.GetString(150494) & AqarNoTx.Text & Res.GetString(150524) & AqarNamATx.Text & Res.GetString(318408) & D2S(Start_egarTx.Text, Res.GetString(142192)) & Res.GetString(318442) & Start_egarTx.Text & Res.GetString(318480) & D2S(End_egarTx.Text, Res.GetString(142192)) & Res.GetString(318510) & End_egarTx.Text & Res.GetString(318544) & AqarIdMultiTx.Text & Res.GetString(318584) & Val(MultiTx.Text, 0) & Res.GetString(318612) & PirodTypCB.Text & Res.GetString(134628) & TypTx.Text & Res.GetString(318644) & Val(PirodRqmTx.Value, 0) & Res.GetString(318676) & NotsTx.Text & Res.GetString(150638) & D2S(DatTx.Text, Res.GetString(142192)) & Res.GetString(150660) & DatTx.Text & Res.GetString(318702) & PyWyTx.Text & Res.GetString(318728) & aqrTypTx.Text & Res.GetString(318758) & TaminTx.Text & Res.GetString(318786) & KhdmatTx.Text & Res.GetString(318816) & Rqm7Tx.Text & Res.GetString(318842) & DofatIDTx.Text
            SelectQ = SelectQ & Res.GetString(186156) & CompanyID & Res.GetString(130114) & UserID & Res.GetString(130114) & Val(DofatIDTx.Text, 0) & Res.GetString(130120) & Now & Res.GetString(130128) & Me.Text & Res.GetString(130128) & AkdNoTx.Text & Res.GetString(129074) & AmelIDTx.Text & Res.GetString(129074) & AqarNamATx.Text & Res.GetString(129074) & CStr(Taxt) & Res.GetString(129074) & Start_egarTx.Text & Res.GetString(129074) & End_egarTx.Text & Res.GetString(129074) & PirodRqmTx.Value & Res.GetString(129074) & PirodState & Res.GetString(129074) & NotsTx.Text & Res.GetString(130128) & Add_New.Text & Res.GetString(130138)
            If AqarIdMultiTx.Text.Length > 1 And AkdTypCB.SelectedIndex > 0 Then
                For Each p In AqarIdMultiTx.Text.Split(",")
                    SelectQ = SelectQ & Res.GetString(317064) & TypTx.Text & Res.GetString(317086) & AkdNoTx.Text & Res.GetString(317116) & Val(Replace(p, TypTx.Text, ""), 0)
                Next
            End If
            Result = cls.RunDml(SelectQ, False)
            If AkodMode = BEdt.Name Or AkdTypCB.SelectedIndex > 0 Then
                If Result = Res.GetString(130146) Then
                    Refreshak(True, False)
                    CloseCurrent()
                Else
                    MsgBox(Result, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
                End If
                Exit Sub
            ElseIf AkodMode = BNew.Name Then
                AkodDate.Value = Start_egarDP.Value
            ElseIf AkodMode = BReNew.Name Then
                If Me.EndEgar.Value > End_egarDP.Value Then
                    UserMSGBox(Res.GetString(318880), False, False, MyCOLOR.Error, Color.Blue)
                    End_egarDP.Focus()
                    Exit Sub
                Else
                    AkodDate.Value = Me.EndEgar.Value.AddDays(1)
                End If
            End If
            If AkdTypCB.SelectedIndex = 0 Then
                PirodState = PirodTypCB.Text
                StartPart = DatePart(Res.GetString(139178), AkodDate.Value)
                EndPart = DatePart(Res.GetString(139178), End_egarDP.Value)
                If StartPart > EndPart Then
                    Moantmokarara = DateDiff(e, AkodDate.Value, End_egarDP.Value) \ n
                Else
                    Moantmokarara = DateDiff(e, AkodDate.Value, End_egarDP.Value) \ n + 1
                End If
                EgarTaxMokarar = MonteTx.Text / Moantmokarara
                Egar = Fix(EgarTaxMokarar)
                VatTaxMokarar = VatTaxTx.Text / Moantmokarara
                VatTax = Fix(VatTaxMokarar)
                PirodT = e
                PirodNo = n
                Using wf As New WaitForm(AddressOf RunInsertPirod)
                    wf.ShowDialog(Me)
                End Using
                If NewRunning Then
                    EgarNoTaxTx.Text = FormatNumber(DblVal(CountT) - DblVal(Taxt), 2)
                    VatTaxTx.Text = FormatNumber(Taxt, 2)
                    MonteTx.Text = FormatNumber(CountT, 2)
                    EndEgar.Value = End_egarDP.Value
                    MultiUpdate = False
                    Refreshak(True, False)
                    CloseCurrent()
                Else
                    MsgBox(Result, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub RefreshTransact()
        AqarDataSet.Dofat.Rows.Clear()
        DofatAdapter.SelectCommand.Connection = NewArabDB
        DofatAdapter.SelectCommand.CommandText = Res.GetString(169264) & AndEditing(Res.GetString(2624)) & Res.GetString(318988) & CompanyID & AkodFiltr
        DofatAdapter.Fill(AqarDataSet.Dofat)
    End Sub
End Class
