Imports System.Data.SqlClient
Imports System.IO.Path
Imports System.IO.File
Imports QRCoder

Partial Public Class Warsh
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Query helper shared by the delete handler, which runs its SQL batch, and the contract
    ''' handler, which reads back the linked contract number.
    ''' </summary>
    ReadOnly myQyery As New ClssQyery
    ''' <summary>
    ''' Holds the outcome of RunDml: Rnt.True on success, otherwise the message text that is shown
    ''' to the user.
    ''' </summary>
    Dim TxtRnTi As String
    ''' <summary>
    ''' Asks for confirmation through ShowMessage and continues only if DialogMsg returns OK. It
    ''' then sends the delete and a log insert as one SQL batch, and on success drops the current
    ''' row from FormBS.
    ''' </summary>
    Private Sub BDelt_Click(sender As Object, e As EventArgs) Handles BDelt.Click
        Try
            TxtRnTi = Rnt.True
            ShowMessage(Rnt.Del & AqarNamATx.Text, False, True, My.Resources.DelImg, Color.Red)
            If DialogMsg.DialogResult = DialogResult.OK Then
                ' Free-text values pass through SqlLit so embedded apostrophes are doubled, while
                ' the id goes through ToInt with default 0, so a non-numeric id is sent as 0.
                SqlTxt = "delete from Warsh where AqarDId=" & ToInt(AqarIDTx.Text, 0) & " and WarshId = " & ToInt(AqarIDTx.Text, 0) & Rnt.InsLogSql & DataModule.LoginUserNo & Rnt.T_BlankSpace & DataModule.LoginUser & Rnt.T_BlankSpace & ToInt(AqarIDTx.Text, 0) & Rnt.T_LogDate & Now & Rnt.T_LogTxt & SqlLit(Text) & Rnt.T_LogTxt & SqlLit(AqarNoTx.Text) & Rnt.T_LogTxt2 & SqlLit(AqarNamATx.Text) & Rnt.T_LogTxt2 & SqlLit(EgarPricTx.Text) & Rnt.T_LogEnd
                TxtRnTi = myQyery.RunDml(SqlTxt, False)
                If TxtRnTi = Rnt.True Then
                    Me.FormBS.RemoveCurrent()
                    ' Once the last record has been removed, BNew is clicked so the form moves to
                    ' a fresh entry instead of an empty binding.
                    If FormBS.Count = 0 Then
                        BNew.PerformClick()
                    End If
                Else
                    MsgBox(TxtRnTi, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub


    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal, e.g. O'Neil
    ''' becomes O''Neil; Nothing yields an empty string.
    ''' </summary>
    Private Shared Function SqlLit(value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' ItemID, TypID and MalkID are assigned before ShowDialog, so they already hold this record's
    ''' values when AlbumAll opens.
    ''' </summary>
    Private Sub PrnTx_Click(sender As Object, e As EventArgs) Handles BPrnt.Click
        Try
            ItemID = ToInt(AqarIDTx.Text, 0)
            TypID = AtiToriRc(4060)
            MalkID = ToInt(MalkIDTx.Text, 0)
            Dim RprtFrm As New AlbumAll
            RprtFrm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub


    ''' <summary>
    ''' Reformats the entry to two decimals after validation; On Error Resume Next leaves the text
    ''' as typed if the conversion fails.
    ''' </summary>
    Private Sub SomPricTx_Validated(sender As Object, e As EventArgs) Handles SomPricTx.Validated
        On Error Resume Next
        SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
    End Sub

    Private Sub MalkNew_Click(sender As Object, e As EventArgs) Handles MalkNew.Click
        Try
            Dim MalkFrm As New Malak
            MalkFrm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Reformats only while BSav is disabled; with BSav enabled the text is left as the user types
    ''' it.
    ''' </summary>
    Private Sub SomPricTx_TextChanged(sender As Object, e As EventArgs) Handles SomPricTx.TextChanged
        Try
            If BSav.Enabled = False Then
                SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
            End If
        Catch
        End Try
    End Sub

    Private Sub LoctionBn_Click(sender As Object, e As EventArgs) Handles BLoction.Click
        SelectMapLocation(LoctionTx)
    End Sub

    Private Sub BLoction1_Click(sender As Object, e As EventArgs) Handles BLoction1.Click
        OpenMap(AdresATx, CityCb, CountryCb)
    End Sub


    ''' <summary>
    ''' Choosing the -1 entry opens the Countries editor. After it closes, the country table is
    ''' reloaded and the row at the editor's current position is selected. In every case the city
    ''' list is then filtered to the chosen country.
    ''' </summary>
    Private Sub CountryCb_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CountryCb.SelectionChangeCommitted
        Try
            Dim frm As New Countries
            If CountryCb.SelectedValue = -1 Then
                frm.ShowDialog()
                ' Rows are cleared before Fill so rows removed in the editor do not remain in the
                ' table.
                AqareDS.Countries.Rows.Clear()
                CountriesTA.Fill(AqareDS.Countries)
                CountryCb.SelectedValue = frm.LstBx(Rnt.Col_Id, frm.FormBS.Position).Value
            End If
            Me.CitiesBS.Filter = "Con=" & CountryCb.SelectedValue & Rnt.T_FltrEnd
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the country combo, except the Cities editor is pre-filtered to the current
    ''' country and errors are ignored silently.
    ''' </summary>
    Private Sub CityCb_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CityCb.SelectionChangeCommitted
        Try
            Dim frm As New Cities
            If CityCb.SelectedValue = -1 Then
                frm.FormBS.Filter = "Con=" & CountryCb.SelectedValue
                frm.ShowDialog()
                AqareDS.Cities.Rows.Clear()
                CitiesTA.Fill(AqareDS.Cities)
                CityCb.SelectedValue = frm.LstBx(Rnt.Col_Id, frm.FormBS.Position).Value
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' While BSav is disabled, net price is derived as gross minus VAT, e.g. gross 115 and VAT 15
    ''' give net 100.00.
    ''' </summary>
    Private Sub EgarPricTx_TextChanged(sender As Object, e As EventArgs) Handles EgarPricTx.TextChanged
        Try
            If BSav.Enabled = False Then
                EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)

                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarPricTx.Text) - ToDbl(VatTaxTx.Text), 2)
            End If
        Catch
        End Try
    End Sub
    Private Sub EgarPricTx_Validated(sender As Object, e As EventArgs) Handles EgarPricTx.Validated
        On Error Resume Next
        EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
    End Sub
    ''' <summary>
    ''' While BSav is enabled, editing the net price recomputes VAT as net × VatPercent / 100 and
    ''' gross as net + VAT. For example, VatPercent 15 and net 200 give VAT 30.00 and gross 230.00.
    ''' </summary>
    Private Sub EgarNoTaxTx_TextChanged(sender As Object, e As EventArgs) Handles EgarNoTaxTx.TextChanged
        Try
            If BSav.Enabled = False Then
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
            Else

                VatTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text * (VatPercent / 100)), 2)
                EgarPricTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
            End If
        Catch
        End Try
    End Sub
    Private Sub EgarNoTaxTx_Validated(sender As Object, e As EventArgs) Handles EgarNoTaxTx.Validated
        On Error Resume Next
        EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
    End Sub

    ''' <summary>
    ''' When VAT is edited directly during entry, only the gross price is recomputed from net plus
    ''' VAT; the net price is left as it is.
    ''' </summary>
    Private Sub VatTaxTx_TextChanged(sender As Object, e As EventArgs) Handles VatTaxTx.TextChanged
        Try
            If BSav.Enabled = False Then
                VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
            Else
                EgarPricTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
            End If
        Catch
        End Try
    End Sub
    Private Sub VatTaxTx_Validated(sender As Object, e As EventArgs) Handles VatTaxTx.Validated
        On Error Resume Next
        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
    End Sub


    ''' <summary>
    ''' Chooses the contract button caption and the checkbox caption from the three property
    ''' statuses, with one pair when a contract exists and another when it does not. Any other
    ''' status leaves Tx1 and Tx2 as Nothing, so both captions become empty.
    ''' </summary>
    Private Sub UpdtWarshLbl(WrshMt As Boolean)
        On Error Resume Next
        Dim Tx1 As String
        Dim Tx2 As String
        Select Case AqarStatCB.Text
            Case Rnt.Aqar_Men
                If WrshMt = True Then
                    Tx1 = Rnt.IstylmAqar
                    Tx2 = Rnt.Mstlm_Men
                Else
                    Tx1 = Rnt.AddAqar
                    Tx2 = Rnt.Mno_Men
                End If
            Case Rnt.Aqar_Msha
                If WrshMt = True Then
                    Tx1 = Rnt.IstylmAqarms
                    Tx2 = Rnt.Msht_Men
                Else
                    Tx1 = Rnt.AddAqara
                    Tx2 = Rnt.Mno_Men_ms
                End If
            Case Rnt.Aqar_Wehda

                If WrshMt = True Then
                    Tx1 = Rnt.IstylmAqaruni
                    Tx2 = Rnt.Msht_Men_uni
                Else
                    Tx1 = Rnt.AddAqarmo
                    Tx2 = Rnt.Mno_wehda_Men
                End If
        End Select
        AqdEgar.Text = Tx1
        MoagrahCB.Text = Tx2
        ' Green with a caption in RaqmTx marks a linked contract; red with an empty RaqmTx marks
        ' none.
        If WrshMt = True Then
            RaqmTx.Text = Rnt.MovagrH
            MoagrahCB.BackColor = Color.PaleGreen
        Else
            RaqmTx.Text = ""
            MoagrahCB.BackColor = Color.LightCoral
        End If
    End Sub

    ''' <summary>
    ''' Opens the contract form filtered by the current contract number. When no contract is linked,
    ''' it first preloads the property, owner, price and VAT so a new contract can be started for
    ''' this unit.
    ''' </summary>
    Private Sub AqdEgar_Click(sender As Object, e As EventArgs) Handles AqdEgar.Click
        Try
            Dim AqadFrm As New Akod With {.AkodFiltr = Rnt.MovGLAqar & AkdNoTx.Text & Rnt.T_0}
            If MoagrahCB.Checked = False Then
                AqadFrm.typidx = CalendarIndex(AqdEgar)
                PresetAkod = True
                AqadFrm.AqarIdAkod = ToInt(AqarIDTx.Text, 0)
                AqadFrm.TypAkod = AtiToriRc(4060)
                AqadFrm.AqarNoAkod = AqarNoTx.Text
                AqadFrm.AqarNamAkod = AqarNamATx.Text
                ' The multi-property key is the type key, then the property id, then a separator;
                ' MultiAkod = 1 marks a single unit.
                AqadFrm.AqarIdMultiAkod = AqadFrm.TypAkod & AqadFrm.AqarIdAkod & Rnt.T_BlankSpace
                AqadFrm.MalkIdAkod = ToInt(MalkIDTx.Text, 0)
                AqadFrm.MalkNoAkod = MalkNoTx.Text
                AqadFrm.MalkNamAkod = MalkNamATx.Text
                AqadFrm.MultiAkod = 1
                AqadFrm.VatTaxAkod = ToDbl(VatTaxTx.Text)
                AqadFrm.PricEgarAkod = ToDbl(EgarPricTx.Text)
            End If
            AqadFrm.ShowDialog()
            AqadFrm.Dispose()
            Dim ast As String
            ' After the dialog closes, the contract number for this property is queried again. The
            ' checkbox, captions and link therefore reflect what actually exists, even if the
            ' dialog was cancelled.
            ast = myQyery.TxtFn(Rnt.T_AqarMalik & DataModule.LoginUserNo & AtiToriRc(4131) & ToInt(AqarIDTx.Text, 0) & Rnt.T_AqarMalikEnd, False)
            If Trim(ast).Length > 0 Then
                MoagrahCB.Checked = True
                UpdtWarshLbl(True)
                AkdNoTx.Text = ast
            Else
                MoagrahCB.Checked = False
                UpdtWarshLbl(False)
                AkdNoTx.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Reopens the contract dialog only when a contract number is displayed.
    ''' </summary>
    Private Sub AkdNoTx_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles AkdNoTx.LinkClicked
        If AkdNoTx.Text.Length > 0 Then
            AqdEgar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Saves the chosen row count in AppIni, then reloads the records inside a modal WaitForm. It
    ''' then shows the stored value in the label and moves to the last record.
    ''' </summary>
    Private Sub SetViowRows(cun As Integer)
        Try
            ' The setting is written before the reload runs.
            AppIni.WriteString(AtiToriRc(3870), AtiToriRc(4060), ToInt(cun, 0))
            Using ss As New WaitForm(AddressOf LoadWarsh)
                ss.ShowDialog(Me)
            End Using
            ViowRowLbl.Text = PrintValue(AtiToriRc(4060))
            FormBS.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The menu items map to the row counts 1, 5, 10, 25, 50 and 100 through SetViowRows.
    ''' </summary>
    Private Sub TSM1_Click(sender As Object, e As EventArgs) Handles TSM1.Click
        SetViowRows(1)
    End Sub

    Private Sub TSM5_Click(sender As Object, e As EventArgs) Handles TSM5.Click
        SetViowRows(5)
    End Sub

    Private Sub TSM10_Click(sender As Object, e As EventArgs) Handles TSM10.Click
        SetViowRows(10)
    End Sub

    Private Sub TSM25_Click(sender As Object, e As EventArgs) Handles TSM25.Click
        SetViowRows(25)
    End Sub

    Private Sub TSM50_Click(sender As Object, e As EventArgs) Handles TSM50.Click
        SetViowRows(50)
    End Sub

    Private Sub TSM100_Click(sender As Object, e As EventArgs) Handles TSM100.Click
        SetViowRows(100)
    End Sub


End Class
