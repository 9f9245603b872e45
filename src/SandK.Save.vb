Partial Public Class SandK
    Inherits Form

    ''' <summary>
    ''' Holds the size of a change in amount. It is always the larger value minus the smaller, so it
    ''' is never negative where it is set. For example, an old amount of 500 and a new amount of 450
    ''' give 50, shown as "50.00".
    ''' </summary>
    Private AmountDiff As Double
    ''' <summary>
    ''' Collects the statements for one save. The main statement is built first, then link
    ''' statements and a final statement are appended, and the whole text runs in one RunDml call.
    ''' </summary>
    Private DmlSql As String
    ''' <summary>
    ''' Holds what RunDml returned. Success is tested by comparing it with the string from
    ''' lJk1KNiAJ1f(130146).
    ''' </summary>
    Private DmlResult As String

#Region "فاتورة مبيعات"
    ''' <summary>
    ''' Handles BSav. It validates the fields, reconciles any change in amount against the linked
    ''' record, creates the header row when SandIDTx is not yet set, then runs one batched
    ''' statement. On success it switches the form back with Fun_Enable.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles BSav.Click
        Try
            ' Preset to the same marker that RunDml results are compared with. DatTx is refreshed
            ' next because its text, not DatDP, is what goes into the SQL.
            DmlResult = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146)
            DatTx.Text = DatDP.Value.ToString(DateFmt)

            ' Every failed check shows a message and leaves before any SQL runs. The PayWayCB
            ' branch is an ElseIf, so it runs only when a number is present. It blanks the bank
            ' and cheque fields and unchecks SheqDatDP, which the next If then sees.
            If Me.SandNoTx.Text.Length < 1 Then
                ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(338982), False, False, My.Resources.MsgInfo, Color.Blue)
                SandNoTx.Focus()
                Exit Sub
            ElseIf Me.PayWayCB.Text = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(155290) Then
                BankTx.Text = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2106)
                SheqNoTx.Text = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2106)
                SheqDatDP.Checked = False
            End If
            If Me.SheqDatDP.Checked Then
                SheqDatTx.Text = SheqDatDP.Value.ToString(DateFmt)
            Else
                SheqDatTx.Text = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2106)
            End If
            ' An amount that converts to 0 is rejected. A name shorter than three characters opens
            ' the picker through Botn_Bros1.PerformClick instead of saving.
            If ToDbl(MountTx.Text) = 0 Then
                ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(342748), False, False, My.Resources.MsgInfo, Color.Blue)
                MountTx.Focus()
                Exit Sub
            ElseIf Me.NamTx.Text.Length < 3 Then
                ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(329604), False, False, My.Resources.MsgInfo, Color.Blue)
                Botn_Bros1.PerformClick()
                Exit Sub
            ElseIf SandNoTx.Text <> OldSandNo Then
                If Qry.IntFn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(394668) & SandNoTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(169704) & WorkYear, False) >= 1 Then
                    ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(339126), False, False, My.Resources.MsgInfo, Color.Blue)
                    Exit Sub
                End If
            End If
            ' When DofatIDMultiTx holds the lJk1KNiAJ1f(394770) text, a change in amount is only
            ' reported. A Cancel in DialogMsg stops the save, and nothing is written for the
            ' linked entries here.
            If DofatIDMultiTx.Text.Contains(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(394770)) Then
                If OldAmount > MountTx.Text Then
                    AmountDiff = OldAmount - MountTx.Text

                    ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(394778) & FormatNumber(AmountDiff, 2) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130172) & Currency1 & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(394856), True, False, My.Resources.MsgInfo, Color.Blue)
                ElseIf OldAmount < MountTx.Text Then
                    AmountDiff = MountTx.Text - OldAmount

                    ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(395012) & FormatNumber(AmountDiff, 2) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130172) & Currency1 & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(394856), True, False, My.Resources.MsgInfo, Color.Blue)
                End If
                Select Case DialogMsg.DialogResult
                    Case Is = DialogResult.Cancel
                        Exit Sub
                End Select
            ElseIf IsNumeric(DofatIDTx.Text) And ToInt(DofatIDTx.Text, 0) >= 1 Then

                OldAmount = Qry.IntFn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(395090) & DofatIDTx.Text, False)

                ' On a decrease confirmed with OK, the amount update and a second statement are
                ' run at once, separately from the main batch below. A result other than the
                ' success marker stops the save.
                If OldAmount > MountTx.Text Then
                    AmountDiff = OldAmount - MountTx.Text
                    ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(395188) & FormatNumber(AmountDiff, 2) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130172) & Currency1 & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(395252), True, True, My.Resources.MsgInfo, Color.Blue)
                    Select Case DialogMsg.DialogResult
                        Case Is = DialogResult.OK
                            DmlSql = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(395392) & ToDbl(MountTx.Text) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(395478) & DofatIDTx.Text
                            Dim dofatVal1 As String = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2106)
                            Dim dofatVal2 As String = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2106)
                            ' ToInt with a fallback of 0 is applied to aqarVal when the statement
                            ' is built, so a null or non-numeric lookup result becomes 0.
                            Dim aqarVal As Object = Qry.IntFn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(395530) & AqarIDTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(395780) & TypTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(395816), False)
                            ' dofatVal1 and dofatVal2 each go into the statement twice: once
                            ' through FormatDate with the lJk1KNiAJ1f(142192) pattern and once as
                            ' the raw text.
                            dofatVal1 = Qry.TxtFn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(395888) & DofatIDTx.Text, False)
                            dofatVal2 = Qry.TxtFn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(395986) & DofatIDTx.Text, False)
                            DmlSql = DmlSql & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(396084) & ToInt(aqarVal, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130114) & ToInt(DofatNoTx.Text, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130114) & FormatDate(dofatVal1, AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142192)) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130114) & FormatDate(dofatVal2, AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142192)) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130120) & dofatVal1 & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130128) & dofatVal2 & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(134918) & AmountDiff & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(396286)
                            If Qry.RunDml(DmlSql, False) <> AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146) Then Exit Sub
                        Case Is = DialogResult.Cancel
                            Exit Sub
                    End Select
                ElseIf OldAmount < MountTx.Text Then

                    AmountDiff = MountTx.Text - OldAmount
                    ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(396298) & FormatNumber(AmountDiff, 2) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130172) & Currency1 & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(396362), True, True, My.Resources.MsgInfo, Color.Blue)

                    Select Case DialogMsg.DialogResult
                        Case Is = DialogResult.OK

                            DofatBros.DofatTbleTA.SelectCommand.CommandText = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(396458) & DofatIDTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(397010) & AqarIDTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(395780) & TypTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(133862)
                            If DofatBros.ShowDialog() = DialogResult.OK Then
                                DmlSql = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(395392) & ToDbl(MountTx.Text) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(395478) & DofatIDTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(397050) & AmountDiff & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(395478) & SelectedCustId
                                If Qry.RunDml(DmlSql, False) <> AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146) Then Exit Sub

                            Else
                                Exit Sub
                            End If
                        Case Is = DialogResult.Cancel
                            Exit Sub
                    End Select
                End If

            End If

            ' A new record first gets its header row and then reads back its id by WorkYear and
            ' number. This is needed because the statements built below embed SandIDTx.
            If ToInt(SandIDTx.Text, 0) < 1 Then
                DmlResult = Qry.RunDml(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(397174) & ToInt(WorkYear, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130120) & SandNoTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130138), False)
                If DmlResult <> AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146) Then Exit Sub
                SandIDTx.Text = Qry.IntFn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(397276) & WorkYear & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142824) & SandNoTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(133862), False)
            End If
            ' Ids go through ToInt and amounts through ToDbl. Each date appears both formatted by
            ' FormatDate and as the raw text.
            DmlSql = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(397376) & WorkYear & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(134540) & BranchId & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(343220) & SandNoTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(330190) & FormatDate(DatTx.Text, AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142192)) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(150660) & DatTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(397442) & NamTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(339994) & ToInt(AmelIDTx.Text, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(134484) & ToInt(AqarIDTx.Text, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(397466) & AqarIdMultiTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(150494) & AqarNoTX.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(150524) & AqarNamATX.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(336726) & ToInt(MalkIDTx.Text, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(397504) & ToInt(DofatIDTx.Text, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(397532) & DofatIDMultiTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(347918) & PayWayCB.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(343330) & SheqNoTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(340046) & BankTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(340072) & FormatDate(SheqDatTx.Text, AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142192)) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(340102) & SheqDatTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(397572) & ToDbl(VatTaxTx.Text) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(397598) & ToDbl(MountTx.Text) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(343388) & MoqablTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(318380) & AkdNoTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(397620) & DofatNoTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(134628) & TypTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(343416) & ToInt(SandIDTx.Text, 0)
            ' When the old list differs from the new one and also contains the lJk1KNiAJ1f(176052)
            ' marker, a statement is appended for each non-empty old entry. Then one is appended
            ' for each new entry, tying it to SandIDTx and SandNoTx. Each entry has the marker
            ' removed and goes through ToInt with 0 as the fallback.
            If DofatIDMultiTx.Text.Contains(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(176052)) Then
                If OldDofatIDMulti <> DofatIDMultiTx.Text And OldDofatIDMulti.Contains(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(176052)) Then

                    Dim newKasemA3MA As String = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2106)

                    Dim sbA3MA As String()

                    sbA3MA = OldDofatIDMulti.Split(", ")

                    Dim itemA As String

                    For Each itemA In sbA3MA

                        newKasemA3MA = itemA


                        If newKasemA3MA.Length > 0 Then
                            DmlSql = DmlSql & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(397652) & ToInt(Replace(newKasemA3MA, AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(176052), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2106)), 0)

                        End If
                    Next
                End If
                Dim newKasem1A3MA As String = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2106)

                Dim newStr As String() = DofatIDMultiTx.Text.Split(", ")

                Dim itemA1 As String

                For Each itemA1 In newStr

                    newKasem1A3MA = itemA1

                    If newKasem1A3MA.Length > 0 Then
                        DmlSql = DmlSql & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(397794) & SandIDTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(307696) & SandNoTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(307720) & ToInt(Replace(newKasem1A3MA, AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(176052), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2106)), 0)

                    End If


                Next

            End If
            ' The last appended statement carries WorkYear, BranchId, SandIDTx, Now and the form
            ' title, followed by the entered values joined with separators and Add_New.Text.
            DmlSql = DmlSql & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186156) & WorkYear & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130114) & BranchId & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130114) & ToInt(SandIDTx.Text, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130120) & Now & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130128) & Me.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130128) & SandNoTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(129074) & DatTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(129074) & NamTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(129074) & MountTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(129074) & AqarNamATX.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(129074) & MoqablTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130128) & Add_New.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130138)
            ' The whole batch runs in one call. Only the success marker re-enables the form and
            ' ends the edit on BindingSource1. Any other result is shown as it was returned.
            DmlResult = Qry.RunDml(DmlSql, False)
            If DmlResult = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146) Then
                Fun_Enable(True, False)
                BindingSource1.EndEdit()
            Else
                MsgBox(DmlResult, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If
        Catch ew As Exception
            MsgBox(ew.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
#End Region


End Class
