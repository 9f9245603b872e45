Partial Public Class Room
    Inherits Form

    ''' <summary>
    ''' Qry is the one query object every handler here uses: IntFn for single-number lookups and
    ''' RunDml for statements whose returned text is checked against a fixed success value.
    ''' </summary>
    Private ReadOnly Qry As New ClssQyery
    ''' <summary>
    ''' Save compares mshIyCl5KTR with AqarNoTx.Text, and the duplicate-number lookup runs only when
    ''' the two differ.
    ''' </summary>
    Private mshIyCl5KTR As String
    Private DmlSql As String
    Private DmlResult As String
    ''' <summary>
    ''' rbwIfIfpHJe is compared with the label built from AmarNamTx, AsasCB and AqarNoTx, and it
    ''' decides whether Save appends extra statements to its batch.
    ''' </summary>
    Private rbwIfIfpHJe As String

    Private Sub BSav_Click(sender As Object, e As EventArgs) Handles BSav.Click
        Try
            ' DmlResult starts at the same value that the later checks treat as success, so only a
            ' RunDml call can turn it into a failure message.
            DmlResult = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146)
            StateFlag = False
            ' ToInt gives 0 for empty or non-numeric text, so a missing owner id stops the save
            ' and opens the owner picker through MalkBros.
            If ToInt(AmaerIDTx.Text, 0) = 0 Then
                ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(258464), False, False, My.Resources.MsgInfo, Color.Blue)
                MalkBros.PerformClick()
                Exit Sub
            End If

            ' Trim makes a number made only of spaces count as empty.
            If Trim(AqarNoTx.Text).Length < 1 Then
                ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(258502), False, False, My.Resources.MsgInfo, Color.Blue)
                AqarNoTx.Focus()
                Exit Sub
            End If
            ' An unchanged number skips the lookup. Otherwise a count of 1 or more for this owner,
            ' number and WorkYear blocks the save; for example, a result of 1 shows the message
            ' and exits.
            If AqarNoTx.Text <> mshIyCl5KTR Then
                If Not (Qry.IntFn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(260414) & ToInt(AmaerIDTx.Text, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(249444) & AqarNoTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(169704) & WorkYear, False) < 1) Then
                    ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(184250), False, False, My.Resources.MsgInfo, Color.Blue)
                    Exit Sub
                End If
            End If
            ' A record with no id yet (empty, non-numeric or 0) is inserted first. Its new id is
            ' then read back by owner, year and number into AqarIDTx, because the statement built
            ' below ends with that id. A failed insert shows its message and stops.
            If ToInt(AqarIDTx.Text, 0) < 1 Then
                DmlResult = Qry.RunDml(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(260508) & ToInt(AmaerIDTx.Text, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130114) & ToInt(WorkYear, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130120) & AqarNoTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130138), False)
                If DmlResult <> AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146) Then
                    MsgBox(DmlResult, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
                    Exit Sub
                End If
                ' The integer from IntFn is put into Text through implicit conversion.
                AqarIDTx.Text = Qry.IntFn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(260620) & ToInt(AmaerIDTx.Text, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(248972) & WorkYear & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(184518) & AqarNoTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(133862), False)
            End If

            ' Numeric fields go through ToInt or ToDbl, so bad input becomes 0, and check boxes go
            ' through BoolToInt. Text fields are joined as typed, and the statement ends with
            ' AqarIDTx.Text, so the insert branch above must run first for a new record.
            DmlSql = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(260712) & ToInt(AmaerIDTx.Text, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(134510) & ToInt(WorkYear, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(134540) & ToInt(BranchId, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(184604) & AqarNoTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(184660) & AqarStatCB.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(184728) & WaghhCB.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(249780) & TashtebTypCB.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(249818) & BoolToInt(TakeefCB.Checked) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(180092) & ToDbl(MesahTx.Text) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(260768) & ToInt(TabeqNoTx.Value, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(249846) & ToDbl(SomPricTx.Text) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(184786) & ToDbl(EgarPricTx.Text) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(184818) & ToDbl(VatTaxTx.Text) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(260796) & BoolToInt(HamamatCb.Checked) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(260824) & BoolToInt(SharfatCb.Checked) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(260852) & BoolToInt(MatabkhCB.Checked) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(260880) & BoolToInt(GazeCB.Checked) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(249966) & KahrbaadadTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(260902) & AsasCB.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(260928) & AqarGhrdTX.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(170494) & NotsTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(250002) & AqarIDTx.Text
            ' Because And evaluates both sides, Length is read even when the labels match. When
            ' the label differs and the stored value is longer than 2 characters, five more pieces
            ' are appended, each pairing the new label with rbwIfIfpHJe, so they run in the same
            ' RunDml call as the main statement.
            If rbwIfIfpHJe <> AmarNamTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(249258) & AsasCB.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130172) & AqarNoTx.Text And rbwIfIfpHJe.Length > 2 Then DmlSql += AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(185044) & AmarNamTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(249258) & AsasCB.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130172) & AqarNoTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(185112) & rbwIfIfpHJe & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(185152) & AmarNamTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(249258) & AsasCB.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130172) & AqarNoTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(185112) & rbwIfIfpHJe & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(185230) & AmarNamTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(249258) & AsasCB.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130172) & AqarNoTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(185112) & rbwIfIfpHJe & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(185308) & AmarNamTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(249258) & AsasCB.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130172) & AqarNoTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(185112) & rbwIfIfpHJe & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(185394) & AmarNamTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(249258) & AsasCB.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130172) & AqarNoTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(185112) & rbwIfIfpHJe & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(185474)
            DmlResult = Qry.RunDml(DmlSql, False)
            ' Only on success does FrmSetng(True, False) run and EndEdit commit the bound row. On
            ' failure the returned text is shown and the pending edit stays open.
            If DmlResult = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146) Then
                FrmSetng(True, False)
                MalkBindSor.EndEdit()
            Else
                MsgBox(DmlResult, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
            End If
        Catch ex As Exception
            ' Any exception ends as a right-aligned message titled with MainAqar.Text and is not
            ' rethrown.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub
    Private Sub BFind_Click(sender As Object, e As EventArgs) Handles BFind.Click
        Try
            ' The browse runs only while BFind shows one fixed caption; any other caption makes
            ' the click do nothing.
            If BFind.Text = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(147018) Then
                ShowBrowse(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(260962) & WorkYear, AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(185876), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(154266))
                ' The choice is read from CustBros after ShowBrowse returns, so the browse must
                ' leave its DialogResult set.
                If My.Forms.CustBros.DialogResult = DialogResult.OK Then
                    ' Find matches SelectedCustId in one column and returns -1 when no row
                    ' matches.
                    Dim Textf As Integer = MalkBindSor.Find(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4758), SelectedCustId)
                    MalkBindSor.Position = Textf
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try

    End Sub

    Private Sub MalkBindSor_PositionChanged(sender As Object, e As EventArgs) Handles MalkBindSor.PositionChanged
        ' On Error Resume Next lets each later line run even if an earlier one fails, so one bad
        ' field does not stop the others from being formatted.
        On Error Resume Next


        ' Each move to another record reformats the amount to two decimals, so 12.5 becomes 12.50.
        ' Text that ToDbl cannot read shows as 0.00.
        SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
        EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
        EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
        ' UpdateAqdText gets the check box state, so each record refreshes that text to match its
        ' own MoagrahCB value.
        If MoagrahCB.Checked = True Then
            UpdateAqdText(True)
        Else
            UpdateAqdText(False)
        End If

    End Sub
    Private Sub Room_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        On Error Resume Next


        ' Keys are filtered by the name of the focused control. The first group calls DigitsOnly
        ' with an empty second argument, the second group with a fixed string, and controls not
        ' listed get no filtering.
        Select Case Me.ActiveControl.Name
            Case AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(183320), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(185900)
                DigitsOnly(e, "")
            Case AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(183474), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(138378), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(178812), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(178858), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(178836), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(178792), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(178774), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(138470)
                DigitsOnly(e, AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(134408))
        End Select

    End Sub
    Private Sub BDelt_Click(sender As Object, e As EventArgs) Handles BDelt.Click
        Try
            ' DmlResult is reset to the success value before the confirmation, so a failure text
            ' from an earlier call does not carry over.
            DmlResult = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146)
            ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(185922) & AmarNamTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(249258) & AsasCB.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(129074) & AqarNoTx.Text, False, True, My.Resources.MsgError, Color.Red)

            ' The answer is read from DialogMsg after ShowMessage returns; anything but OK leaves
            ' the data untouched.
            If My.Forms.DialogMsg.DialogResult = DialogResult.OK Then
                ' A single batch uses AqarIDTx.Text twice as typed and once through ToInt, along
                ' with WorkYear, BranchId, Now, the form caption, the composite label and
                ' EgarPricTx.
                DmlSql = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(185980) & AqarIDTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(261390) & AqarIDTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186156) & WorkYear & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130114) & BranchId & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130114) & ToInt(AqarIDTx.Text, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130120) & Now & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130128) & Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130128) & AmarNamTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(249258) & AsasCB.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(129074) & AqarNoTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(129074) & EgarPricTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(180774)

                DmlResult = Qry.RunDml(DmlSql, False)
                If DmlResult = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146) Then
                    ' The bound row is removed only after the batch reports success. When none
                    ' remain, BNew is clicked so the form opens a new entry instead of an empty
                    ' record.
                    MalkBindSor.RemoveCurrent()
                    If MalkBindSor.Count = 0 Then
                        BNew.PerformClick()
                    End If
                Else
                    MsgBox(DmlResult, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
                End If
            End If


        Catch ex As Exception
            ' Errors are shown the same way as in Save, and the bound list keeps whatever state it
            ' reached before the failure.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub
End Class
