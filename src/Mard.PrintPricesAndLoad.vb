' Runs a property-record form that handles pricing with VAT, lookup lists, rental-contract
' linking, photo printing and how many rows its list loads. On load it points every data adapter
' at the shared Conn connection and fills the countries, cities and centers lookups. It then fills
' the Mard table through RefreshData, whose query takes its row limit from PrintSelect("Mard").
' While BSav is enabled, the three price boxes update each other: editing the pre-tax amount
' recomputes VAT and the total, and editing VAT recomputes the total. While BSav is disabled, each
' price box only reformats itself to two decimals.
Partial Public Class Mard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Used only after the contract dialog closes, to read back the contract number stored for this
    ''' record.
    ''' </summary>
    Private ReadOnly ClsQry As New ClssQyery

    Private Sub BPrnt_Click(e As Object, n As EventArgs) Handles BPrnt.Click
        Try
            ' Puts this record's ID, the type tag "Mard" and the owner ID into shared variables
            ' before the modal AlbumAll opens; ID text that is not a number becomes 0 through
            ' ToInt's default.
            ItemID = ToInt(AqarIDTx.Text, 0)
            TypID = "Mard"
            MalkID = ToInt(MalkIDTx.Text, 0)

            Dim A As New AlbumAll
            A.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub SomPricTx_Validated(e As Object, n As EventArgs) Handles SomPricTx.Validated
        ' If formatting fails, the text is left as typed and no message appears; otherwise 1234.5
        ' shows as 1,234.50 under a culture that groups with commas.
        On Error Resume Next
        SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)

    End Sub

    Private Sub MalkNew_Click(e As Object, n As EventArgs) Handles MalkNew.Click
        Try
            Dim Frm2 As New Mrakez
            Frm2.ShowDialog()
            ' Refills the centers lookup after the dialog closes, so centers added there can be
            ' picked at once.
            QqlasTableAdapter.Fill(AqarElecDataSet.Mrakez)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub SomPricTx_TextChanged(e As Object, n As EventArgs) Handles SomPricTx.TextChanged
        Try
            ' Reformats only while BSav is disabled, so text the user is still typing during an
            ' edit is not rewritten.
            If Not BSav.Enabled Then
                SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BLoction_Click(e As Object, n As EventArgs) Handles BLoction.Click
        SelectMapLocation(LoctionTx)

    End Sub

    Private Sub BLoction1_Click(e As Object, n As EventArgs) Handles BLoction1.Click
        OpenMap(AdresATx, CityCb, CountryCb)
    End Sub


    Private Sub RefreshData()
        ' Clears the rows first, because Fill adds to a table rather than replacing it.
        AqarElecDataSet.Mard.Rows.Clear()
        NqlATableAdapter1.SelectCommand.Connection = Conn
        ' The row-limit fragment from PrintSelect sits between SELECT and *. The filter value is
        ' WorkYear joined directly to idmard as text, so 3 and 12 give AqarTypCod=312.
        NqlATableAdapter1.SelectCommand.CommandText = "SELECT " & PrintSelect("Mard") & " * FROM Mard where AqarTypCod=" & WorkYear & idmard
        NqlATableAdapter1.Fill(AqarElecDataSet.Mard)
    End Sub

    Private Sub Mard_Laod(e As Object, n As EventArgs) Handles MyBase.Load
        Try
            ' Clears the centers table so that a second load does not add the same rows again.
            AqarElecDataSet.Mrakez.Rows.Clear()
            QqlasTableAdapter.SelectCommand.Connection = Conn
            EmlakTypesTableAdapter.SelectCommand.Connection = Conn
            MwakaleinTableAdapter.SelectCommand.Connection = Conn
            QqlasTableAdapter.SelectCommand.CommandText = "Select * FROM Mrakez order by Mrakez asc"
            ' The adapter named for one table is filled with cities and the next one with
            ' countries; the names do not match the data.
            MwakaleinTableAdapter.SelectCommand.CommandText = "Select* from Cities order by City asc "
            EmlakTypesTableAdapter.SelectCommand.CommandText = "Select* from Countries order by Country asc "
            ' This adapter is only set up here; this method never fills it.
            OleDbDataAdapter1.SelectCommand.Connection = Conn
            OleDbDataAdapter1.SelectCommand.CommandText = "SELECT * FROM Elect order by ElectNam asc"
            EmlakTypesTableAdapter.Fill(AqarElecDataSet.Countries)
            MwakaleinTableAdapter.Fill(AqarElecDataSet.Cities)
            QqlasTableAdapter.Fill(AqarElecDataSet.Mrakez)


            BNew.Enabled = False
            BEdt.Enabled = False
            BDelt.Enabled = False
            BFind.Enabled = False
            Tnql.Enabled = False
            BPrnt.Enabled = False

            ViowRowLbl.Text = PrintValue("Mard")
            RefreshData()
            ActButtons(True, False)
            ' Makes the contract captions and colour match the saved rented flag of the loaded
            ' record.
            If MoagrahCB.Checked Then
                AkdStat(True)
            Else
                AkdStat(False)
            End If

            ' An empty list starts a new record at once. Otherwise, setting Position to Count is
            ' clamped by the BindingSource, so the last row is selected.
            If AqarBindingSource.Count = 0 Then
                BNew.PerformClick()
            Else
                AqarBindingSource.Position = AqarBindingSource.Count
            End If

            TaxEgarLb.Text = "الضريبة بنسبة ( " & VatPercent & " % )"
            ' Pre-tax rent is the total minus VAT, so a total of 1150 with VAT 150 shows 1,000.00.
            EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarPricTx.Text) - ToDbl(VatTaxTx.Text), 2)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub


    Private Sub MrakezIDTx_TextChanged(e As Object, n As EventArgs) Handles MrakezIDTx.TextChanged
        ' Limits the second list to rows of the chosen center; a blank or non-numeric ID filters
        ' on 0.
        GnwanalatBindingSource.Filter = "Idmrakez =" & ToInt(MrakezIDTx.Text, 0)
    End Sub

    Private Sub MasadCB_CheckedChanged(e As Object, n As EventArgs) Handles MasadCB.CheckedChanged
        Try
            If MasadCB.Checked Then
                MasadCB.Text = "مسدد"
            Else
                MasadCB.Text = "غير مسدد"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub EgarPricTx_TextChanged(e As Object, n As EventArgs) Handles EgarPricTx.TextChanged
        Try
            If Not BSav.Enabled Then
                EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
                ' Outside edit mode, a change to the total also refreshes the pre-tax amount shown
                ' from the total and VAT.
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarPricTx.Text) - ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try


    End Sub

    Private Sub EgarPricTx_Validated(e As Object, n As EventArgs) Handles EgarPricTx.Validated
        On Error Resume Next
        EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
    End Sub

    Private Sub EgarNoTaxTx_TextChanged(e As Object, n As EventArgs) Handles EgarNoTaxTx.TextChanged
        Try
            If Not BSav.Enabled Then
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
            Else
                ' In edit mode, VAT is the pre-tax amount times VatPercent/100, and the total is
                ' pre-tax plus VAT. With 1000 and a rate of 15, VAT is 150.00 and the total is
                ' 1,150.00. CDbl throws on empty text, which is caught silently, so VAT and the
                ' total keep their old values.
                VatTaxTx.Text = FormatNumber(ToDbl(CStr(CDbl(EgarNoTaxTx.Text) * (VatPercent / 100))), 2)
                EgarPricTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EgarNoTaxTx_Validated(e As Object, n As EventArgs) Handles EgarNoTaxTx.Validated
        On Error Resume Next
        EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
    End Sub


    Private Sub VatTaxTx_TextChanged(e As Object, n As EventArgs) Handles VatTaxTx.TextChanged
        Try
            If Not BSav.Enabled Then
                VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
            Else
                ' In edit mode, changing VAT changes only the total, never the pre-tax amount.
                ' Writing the total does not bounce back here, because the total's handler does
                ' nothing while BSav is enabled.
                EgarPricTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try

    End Sub


    Private Sub VatTaxTx_Validated(e As Object, n As EventArgs) Handles VatTaxTx.Validated
        On Error Resume Next
        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
    End Sub

    Private Sub AkdStat(e As Boolean)
        Dim ctrltext As String = Nothing, attxt As String = Nothing
        On Error Resume Next
        ' The captions depend only on the property type text, since both branches of e set the
        ' same strings. A type not listed here leaves both captions empty.
        Select Case AqarStatCB.Text
            Case "شقة"
                If e Then
                    ctrltext = "اكسب شقة"
                    attxt = "قم بادخال رقم هوية ل شقة"

                Else
                    ctrltext = "اكسب شقة"
                    attxt = "قم بادخال رقم هوية ل شقة"

                End If
            Case "محل"
                If e Then
                    ctrltext = "اكسب محل"
                    attxt = "قم بادخال رقم هوية ل محل"

                Else
                    ctrltext = "اكسب محل"
                    attxt = "قم بادخال رقم هوية ل محل"

                End If
            Case "مزرعة"
                If e Then
                    ctrltext = "اكسب مزرعة"
                    attxt = "قم بادخال رقم هوية ل مزرعة"

                Else
                    ctrltext = "اكسب مزرعة"
                    attxt = "قم بادخال رقم هوية ل مزرعة"

                End If
        End Select

        AqdEgar.Text = ctrltext
        MoagrahCB.Text = attxt

        ' The flag alone decides RaqmTx and the back colour: a fixed text with green when rented,
        ' empty with coral when not.
        If e Then
            RaqmTx.Text = "نعم"
            MoagrahCB.BackColor = Color.PaleGreen
        Else
            RaqmTx.Text = ""
            MoagrahCB.BackColor = Color.LightCoral
        End If


    End Sub


    Private Sub AqdEgar_Click(e As Object, n As EventArgs) Handles AqdEgar.Click
        Try
            Dim Frm As New Akod
            ' Single quotes in the contract number are doubled, so AB'1 becomes 'AB''1' inside the
            ' filter.
            Frm.AkodFiltr = " and Akod.NoAkod= '" & Replace(AkdNoTx.Text, "'", "''") & "'"


            ' Fills in new-contract details only when the record is not yet rented. The
            ' multi-record key is the type tag, the ID and a bar, as in Mard42|.
            If Not MoagrahCB.Checked Then
                Frm.typidx = CalendarIndex(AqdEgar)
                PresetAkod = True
                Frm.AqarIdAkod = ToInt(AqarIDTx.Text, 0)
                Frm.TypAkod = "Mard"
                Frm.AqarNoAkod = AqarNoTx.Text
                Frm.AqarNamAkod = AmarNamTx.Text & " - " & NshatMardCB.Text & " - " & AqarNoTx.Text
                Frm.AqarIdMultiAkod = Frm.TypAkod & Frm.AqarIdAkod & "|"
                Frm.MalkIdAkod = ToInt(MalkIDTx.Text, 0)
                Frm.MalkNoAkod = MalkNoTx.Text
                Frm.MalkNamAkod = MalkNamATx.Text
                Frm.MultiAkod = 1
                Frm.VatTaxAkod = ToDbl(VatTaxTx.Text)
                Frm.PricEgarAkod = ToDbl(EgarPricTx.Text)
            End If
            Frm.ShowDialog()
            Frm.Dispose()
            ' After the dialog, the text stored under AkdAqr<WorkYear>_<ID>_Akd decides the state.
            ' Any non-blank value marks the record rented and shows that contract number, and a
            ' blank value clears both.
            Dim spp As String = ClsQry.TxtFn("AkdAqr" & WorkYear & "_" & ToInt(AqarIDTx.Text, 0) & "_Akd", False)

            If Trim(spp).Length > 0 Then
                MoagrahCB.Checked = True
                AkdStat(True)
                AkdNoTx.Text = spp
            Else
                MoagrahCB.Checked = False
                AkdStat(False)
                AkdNoTx.Text = ""
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub AkdNoTx_LinkClicked(e As Object, n As LinkLabelLinkClickedEventArgs) Handles AkdNoTx.LinkClicked
        ' Opens the contract dialog only when a contract number is shown.
        If AkdNoTx.Text.Length > 0 Then
            AqdEgar.PerformClick()

        End If
    End Sub

    Private Sub HideWinDocOp(e As Integer)
        Try
            ' The chosen row count is saved under Printing, key Mard (where PrintSelect reads it), before the list is reloaded.
            AppIni.WriteString("Printing", "Mard", ToInt(e, 0))
            ' Reloads the list while a modal wait window is shown, and the Using block disposes of
            ' that window afterwards.
            Using waitForm As New WaitForm(New Action(AddressOf RefreshData))
                waitForm.ShowDialog(Me)

            End Using

            ' Refreshes the row-limit label from the newly saved setting and moves to the last
            ' loaded row.
            ViowRowLbl.Text = PrintValue("Mard")
            AqarBindingSource.MoveLast()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub TSM1_Click(e As Object, n As EventArgs) Handles TSM1.Click
        ' Each menu item passes its own row count (1, 5, 10, 25, 50, 100 or 500) to HideWinDocOp.
        HideWinDocOp(1)

    End Sub

    Private Sub TSM5_Click(e As Object, n As EventArgs) Handles TSM5.Click
        HideWinDocOp(5)

    End Sub

    Private Sub TSM10_Click(e As Object, n As EventArgs) Handles TSM10.Click
        HideWinDocOp(10)

    End Sub

    Private Sub TSM25_Click(e As Object, n As EventArgs) Handles TSM25.Click
        HideWinDocOp(25)

    End Sub
    Private Sub TSM50_Click(e As Object, n As EventArgs) Handles TSM50.Click
        HideWinDocOp(50)

    End Sub
    Private Sub TSM100_Click(e As Object, n As EventArgs) Handles TSM100.Click
        HideWinDocOp(100)

    End Sub
    Private Sub TSM500_Click(e As Object, n As EventArgs) Handles TSM500.Click
        HideWinDocOp(500)

    End Sub
End Class
