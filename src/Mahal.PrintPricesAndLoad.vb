' Drives the Mahal form: loading its lookup lists and rows, keeping the rent, net rent and VAT
' boxes consistent, linking the record to a contract and choosing how many rows to show.
' Mahal_Load points the OleDb adapters at the shared Conn, fills the country, city and Amaer
' tables, then calls RefMahal to reload the Mahal rows from the stored print setting. The price
' boxes recompute one another only while BSav is enabled. Otherwise their TextChanged handlers
' just reformat to two decimals. AqdEgar_Click opens the contract form, then queries for a
' contract of this record and passes the result to FldsEptyAkod to relabel the contract controls.
Partial Public Class Mahal
    Inherits System.Windows.Forms.Form

    Private Sub BPrnt_Click(sender As Object, e As EventArgs) Handles BPrnt.Click
        Try
            ' ItemID, TypID and MalkID are set before the dialog is shown, because AlbumAll is
            ' opened only afterwards and modally.
            ItemID = ToInt(AqarIDTx.Text, 0)
            TypID = "Mahal"
            MalkID = ToInt(MalkIDTx.Text, 0)
            Dim FormAmaer As New AlbumAll
            FormAmaer.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub SomPricTx_Validated(sender As Object, e As EventArgs) Handles SomPricTx.Validated
        ' Any error while reformatting is skipped, so focus leaves the box with its text
        ' unchanged.
        On Error Resume Next

        ' Example: 1234.5 becomes 1,234.50 under a culture that groups thousands with commas.
        SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
    End Sub

    Private Sub BAmaer_Click(sender As Object, e As EventArgs) Handles MalkNew.Click
        Try
            Dim FormAmaer As New Amaer
            FormAmaer.ShowDialog()
            ' The Amaer table is filled again after the dialog closes, so rows changed there reach
            ' this form's lists.
            OleDbDataAdapter14.Fill(AqarElecDataSet.Amaer)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try


    End Sub

    Private Sub SomPricTx_TextChanged(sender As Object, e As EventArgs) Handles SomPricTx.TextChanged
        Try
            ' Reformatting happens only while BSav is disabled. During editing, typed text is left
            ' alone until Validated formats it.
            If BSav.Enabled = False Then
                SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BLoction_Click(sender As Object, e As EventArgs) Handles BLoction.Click
        SelectMapLocation(LoctionTx)
    End Sub

    Private Sub BLoction1_Click(sender As Object, e As EventArgs) Handles BLoction1.Click
        OpenMap(AdresATx, CityCb, CountryCb)
    End Sub

    Private Sub CountryCb_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CountryCb.SelectionChangeCommitted
        Try

            ' The open-file filter uses the "description|pattern" form. The selected country value
            ' sits between wildcards, so only file names containing that value and the fixed text
            ' are listed.
            OpenImg.Filter = "الملفات الصورية|*" & CountryCb.SelectedValue & "*صورة العلم *"

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub RefMahal()

        ' Old rows are cleared first, so Fill does not add the reloaded rows to the previous ones.
        AqarElecDataSet.Mahal.Rows.Clear()
        OleDbDataAdapter11.SelectCommand.Connection = Conn
        ' The table or selection from PrintSelect("Mahal") fills the FROM position. WorkYear and
        ' idmhl are appended directly after "AqarID = ".
        OleDbDataAdapter11.SelectCommand.CommandText = "SELECT * FROM " & PrintSelect("Mahal") & " WHERE AqarID = " & CStr(WorkYear) & idmhl
        OleDbDataAdapter11.Fill(AqarElecDataSet.Mahal)

    End Sub

    Private Sub Mahal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            AqarElecDataSet.Amaer.Rows.Clear()
            OleDbDataAdapter14.SelectCommand.Connection = Conn
            OleDbDataAdapter7.SelectCommand.Connection = Conn
            OleDbDataAdapter13.SelectCommand.Connection = Conn
            OleDbDataAdapter14.SelectCommand.CommandText = "SELECT * FROM Amaer Where Del =  False ORDER BY ListNo"
            OleDbDataAdapter13.SelectCommand.CommandText = "SELECT * FROM City ORDER BY GENNAM"
            OleDbDataAdapter7.SelectCommand.CommandText = "SELECT * FROM Naton ORDER BY ListNo"
            OleDbDataAdapter15.SelectCommand.Connection = Conn
            OleDbDataAdapter15.SelectCommand.CommandText = "SELECT * FROM gencyCb Order By LNGMTBID"

            ' The lookup tables are filled before the Mahal rows are loaded.
            OleDbDataAdapter7.Fill(AqarElecDataSet.Countries)
            OleDbDataAdapter13.Fill(AqarElecDataSet.Cities)
            OleDbDataAdapter14.Fill(AqarElecDataSet.Amaer)

            BNew.Enabled = False
            BEdt.Enabled = False
            BDelt.Enabled = False
            BFind.Enabled = False
            Tnql.Enabled = False
            BPrnt.Enabled = False

            ViowRowLbl.Text = PrintValue("Mahal")
            Call RefMahal()

            EnableForm(True, False)
            If MoagrahCB.Checked = True Then
                FldsEptyAkod(True)
            Else
                FldsEptyAkod(False)
            End If
            ' With no rows, a new record is started at once. Count is one past the last index, and
            ' the currency manager clamps it, so the last row becomes current.
            If MahalBindingSource.Count = 0 Then
                BNew.PerformClick()
            Else
                MahalBindingSource.Position = MahalBindingSource.Count
            End If
            TaxEgarLb.Text = "(سعر الإيجار يشمل ضريبة " & CStr(VatPercent) & "٪)"
            ' The net rent is the price minus VAT. For example, 1150 and 150 give 1,000.00.
            EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarPricTx.Text) - ToDbl(VatTaxTx.Text), 2)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub AqarIDTx_TextChanged(sender As Object, e As EventArgs) Handles AmaerIDTx.TextChanged
        ' The filter is rebuilt on every change of AmaerIDTx, so the Aqar list follows the chosen
        ' building.
        AqarBindingSource.Filter = "AmaerId = " & CStr(ToInt(AmaerIDTx.Text, 0))
    End Sub

    Private Sub MasadCB_CheckedChanged(sender As Object, e As EventArgs) Handles MasadCB.CheckedChanged

        Try
            If MasadCB.Checked = True Then MasadCB.Text = "مدفوع" Else MasadCB.Text = "غير مدفوع"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub EgarPricTx_TextChanged(sender As Object, e As EventArgs) Handles EgarPricTx.TextChanged
        Try
            ' When not editing, this reformats the price and recomputes the net from the price
            ' minus VAT. While editing, the price is written by the net and VAT handlers.
            If BSav.Enabled = False Then
                EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarPricTx.Text) - ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub EgarPricTx_Validated(sender As Object, e As EventArgs) Handles EgarPricTx.Validated
        On Error Resume Next

        EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
    End Sub

    Private Sub EgarNoTaxTx_TextChanged(sender As Object, e As EventArgs) Handles EgarNoTaxTx.TextChanged
        Try
            ' Not editing means reformatting only. While editing, VAT is the net times
            ' VatPercent/100 and the price is the net plus VAT. Example: net 1000 at 15 gives VAT
            ' 150.00 and price 1,150.00.
            If BSav.Enabled = False Then
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
            Else
                ' If the text is empty or non-numeric, CDbl throws, and the empty Catch leaves VAT
                ' and price as they were. Setting VatTaxTx here runs its handler, which sets the
                ' same price.
                VatTaxTx.Text = FormatNumber(ToDbl(CStr(CDbl(EgarNoTaxTx.Text) * (VatPercent / 100))), 2)
                EgarPricTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub EgarNoTaxTx_Validated(sender As Object, e As EventArgs) Handles EgarNoTaxTx.Validated
        On Error Resume Next

        EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
    End Sub

    Private Sub VatTaxTx_TextChanged(sender As Object, e As EventArgs) Handles VatTaxTx.TextChanged
        Try
            If BSav.Enabled = False Then
                VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
            Else
                ' If VAT is typed directly, the net stays fixed and the price follows. Example:
                ' net 1000 and VAT 100 give 1,100.00.
                EgarPricTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub VatTaxTx_Validated(sender As Object, e As EventArgs) Handles VatTaxTx.Validated
        On Error Resume Next

        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)

    End Sub

    ''' <summary>
    ''' The flag says whether the record has a contract. Together with AqarStatCB it picks the texts
    ''' for AqdEgar and MoagrahCB. The If/Else lines are single-line Ifs, so both assignments after
    ''' Then belong to the true branch.
    ''' </summary>
    Private Sub FldsEptyAkod(e As Boolean)
        On Error Resume Next
        Dim AqdTx, MltTx As String

        Select Case AqarStatCB.Text
            Case "داخلي"
                If e Then AqdTx = "تسجيل ايجار و سداد وشراء" : MltTx = "تسجيل السداد و الشراء لإيجار" _
                Else AqdTx = "تسجيل ايجار خارجي" : MltTx = "تسجيل سداد و شراء لايجار داخلي"
            Case "خارجي"
                If e Then AqdTx = "تسجيل ايجار جديد لمالك جديد" : MltTx = "تسجيل سداد و شراء لايجار لمالك جديد" _
                Else AqdTx = "سداد و شراء لإيجار خارجي" : MltTx = "تسجيل سداد و شراء لمالك جديد"
            Case "مؤسسة تعليمية"
                If e Then AqdTx = "تسجيل عقد ايجار و سداد و شراء لمجنى تعليمي جديد" : MltTx = "تسجيل سداد و شراء لمجنى تعليمي جديد" _
                Else AqdTx = "تسجيل ايجار لمجنى تعليمي جديد" : MltTx = "تسجيل سداد و شراء لمجنى تعليمي جديد"

        End Select

        ' If AqarStatCB matches none of the three cases, both strings stay Nothing and the two
        ' captions become empty.
        AqdEgar.Text = AqdTx
        MoagrahCB.Text = MltTx

        If e Then
            RaqmTx.Text = "1"
            MoagrahCB.BackColor = Color.PaleGreen
        Else
            RaqmTx.Text = ""
            MoagrahCB.BackColor = Color.LightCoral
        End If


    End Sub

    Private Sub AqdEgar_Click(sender As Object, e As EventArgs) Handles AqdEgar.Click

        Try

            Dim FormAkod As New Akod
            FormAkod.AkodFiltr = "Akod.AkodNo = " & AkdNoTx.Text & ""

            ' Contract fields are preset only when no contract is linked yet. Otherwise the form
            ' opens on the filter for AkdNoTx.
            If MoagrahCB.Checked = False Then
                FormAkod.typidx = CalendarIndex(AqdEgar)
                PresetAkod = True
                FormAkod.AqarIdAkod = ToInt(AqarIDTx.Text, 0)
                FormAkod.TypAkod = "Mahal"
                FormAkod.AqarNoAkod = AqarNoTx.Text
                FormAkod.AqarNamAkod = AmarNamTx.Text & " - عمارة " & NshatMahalCB.Text & " - " & AqarNoTx.Text
                ' Example: an AqarID of 42 gives "Mahal42" followed by the sequence label.
                FormAkod.AqarIdMultiAkod = FormAkod.TypAkod & CStr(FormAkod.AqarIdAkod) & " - التسلسل: "
                FormAkod.MalkIdAkod = ToInt(MalkIDTx.Text, 0)
                FormAkod.MalkNoAkod = MalkNoTx.Text
                FormAkod.MalkNamAkod = MalkNamATx.Text
                FormAkod.MultiAkod = 1
                FormAkod.VatTaxAkod = ToDbl(VatTaxTx.Text)
                FormAkod.PricEgarAkod = ToDbl(EgarPricTx.Text)

            End If

            FormAkod.ShowDialog()
            FormAkod.Dispose()

            Dim idAkd As String

            ' After the dialog closes, the contract query for this record and WorkYear decides the
            ' link. A non-blank result marks it contracted and shows the number.
            idAkd = Qry.TxtFn("AND Akod.property_id = " & CStr(WorkYear) & " AND Akod.AqarID = " & CStr(ToInt(AqarIDTx.Text, 0)) & "", False)

            If Trim(idAkd).Length > 0 Then
                MoagrahCB.Checked = True
                FldsEptyAkod(True)
                AkdNoTx.Text = idAkd
            Else
                MoagrahCB.Checked = False
                FldsEptyAkod(False)
                AkdNoTx.Text = ""
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub AkdNoTx_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles AkdNoTx.LinkClicked
        ' The link acts only when a contract number is shown, and reuses the AqdEgar path.
        If AkdNoTx.Text.Length > 0 Then AqdEgar.PerformClick()
    End Sub

    Private Sub ViowPdf(e As Integer)
        Try
            ' The chosen row count is stored under Printing/Mahal (where PrintSelect reads it) before
            ' the list reloads.
            AppIni.WriteString("Printing", "Mahal", CStr(ToInt(CStr(e), 0)))
            ' RefMahal is handed to WaitForm, which is shown modally. Using disposes the form
            ' afterwards.
            Using WaitForm As New WaitForm(AddressOf RefMahal)
                WaitForm.ShowDialog(Me)
            End Using
            ViowRowLbl.Text = PrintValue("Mahal")
            ' After the reload, the last row is selected.
            MahalBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TSM1_Click(sender As Object, e As EventArgs) Handles TSM1.Click
        ' Each menu item passes its row count, here 1, to ViowPdf.
        Call ViowPdf(1)
    End Sub

    Private Sub TSM5_Click(sender As Object, e As EventArgs) Handles TSM5.Click
        ' Same path, here with 5 rows.
        Call ViowPdf(5)
    End Sub

End Class
