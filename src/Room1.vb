' Room form that edits a record and keeps its rent, VAT and net-of-VAT text boxes consistent with
' one another, using BSav.Enabled as the mode switch. While BSav is disabled, the price handlers
' only reformat values to two decimals; while it is enabled, editing the net or VAT amount
' recalculates the others. Room_Load has to run first: it sets connections and commands, fills the
' lookup tables, loads rows through Doms_ and sets the captions that UpdateAqdText picks from
' AqarStatCB and MoagrahCB. Lookup forms open modally, and their tables are refilled after the
' dialog closes.
Partial Public Class Room
    Inherits System.Windows.Forms.Form

    Private Sub BPrnt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BPrnt.Click
        Try
            ' These values are set before the dialog opens, so anything that reads them while the
            ' dialog is shown sees this record's values.
            ItemID = ToInt(AqarIDTx.Text, 0)
            TypID = AppText.GetText(2880)
            MalkID = ToInt(MalkIDTx.Text, 0)

            Dim Frm As New AlbumAll
            Frm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub SomPricTx_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles SomPricTx.Validated
        ' Errors are ignored, so a value that cannot be formatted is left as typed rather than
        ' raising a message.
        On Error Resume Next
        SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
    End Sub

    Private Sub MalkNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MalkNew.Click
        Try
            Dim Frm As New Amaer
            Frm.ShowDialog()
            ' ShowDialog blocks until Amaer closes, so this refill runs only afterwards and shows
            ' any owner added there.
            OleDbDataAdapter5.Fill(AqarElecDataSet.Amaer)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub SomPricTx_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SomPricTx.TextChanged
        Try
            ' Assigning Text inside TextChanged raises the event again. The recursion stops once
            ' formatting returns the text unchanged. Any failure is swallowed by the empty Catch.
            If Not BSav.Enabled Then
                SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BLoction_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BLoction.Click
        Call SelectMapLocation(LoctionTx)
    End Sub

    Private Sub BLoction1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BLoction1.Click
        Call OpenMap(AdresATx, CityCb, CountryCb)
    End Sub

    Private Sub CountryCb_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CountryCb.SelectionChangeCommitted
        Try
            ' The selected country value is placed directly between two looked-up text pieces to
            ' form the image filter.
            ImgBindSor.Filter = AppText.GetText(179192) & CountryCb.SelectedValue & AppText.GetText(181456)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub MatabkhCB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MatabkhCB.CheckedChanged
        Try
            If MatabkhCB.Checked = True Then
                MatabkhCB.Text = (AppText.GetText(184006))
            Else
                MatabkhCB.Text = (AppText.GetText(183182))
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub GazeCB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GazeCB.CheckedChanged
        Try
            If GazeCB.Checked = True Then
                GazeCB.Text = (AppText.GetText(184006))
            Else
                GazeCB.Text = (AppText.GetText(183182))
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub Doms_()
        ' The table is cleared first so that rows from an earlier load do not stay alongside the
        ' new result.
        AqarElecDataSet.Room.Rows.Clear()

        OleDbDataAdapter2.SelectCommand.Connection = Conn

        ' The query is built from looked-up text, the PrintSelect result, the current BranchID and
        ' idrom.
        OleDbDataAdapter2.SelectCommand.CommandText = AppText.GetText(169264) & PrintSelect(AppText.GetText(2880)) & AppText.GetText(261494) & CStr(BranchID) & idrom


        OleDbDataAdapter2.Fill(AqarElecDataSet.Room)

    End Sub

    Private Sub Room_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            AqarElecDataSet.Amaer.Rows.Clear()

            OleDbDataAdapter5.SelectCommand.Connection = Conn
            OleDbDataAdapter3.SelectCommand.Connection = Conn
            OleDbDataAdapter4.SelectCommand.Connection = Conn

            OleDbDataAdapter5.SelectCommand.CommandText = AppText.GetText(259586)
            OleDbDataAdapter4.SelectCommand.CommandText = AppText.GetText(181600)
            OleDbDataAdapter3.SelectCommand.CommandText = AppText.GetText(181868)

            OleDbDataAdapter1.SelectCommand.Connection = Conn
            OleDbDataAdapter1.SelectCommand.CommandText = AppText.GetText(261564)

            ' Countries and Cities are filled before Amaer, and all three are filled before Doms_,
            ' so the lookups are present when the record rows bind.
            OleDbDataAdapter3.Fill(AqarElecDataSet.Countries)
            OleDbDataAdapter4.Fill(AqarElecDataSet.Cities)
            OleDbDataAdapter5.Fill(AqarElecDataSet.Amaer)
            ' The toolbar buttons start disabled. FrmSetng then sets the form's state.
            BNew.Enabled = False
            BEdt.Enabled = False
            BDelt.Enabled = False
            BFind.Enabled = False
            Tnql.Enabled = False
            BPrnt.Enabled = False
            ViowRowLbl.Text = PrintValue(AppText.GetText(2880))
            Doms_()
            FrmSetng(True, False)
            If MoagrahCB.Checked = True Then
                UpdateAqdText(True)
            Else
                UpdateAqdText(False)
            End If
            ' With no owners, a new record is started at once. Otherwise the position is set to
            ' Count, which moves the binding to the end of the list.
            If MalkBindSor.Count = 0 Then
                BNew.PerformClick()
            Else
                MalkBindSor.Position = MalkBindSor.Count
            End If
            TaxEgarLb.Text = AppText.GetText(186578) & CStr(VatPercent) & AppText.GetText(186598)
            ' The net amount shown at load is the gross minus VAT, for example 1150 - 150 =
            ' 1,000.00.
            EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarPricTx.Text) - ToDbl(VatTaxTx.Text), 2)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub AmaerIDTx_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AmaerIDTx.TextChanged
        ' This runs on every change, including changes made by binding. The number is appended to
        ' looked-up filter text, with 0 passed as the fallback for text that is not numeric.
        AqarBindSor.Filter = AppText.GetText(250988) & CStr(ToInt(AmaerIDTx.Text, 0))
    End Sub

    Private Sub MasadCB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MasadCB.CheckedChanged
        Try
            If MasadCB.Checked = True Then
                MasadCB.Text = (AppText.GetText(184006))
            Else
                MasadCB.Text = (AppText.GetText(183182))
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub HamamatCb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HamamatCb.CheckedChanged
        Try
            If HamamatCb.Checked = True Then
                HamamatCb.Text = (AppText.GetText(184006))
            Else
                HamamatCb.Text = (AppText.GetText(183182))
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub SharfatCb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SharfatCb.CheckedChanged
        Try
            If SharfatCb.Checked = True Then
                SharfatCb.Text = (AppText.GetText(184006))
            Else
                SharfatCb.Text = (AppText.GetText(183182))
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub EgarPricTx_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EgarPricTx.TextChanged
        Try
            ' In view mode, the gross amount is formatted and the net amount is derived from it.
            ' Writing EgarNoTaxTx then only triggers that box's own formatting branch.
            If Not BSav.Enabled Then
                EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarPricTx.Text) - ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EgarPricTx_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles EgarPricTx.Validated
        On Error Resume Next
        EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
    End Sub


    Private Sub EgarNoTaxTx_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EgarNoTaxTx.TextChanged
        Try
            ' In edit mode, a new net amount drives the VAT and the gross. For example, a net of
            ' 1000 with VatPercent 15 gives VAT 150.00 and a gross of 1,150.00.
            If Not BSav.Enabled Then
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
            Else
                ' The multiplication uses the raw text before ToDbl. If that text is not numeric,
                ' it throws, and the empty Catch leaves the VAT and gross as they were.
                VatTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text * (VatPercent / 100)), 2)
                ' Writing VatTaxTx above has already run VatTaxTx_TextChanged, which sets this
                ' same sum, so this line repeats that result.
                EgarPricTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EgarNoTaxTx_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles EgarNoTaxTx.Validated
        On Error Resume Next
        EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
    End Sub

    Private Sub VatTaxTx_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VatTaxTx.TextChanged
        Try
            If Not BSav.Enabled Then
                VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
            Else
                ' In edit mode, a VAT amount typed by hand is added to the current net without
                ' checking it against VatPercent. For example, a net of 1000 with 120 typed in
                ' gives 1,120.00.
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
    ''' The parameter e selects which of two caption pairs to use for the current AqarStatCB text.
    ''' Callers pass MoagrahCB.Checked.
    ''' </summary>
    Private Sub UpdateAqdText(ByVal e As Boolean)
        Dim AqdText, MoagrahText As String
        On Error Resume Next
        ' If AqarStatCB.Text matches none of the three cases, both locals stay Nothing, so the two
        ' captions below become empty.
        Select Case AqarStatCB.Text
            Case (AppText.GetText(183522))
                If e = True Then
                    AqdText = (AppText.GetText(186606))
                    MoagrahText = (AppText.GetText(186632))
                Else
                    AqdText = (AppText.GetText(186644))
                    MoagrahText = (AppText.GetText(186658))
                End If
            Case (AppText.GetText(183540))
                If e = True Then
                    AqdText = (AppText.GetText(186678))
                    MoagrahText = (AppText.GetText(186700))
                Else
                    AqdText = (AppText.GetText(176898))
                    MoagrahText = (AppText.GetText(186712))
                End If
            Case (AppText.GetText(183554))
                If e = True Then
                    AqdText = (AppText.GetText(186732))
                    MoagrahText = (AppText.GetText(186758))
                Else
                    AqdText = (AppText.GetText(186774))
                    MoagrahText = (AppText.GetText(186790))
                End If
        End Select
        AqdEgar.Text = AqdText
        MoagrahCB.Text = MoagrahText
        ' The checked state also fills RaqmTx with a looked-up text and colours MoagrahCB green.
        ' The unchecked state clears RaqmTx and colours MoagrahCB red.
        If e = True Then
            RaqmTx.Text = AppText.GetText(183670)
            MoagrahCB.BackColor = Color.PaleGreen
        Else
            RaqmTx.Text = ""
            MoagrahCB.BackColor = Color.LightCoral
        End If
    End Sub


End Class
