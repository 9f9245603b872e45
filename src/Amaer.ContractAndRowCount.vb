' Handles the contract state of the property record shown on this form, and how many rows the form
' loads. SetAqdState picks a caption pair from the selected status and from whether a contract
' exists, then recolors the checkbox. AqdEgar_Click opens an Akod dialog, pre-filled only when no
' contract is ticked. Afterwards it re-queries the contract number and sends the result through
' SetAqdState. The row-count menu items save a count, rerun the fill under a wait form, then jump
' to the last row.
Partial Public Class Amaer
    Inherits System.Windows.Forms.Form

    ReadOnly Qry As New ClssQyery
    Private Sub SetAqdState(ByVal hasAqd As Boolean)
        Dim w As String
        Dim s As String
        ' Any failing statement below is skipped and execution continues, so the method never
        ' raises to its callers.
        On Error Resume Next
        ' If the status text matches none of the three cases, w and s stay Nothing when they are
        ' assigned to the controls.
        Select Case AqarStatCB.Text
            Case Is = GetStr(183522)
                If hasAqd = True Then
                    w = GetStr(186606)
                    s = GetStr(186632)
                Else
                    w = GetStr(186644)
                    s = GetStr(186658)
                End If
            Case Is = GetStr(183540)
                If hasAqd = True Then
                    w = GetStr(186678)
                    s = GetStr(186700)
                Else
                    w = GetStr(176898)
                    s = GetStr(186712)
                End If
            Case Is = GetStr(183554)
                If hasAqd = True Then
                    w = GetStr(186732)
                    s = GetStr(186758)
                Else
                    w = GetStr(186774)
                    s = GetStr(186790)
                End If
        End Select
        AqdEgar.Text = w
        MoagrahCB.Text = s
        ' The green background with a number goes with an existing contract; coral with an empty
        ' number goes with none.
        If hasAqd = True Then
            RaqmTx.Text = GetStr(183670)
            MoagrahCB.BackColor = Color.PaleGreen
        Else
            RaqmTx.Text = ""
            MoagrahCB.BackColor = Color.LightCoral
        End If
    End Sub
    Private Sub AqdEgar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AqdEgar.Click
        Try
            Dim Aqar As New Akod
            ' The dialog filter is built by wrapping the current AkdNoTx text between two fixed
            ' strings.
            Aqar.AkodFiltr = GetStr(186814) & AkdNoTx.Text & GetStr(133862)
            ' Fields are pre-filled only when no contract is ticked; otherwise the dialog gets
            ' just the filter.
            If MoagrahCB.Checked = False Then
                Aqar.typidx = CalendarIndex(AqdEgar)

                PresetAkod = True

                ' A default of 0 turns an empty or non-numeric id box into 0 instead of an error.
                Aqar.AqarIdAkod = ToInt(AqarIDTx.Text, 0)
                Aqar.TypAkod = GetStr(2516)
                Aqar.AqarNoAkod = AqarNoTx.Text
                Aqar.AqarNamAkod = AqarNamATx.Text
                ' Concatenates the type string, the numeric id and a fixed suffix, so id 42 gives
                ' TypAkod & "42" & suffix.
                Aqar.AqarIdMultiAkod = Aqar.TypAkod & Aqar.AqarIdAkod & GetStr(130114)

                Aqar.MalkIdAkod = ToInt(MalkIDTx.Text, 0)
                Aqar.MalkNoAkod = MalkNoTx.Text
                Aqar.MalkNamAkod = MalkNamATx.Text
                Aqar.MultiAkod = 1

                Aqar.VatTaxAkod = ToDbl(VatTaxTx.Text)
                Aqar.PricEgarAkod = ToDbl(EgarPricTx.Text)
            End If
            Aqar.ShowDialog()
            Aqar.Dispose()
            ' After the dialog closes, the contract number is read back by a query on WorkYear and
            ' the property id. The checkbox, captions and number box then follow that query, not
            ' what was typed before.
            Dim FNo = Qry.TxtFn(GetStr(186858) & WorkYear & GetStr(311858) & ToInt(AqarIDTx.Text, 0) & GetStr(187014), False)
            ' Trim makes a whitespace-only result count as no contract.
            If Trim(FNo).Length > 0 Then
                MoagrahCB.Checked = True
                SetAqdState(True)
                AkdNoTx.Text = FNo
            Else
                MoagrahCB.Checked = False
                SetAqdState(False)
                AkdNoTx.Text = ""
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub
    Private Sub AkdNoTx_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles AkdNoTx.LinkClicked
        If AkdNoTx.Text.Length > 0 Then

            ' Reuses the button handler, so clicking a non-empty contract number opens the same
            ' dialog and refresh.
            AqdEgar.PerformClick()
        End If
    End Sub
    Private Sub SetViewRows(ByVal rowsCount As Integer)
        Try
            ' The count is saved to the settings file before the fill runs; TSMAll passes 0.
            AppIni.WriteString(GetStr(171472), GetStr(2516), ToInt(rowsCount, 0))
            ' ShowDialog blocks until the wait form finishes the fill, so the label update and
            ' MoveLast below see the refreshed rows.
            Using frmWait As New WaitForm(AddressOf FillByToolStripButton_Click1)
                frmWait.ShowDialog(Me)
            End Using
            ViowRowLbl.Text = PrintValue(GetStr(2516))
            Mst_BindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub
    Private Sub TSM1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM1.Click
        SetViewRows(1)
    End Sub
    Private Sub TSM5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM5.Click
        SetViewRows(5)
    End Sub
    Private Sub TSM10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM10.Click
        SetViewRows(10)
    End Sub
    Private Sub TSM25_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM25.Click
        SetViewRows(25)
    End Sub
    Private Sub TSM50_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM50.Click
        SetViewRows(50)
    End Sub

    Private Sub TSM100_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM100.Click
        SetViewRows(100)
    End Sub

    Private Sub TSM500_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM500.Click
        SetViewRows(500)
    End Sub

    Private Sub TSM1000_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM1000.Click
        SetViewRows(1000)
    End Sub

    Private Sub TSMAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSMAll.Click
        SetViewRows(0)
    End Sub

    Private Sub RB_Mstagry_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RB_Mstagry.Click
        PrintCustomerBills(GetStr(147422), GetStr(2516))
    End Sub

    Private Sub RB_Mosafat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RB_Mosafat.Click
        Try
            ' The shared report form's query is set first, embedding today's date in both the
            ' regular and Hijri formats plus WorkYear.
            FrmRepV.ComTA.SelectCommand.CommandText = GetStr(140308) & Now.ToString(DateFmt) & GetStr(140366) & ToHijri(Now, DateFmt) & GetStr(311920) & WorkYear
            Dim FlterTx As String = GetStr(312056) & WorkYear

            ShowReport(GetStr(313796), 0, GetStr(2516), GetStr(313828), FlterTx, FrmRepV.AqareDS.Amaer, GetStr(141010), True, "", Nothing)

        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub

    Private Sub AqarStatCB_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles AqarStatCB.SelectedIndexChanged
        ' Reacts only while the save button is enabled, and reuses the checkbox's current value as
        ' hasAqd.
        If BSav.Enabled Then SetAqdState(MoagrahCB.Checked)
    End Sub

End Class
