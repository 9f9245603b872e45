' Keeps the rent, VAT and total boxes of the property form in step, labels the contract button and
' status check box by property type, opens the contract dialog, sets how many property rows to
' load, and launches two reports. BSav.Enabled acts as the edit-mode switch: the amount handlers
' recalculate only while it is enabled, and otherwise just reformat. MoagrahCB.Checked records
' whether the property has a contract and feeds SetAkdState. After the contract dialog closes,
' AqdEgar_Click re-reads the database to reset that check box, the captions and the contract link.
Partial Public Class Estrha
    Inherits Form

    ''' <summary>
    ''' Query helper that AqdEgar_Click uses to read the latest contract number once the contract
    ''' dialog closes.
    ''' </summary>
    Private ReadOnly AkdQry As New ClssQyery

    ''' <summary>
    ''' In edit mode the net rent drives VAT and total; for example, 1000 with VatPercent 15 gives
    ''' VAT 150.00 and a total of 1000 + 150. Outside edit mode the text is only reformatted to two
    ''' decimals. Failures such as CDbl on empty text are swallowed, so VAT and total keep their old
    ''' values.
    ''' </summary>
    Private Sub EgarNoTaxTx_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EgarNoTaxTx.TextChanged
        Try
            If Not BSav.Enabled Then
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
            Else
                ' Setting VatTaxTx raises VatTaxTx_TextChanged, which already sets the total from
                ' the same two boxes before the next line sets it again.
                VatTaxTx.Text = FormatNumber(ToDbl(CStr(CDbl(EgarNoTaxTx.Text) * (VatPercent / 100))), 2)
                EgarPricTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the box and rounds the display to two decimals in any mode; errors
    ''' are ignored.
    ''' </summary>
    Private Sub EgarNoTaxTx_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles EgarNoTaxTx.Validated
        On Error Resume Next
        EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
    End Sub

    ''' <summary>
    ''' A VAT typed by hand still updates total = net + VAT, so the total can differ from what
    ''' VatPercent would give.
    ''' </summary>
    Private Sub VatTaxTx_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VatTaxTx.TextChanged
        Try
            If Not BSav.Enabled Then
                VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
            Else
                EgarPricTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub VatTaxTx_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles VatTaxTx.Validated
        On Error Resume Next
        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
    End Sub

    ''' <summary>
    ''' Picks the button caption and check box caption from AqarStatCB's three recognised property
    ''' types and from hasAkd. If the type text matches none of them, both strings are still Nothing
    ''' when assigned.
    ''' </summary>
    Private Sub SetAkdState(ByVal hasAkd As Boolean)
        Dim btnText As String
        Dim checkText As String
        On Error Resume Next
        Select Case AqarStatCB.Text
            Case "سكني"
                If hasAkd Then
                    btnText = "اضافة العقد"
                    checkText = "العقد الحالي"
                Else
                    btnText = "اضافة العقد"
                    checkText = "العقود السابقة"
                End If
            Case "تجاري"
                If hasAkd Then
                    btnText = "اضافة العقد"
                    checkText = "العقد الحالي"
                Else
                    btnText = "اضافة الايجار"
                    checkText = "الايجار الحالي"
                End If
            Case "طبي"
                If hasAkd Then
                    btnText = "اضافة العقد"
                    checkText = "العقد القاديم"
                Else
                    btnText = "اضافة العقد"
                    checkText = "العقود السابقة"
                End If
        End Select
        AqdEgar.Text = btnText
        MoagrahCB.Text = checkText
        ' The colour and RaqmTx depend only on hasAkd, not on the property type.
        If hasAkd Then
            RaqmTx.Text = "اخر"
            MoagrahCB.BackColor = Color.PaleGreen
        Else
            RaqmTx.Text = ""
            MoagrahCB.BackColor = Color.LightCoral
        End If
    End Sub

    ''' <summary>
    ''' Opens the contract form filtered on the current contract number. If no contract is checked,
    ''' it first prefills the form with this property's and owner's details, the VAT and the total
    ''' price, and sets PresetAkod.
    ''' </summary>
    Private Sub AqdEgar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AqdEgar.Click
        Try
            Dim P1 As New Akod With {.AkodFiltr = "SID" & AkdNoTx.Text & ""}
            If Not MoagrahCB.Checked Then
                P1.typidx = CalendarIndex(AqdEgar)
                PresetAkod = True
                P1.AqarIdAkod = ToInt(AqarIDTx.Text, 0)
                P1.TypAkod = "AqarTb"
                P1.AqarNoAkod = AqarNoTx.Text
                P1.AqarNamAkod = AqarNamATx.Text
                ' For property id 42 this builds "AqarTb42|".
                P1.AqarIdMultiAkod = P1.TypAkod & CStr(P1.AqarIdAkod) & "|"
                P1.MalkIdAkod = ToInt(MalkIDTx.Text, 0)
                P1.MalkNoAkod = MalkNoTx.Text
                P1.MalkNamAkod = MalkNamATx.Text
                P1.MultiAkod = 1
                P1.VatTaxAkod = (ToDbl(VatTaxTx.Text))
                P1.PricEgarAkod = (ToDbl(EgarPricTx.Text))
            End If
            P1.ShowDialog()
            P1.Dispose()
            ' Looks up the highest contract number joined to EstrhaTb for WorkYear and this
            ' property. A blank or whitespace result is treated as having no contract.
            Dim AkdNo As String = AkdQry.TxtFn("SELECT Max(AkodNoCod) FROM AkodTb INNER JOIN EstrhaTb ON AkodTb.AkodNoCod =EstrhaTb.EstrhaNoCod where EstrhaTb.StatCod=" & CStr(WorkYear) & " and EstrhaTb.AqarIDCod=" & CStr(ToInt(AqarIDTx.Text, 0)) & "", False)

            If Trim(AkdNo).Length > 0 Then
                MoagrahCB.Checked = True
                SetAkdState(True)
                AkdNoTx.Text = AkdNo
            Else
                MoagrahCB.Checked = False
                SetAkdState(False)
                AkdNoTx.Text = ""
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    ''' <summary>
    ''' The link shows the contract number. Clicking it reuses the button's path, and an empty link
    ''' does nothing.
    ''' </summary>
    Private Sub AkdNoTx_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles AkdNoTx.LinkClicked
        If AkdNoTx.Text.Length > 0 Then AqdEgar.PerformClick()
    End Sub

    ''' <summary>
    ''' Saves the row count under the "Estrha" section, key "AqarTb", then reloads through
    ''' LoadEstrha inside a modal WaitForm. It then refreshes the count label and moves to the last
    ''' record. Any error is shown in a message box.
    ''' </summary>
    Private Sub SetViewRows(ByVal rowCount As Integer)
        Try
            AppIni.WriteString("Estrha", "AqarTb", CStr(ToInt(CStr(rowCount), 0)))
            Using wfrm As New WaitForm(AddressOf LoadEstrha)
                wfrm.ShowDialog(Me)
            End Using
            ViowRowLbl.Text = PrintValue("AqarTb")
            KismAqarTblBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try


    End Sub

    ''' <summary>
    ''' Each menu item passes its own count to SetViewRows.
    ''' </summary>
    Private Sub TSM1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM1.Click
        SetViewRows(1)
    End Sub

    Private Sub TSM5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM5.Click
        SetViewRows(5)
    End Sub
    Private Sub TSM10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM10.Click
        SetViewRows(10)
    End Sub

    Private Sub TSM25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM25.Click
        SetViewRows(25)
    End Sub

    Private Sub TSM50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM50.Click
        SetViewRows(50)
    End Sub

    Private Sub TSM100_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM100.Click
        SetViewRows(100)
    End Sub

    Private Sub TSM500_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM500.Click
        SetViewRows(500)
    End Sub
    Private Sub TSM1000_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM1000.Click
        SetViewRows(1000)
    End Sub
    ''' <summary>
    ''' Stores 0 rather than a count.
    ''' </summary>
    Private Sub TSMAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSMAll.Click
        SetViewRows(0)
    End Sub

    ''' <summary>
    ''' Printing is handed to PrintCustomerBills with the "AqarTb" key.
    ''' </summary>
    Private Sub RB_Mstagry_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Mstagry.Click
        PrintCustomerBills("ikdibSsm", "AqarTb")
    End Sub

    ''' <summary>
    ''' Sets the report's command text from the current date and WorkYear, then shows the report
    ''' with a filter. The filter keeps rows where any of DaysQry0, DaysQry30 or DaysQry60 is
    ''' strictly between 0 and 90, so 45 passes and both 0 and 90 fail.
    ''' </summary>
    Private Sub RB_Mosafat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Mosafat.Click
        Try
            FrmRepV.ComTA.SelectCommand.CommandText = "select * FROM Rep_QryB WHERE  DaysQry0>=0 " & Now.ToString(DateFmt) & "and ShowDate=" & ToHijri(Now, DateFmt) & " and StatCod=" & CStr(WorkYear)
            Dim WhereQ As String = "((DaysQry0<90 AndAlso DaysQry0>0) OrElse (DaysQry30<90 AndAlso DaysQry30>0) OrElse (DaysQry60<90 AndAlso DaysQry60>0))" & CStr(SelectedCustId)
            ShowReport("((DaysQry0<90 AndAlso DaysQry0>0) OrElse (DaysQry30<90 AndAlso DaysQry30>0) OrElse (DaysQry60<90 AndAlso DaysQry60>0))", 0, "AqarTb", "ElecRepQryRep_ID", WhereQ, FrmRepV.AqareDS.Estrha,
            "تقرير الإنتهاء", True)
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Captions are reapplied only in edit mode, using the current check state.
    ''' </summary>
    Private Sub AqarStatCB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AqarStatCB.SelectedIndexChanged
        If BSav.Enabled Then SetAkdState(MoagrahCB.Checked)
    End Sub
End Class
