Partial Public Class Vailge
    Inherits Form

    ''' <summary>
    ''' Query helper used for the duplicate check, the insert, reading back the new ID, and the
    ''' update.
    ''' </summary>
    Private ReadOnly CustClss As New ClssQyery
    ''' <summary>
    ''' Compared with AqarNoTx in BSav_Click. When the two match, the duplicate-number check is
    ''' skipped.
    ''' </summary>
    Dim OldCode As String
    ''' <summary>
    ''' ItmSqlTxt collects the update statement, and RetTxt holds each RunDml result. When
    ''' CustSakText differs from the entered name, it adds extra clauses to the update.
    ''' </summary>
    Dim ItmSqlTxt, RetTxt, CustSakText As String

    ''' <summary>
    ''' Validates the form, rejects a number already used in the branch, inserts a minimal row first
    ''' when the record has no ID yet, then runs one update covering every field and returns to
    ''' browse mode on success.
    ''' </summary>
    Private Sub BSav_Click(ByVal e As System.Object, ByVal n As System.EventArgs) Handles BSav.Click
        Try
            ' RetTxt is preset to the success text before any database call.
            RetTxt = LangResStr(130146)
            ' The picker's tick decides whether a date is stored. An unticked picker stores empty
            ' text.
            If DatDP.Checked = True Then
                DatTx.Text = DatDP.Value.ToString(DateFmt)
            Else
                DatTx.Text = ""
            End If
            ' Checks run in order and stop at the first failure: a non-blank number, a non-zero
            ' owner ID, then a name of at least four characters. A missing owner opens the owner
            ' lookup, and a three-character name is rejected.
            If (Trim(AqarNoTx.Text)).Length < 1 Then
                ShowMessage(LangResStr(184020), False, False, My.Resources.MsgInfo, Color.Blue)
                AqarNoTx.Focus() : Exit Sub
            ElseIf ToInt(MalkIDTx.Text, 0) = 0 Then
                ShowMessage(LangResStr(184064), False, False, My.Resources.MsgInfo, Color.Blue)
                MalkBros.PerformClick() : Exit Sub
            ElseIf AqarNamATx.Text.Length < 4 Then
                ShowMessage(LangResStr(184110), False, False, My.Resources.MsgInfo, Color.Blue)
                AqarNamATx.Focus() : Exit Sub
            End If
            If AqarNoTx.Text <> OldCode Then
                ' IntFn returns a count of rows with this number in the branch. Zero lets the save
                ' continue, and one or more stops it with a message.
                If CustClss.IntFn(LangResStr(274292) + AqarNoTx.Text + LangResStr(169704) + CStr(BranchId), False
                                    ) < 1 Then
                Else
                    ShowMessage(LangResStr(184250), False, False, My.Resources.MsgInfo, Color.Blue)
                    Exit Sub
                End If
            End If

            ' An ID below 1 marks a new record. A minimal row with branch, owner and number is
            ' inserted, then its ID is read back by branch and number so the update can target it.
            If ToInt(AqarIDTx.Text, 0) < 1 Then ' اضافة سجل جديد
                RetTxt = CustClss.RunDml(LangResStr(274390) + CStr(ToInt(BranchId, 0)) +
                          LangResStr(130114) + CStr(ToInt(MalkIDTx.Text, 0)) +
                          LangResStr(130120) + AqarNoTx.Text + LangResStr(130138), False)
                ' An insert result other than the success text ends the save here without a
                ' message.
                If RetTxt <> LangResStr(130146) Then Exit Sub
                AqarIDTx.Text = CustClss.IntFn(LangResStr(274504) + CStr(BranchId) +
                          LangResStr(184518) + AqarNoTx.Text + LangResStr(133862), False)
            End If

            ' تحديث البيانات
            ItmSqlTxt = LangResStr(274602) + CStr(ToInt(MalkIDTx.Text, 0)) +
            LangResStr(134510) + CStr(ToInt(BranchId, 0)) +
            LangResStr(134540) + CStr(ToInt(DataModule.LoginUserNo, 0)) +
            LangResStr(184604) + AqarNoTx.Text +
                    LangResStr(150524) + AqarNamATx.Text +
                    LangResStr(184632) + SakNoTx.Text +
                    LangResStr(150638) + FormatDate(DatTx.Text, LangResStr(142192)) +
                    LangResStr(150660) + DatTx.Text +
                    LangResStr(184660) + AqarStatCB.Text +
                    LangResStr(184728) + WaghhCB.Text +
                    LangResStr(249780) + TashtebTypCB.Text +
                    LangResStr(264872) + AqarAgeTx.Text +
                    LangResStr(184756) + CStr(ToDbl(SomPricTx.Text)) +
                    LangResStr(184786) + CStr(ToDbl(EgarPricTx.Text)) +
                    LangResStr(184818) + CStr(ToDbl(VatTaxTx.Text)) +
                    LangResStr(184842) + CStr(ToDbl(ShmalTolTx.Text)) +
                    LangResStr(180010) + CStr(ToDbl(GnobTolTx.Text)) +
                    LangResStr(180038) + CStr(ToDbl(ShrqTolTx.Text)) +
                    LangResStr(180066) + CStr(ToDbl(GrbTolTx.Text)) +
                    LangResStr(180092) + CStr(ToDbl(MesahTx.Text)) +
                    LangResStr(262822) + CStr(ToInt(MagalsAddTx.Text, 0)) +
                    LangResStr(262854) + CStr(ToInt(NomAddTx.Text, 0)) +
                    LangResStr(262880) + CStr(ToInt(MaishaAddTx.Text, 0)) +
                    LangResStr(262912) + CStr(ToInt(MatabkhAddTx.Text, 0)) +
                    LangResStr(249932) + CStr(ToInt(HamamatAddTx.Text, 0)) +
                    LangResStr(262946) + CStr(ToInt(SharfatAddTx.Text, 0)) +
                    LangResStr(262980) + CStr(ToInt(GrafSumTx.Text, 0)) +
                    LangResStr(274660) + BaytTypCB.Text +
                    LangResStr(249818) + CStr(BoolToInt(TakeefCB.Checked)) +
                    LangResStr(274690) + CStr(BoolToInt(ScurtyRoomCB.Checked)) +
                    LangResStr(274724) + CStr(BoolToInt(KhadmRoomCB.Checked)) +
                    LangResStr(274756) + CStr(BoolToInt(BrkatSbahaCB.Checked)) +
                    LangResStr(274790) + CStr(BoolToInt(CarKrageCB.Checked)) +
                    LangResStr(265022) + CStr(BoolToInt(HadiqaCB.Checked)) +
                    LangResStr(180116) + LoctionTx.Text +
                    LangResStr(170494) + NotsTx.Text +
                    LangResStr(260928) + AqarGhrdTX.Text +
                    LangResStr(170364) + AdresATx.Text +
                    LangResStr(180154) + CStr(ToInt(CountryCb.SelectedValue, 0)) +
                    LangResStr(180188) + CStr(ToInt(CityCb.SelectedValue, 0)) +
                    LangResStr(185008) + AqarIDTx.Text
            ' The extra clauses pair the new name with CustSakText five times. They are added only
            ' when CustSakText differs from the name and is longer than two characters.
            If CustSakText <> AqarNamATx.Text And CustSakText.Length > 2 Then
                ItmSqlTxt &= LangResStr(185044) + AqarNamATx.Text +
                     LangResStr(185112) + CustSakText +
                     LangResStr(185152) + AqarNamATx.Text +
                     LangResStr(185112) + CustSakText +
                     LangResStr(185230) + AqarNamATx.Text +
                     LangResStr(185112) + CustSakText +
                     LangResStr(185308) + AqarNamATx.Text +
                     LangResStr(185112) + CustSakText +
                     LangResStr(185394) + AqarNamATx.Text +
                     LangResStr(185112) + CustSakText +
                     LangResStr(185474)
            End If

            ' On success the form returns to browse mode and the binding-source edit is committed.
            ' On failure edit mode stays on and the returned text is shown.
            RetTxt = CustClss.RunDml(ItmSqlTxt, False)
            If RetTxt = LangResStr(130146) Then
                SetEditMode(True, False)
                VailgeBindingSource.EndEdit()
            Else
                MsgBox(RetTxt, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BFind_Click(ByVal e As System.Object, ByVal n As System.EventArgs) Handles BFind.Click
        Try
            ' Acts only while the button shows the resource caption. It then browses the branch's
            ' records and moves to the row whose key column equals the chosen ID.
            If BFind.Text = LangResStr(147018) Then
                ShowBrowse(LangResStr(274820) + CStr(BranchId), LangResStr(185876), LangResStr(154266))
                If CustBros.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    Dim pos As Integer = VailgeBindingSource.Find(LangResStr(4758), SelectedCustId)
                    ' If Find returns -1, the binding source clamps the position to the first row.
                    VailgeBindingSource.Position = pos
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every row change. It reformats both prices to two decimals and re-captions the
    ''' controls from the checkbox state.
    ''' </summary>
    Private Sub TxtChnBalce(e As Object, n As EventArgs) Handles VailgeBindingSource.PositionChanged
        On Error Resume Next
        SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
        EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
        If MoagrahCB.Checked = True Then
            CheckNumAkod(True)
        Else
            CheckNumAkod(False)
        End If
    End Sub

    Private Sub CustBtn_CrVaild(e As Object, n As KeyPressEventArgs) Handles Me.KeyPress
        On Error Resume Next
        ' Filters keystrokes by the active control's name. Two controls call DigitsOnly with an
        ' empty second argument, and eight others call it with a resource text as that argument.
        Select Case ActiveControl.Name
            Case LangResStr(185900), LangResStr(183320)
                DigitsOnly(n, "")
            Case LangResStr(183474), LangResStr(138378), LangResStr(178812), LangResStr(178858),
                            LangResStr(178836), LangResStr(178792), LangResStr(178774), LangResStr(138470)
                DigitsOnly(n, LangResStr(134408))
        End Select

    End Sub


End Class
