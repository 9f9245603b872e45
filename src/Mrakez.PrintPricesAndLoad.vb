Partial Public Class Mrakez
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ClasQry is used by BDelt_Click for both the blocking query and the delete statement. SqlStr
    ''' holds the statement it builds, and ReturnedStr holds RunDml's reply.
    ''' </summary>
    Private ReadOnly ClasQry As New ClssQyery
    Private SqlStr As String
    Private ReturnedStr As String

    ''' <summary>
    ''' Key presses are filtered by the name of the focused control. Two control names go to
    ''' DigitsOnly with an empty second argument, and eight others with one fixed string. A key in
    ''' any other control passes through unchanged.
    ''' </summary>
    Private Sub TxtClearFix(e As Object, n As KeyPressEventArgs) Handles Me.KeyPress
        On Error Resume Next
        Select Case ActiveControl.Name
            Case AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(183320), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(185900)
                DigitsOnly(n, "")

            Case AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(138378), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(138470), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(178774), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(178792), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(178812), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(178836), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(178858), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(183474)
                DigitsOnly(n, AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(134408))
        End Select

    End Sub
    ''' <summary>
    ''' A delete needs the confirmation message to close with OK. It is then blocked if IntFn
    ''' returns a positive number for the unit's ID. Only when that number is zero or less does the
    ''' delete statement run.
    ''' </summary>
    Private Sub BDelt_Click(e As Object, n As EventArgs) Handles BDelt.Click
        Try
            ' ReturnedStr is preset to the same string that RunDml must return for the row to be
            ' removed below.
            ReturnedStr = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146)
            ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(255468) & AqarNamATx.Text, False, True, My.Resources.MsgError, Color.Red)
            If DialogMsg.DialogResult = DialogResult.OK Then
                Dim i As Integer = ClasQry.IntFn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(255530) & AqarIDTx.Text, False)
                If i > 0 Then
                    Dim b As String = ""
                    If i > 0 Then
                        ' The blocking value is appended to the fixed text. For example, 3 gives
                        ' that text followed by 3, so the user sees the number that stopped the
                        ' delete.
                        b = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(255634) & i
                    End If
                    ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(255662) & b, False, False, My.Resources.MsgError, Color.Red)
                    Return
                Else
                    ' The statement embeds the raw unit ID twice. It then embeds, in order, the
                    ' work year, branch, numeric ID, current time, the form's Text, unit number,
                    ' name and rent price, each between fixed pieces.
                    SqlStr = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(185980) & AqarIDTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(255782) & AqarIDTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186156) & WorkYear & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130114) & BranchId & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130114) & ToInt(AqarIDTx.Text, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130120) & Now & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130128) & Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130128) & AqarNoTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(129074) & AqarNamATx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(129074) & EgarPricTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(180774)
                    ReturnedStr = ClasQry.RunDml(SqlStr, False)
                    ' Any reply other than the success string is shown as it is, and the row stays
                    ' in the binding source.
                    If ReturnedStr = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146) Then
                        MrakezBindingSource.RemoveCurrent()
                        ' Removing the last row leaves nothing to show, so a new entry is started
                        ' through BNew.
                        If MrakezBindingSource.Count = 0 Then
                            BNew.PerformClick()
                        End If
                        Return
                    End If
                    MsgBox(ReturnedStr, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)

                End If
            End If
        Catch ar As Exception
            MsgBox(ar.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BPrnt_Click(e As Object, n As EventArgs) Handles BPrnt.Click
        Try


            ' ItemID, TypID and MalkID are assigned before AlbumAll opens. ToInt turns blank or
            ' non-numeric ID text into 0.
            ItemID = ToInt(AqarIDTx.Text, 0)
            TypID = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2830)
            MalkID = ToInt(MalkIDTx.Text, 0)
            Dim v As New AlbumAll
            v.ShowDialog()
        Catch i As Exception
            MsgBox(i.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' On leaving the box the text is rewritten to two decimals, so 1500 becomes 1,500.00. Errors
    ''' are ignored.
    ''' </summary>
    Private Sub SomPricTx_Validated(e As Object, n As EventArgs) Handles SomPricTx.Validated
        On Error Resume Next
        SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)

    End Sub

    Private Sub MalkNew_Click(e As Object, n As EventArgs) Handles MalkNew.Click
        Try
            Dim Malk As New Malak
            Malk.ShowDialog()
        Catch a As Exception
            MsgBox(a.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Only while BSav is disabled, that is while browsing, is the text reformatted as it arrives.
    ''' While editing, typed text is kept as typed, and only the Validated handler formats it.
    ''' </summary>
    Private Sub SomPricTx_TextChanged(e As Object, n As EventArgs) Handles SomPricTx.TextChanged
        Try

            If BSav.Enabled = False Then
                SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
            End If
        Catch a As Exception
        End Try
    End Sub
    Private Sub BLoction_Click(e As Object, n As EventArgs) Handles BLoction.Click
        ' BLoction passes only the location box. BLoction1 passes the address box together with
        ' both the country and city lists.
        SelectMapLocation(LoctionTx)
    End Sub
    Private Sub BLoction1_Click(e As Object, n As EventArgs) Handles BLoction1.Click
        OpenMap(AdresATx, CityCb, CountryCb)
    End Sub
    ''' <summary>
    ''' Choosing the entry whose value is -1 opens the Countries form modally. The countries table
    ''' is then reloaded, and the country at that form's binding position is selected. In every case
    ''' the city list is then filtered to the selected country.
    ''' </summary>
    Private Sub CountryCb_SelectionChangeCommitted(e As Object, n As EventArgs) Handles CountryCb.SelectionChangeCommitted
        Try
            Dim co As New Countries
            If CountryCb.SelectedValue = -1 Then
                co.ShowDialog()
                ' Clearing first keeps Fill from appending a second copy of every country already
                ' loaded.
                AqarElecDataSet.Countries.Rows.Clear()
                OleDbDataAdapter2.Fill(AqarElecDataSet.Countries)
                CountryCb.SelectedValue = co.LstBx(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(9600), co.FormBS.Position).Value
            End If
            Mrakez_CityBindingSource.Filter = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(179192) & CountryCb.SelectedValue & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(181456)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' This follows the country handler. Value -1 opens Cities pre-filtered to the selected
    ''' country, then reloads the cities table and selects the city at that form's position. Errors
    ''' here are dropped without a message.
    ''' </summary>
    Private Sub CityCb_SelectionChangeCommitted(e As Object, n As EventArgs) Handles CityCb.SelectionChangeCommitted
        Try
            Dim Cit As New Cities
            If CityCb.SelectedValue = -1 Then
                Cit.FormBS.Filter = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(181492) & CountryCb.SelectedValue
                Cit.ShowDialog()
                AqarElecDataSet.Cities.Rows.Clear()

                OleDbDataAdapter3.Fill(AqarElecDataSet.Cities)
                CityCb.SelectedValue = Cit.LstBx(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(9600), Cit.FormBS.Position).Value
            End If


        Catch ex As Exception
        End Try
    End Sub
    Private Sub ShowCustomers(e As Object, n As EventArgs)
        ' Customers opens modally and is disposed after it closes. The method has no Handles
        ' clause.
        Dim Cust As New Customers
        Cust.ShowDialog()
        Cust.Dispose()
    End Sub


    ''' <summary>
    ''' The price, net and VAT boxes react to each other. While browsing, a price change reformats
    ''' the price and sets net to price minus VAT, so 1150 and 150 give 1,000.00. While editing,
    ''' this handler changes nothing.
    ''' </summary>
    Private Sub EgarPricTx_TextChanged(e As Object, n As EventArgs) Handles EgarPricTx.TextChanged
        Try
            If BSav.Enabled = False Then
                EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarPricTx.Text) - ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The Validated handlers format on leave, which covers editing mode, where the TextChanged
    ''' handlers leave the price text as typed.
    ''' </summary>
    Private Sub EgarPricTx_Validated(e As Object, n As EventArgs) Handles EgarPricTx.Validated
        On Error Resume Next
        EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
    End Sub

    ''' <summary>
    ''' While editing, net drives the other two boxes. VAT is net times VatPercent/100, and price is
    ''' net plus VAT. With VatPercent 15 and net 1000, VAT becomes 150.00 and price 1,150.00.
    ''' </summary>
    Private Sub EgarNoTaxTx_TextChanged(e As Object, n As EventArgs) Handles EgarNoTaxTx.TextChanged
        Try
            If BSav.Enabled = False Then
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
            Else
                ' Setting VatTaxTx here raises its TextChanged handler, which in editing mode sets
                ' the price to net plus VAT, the same value as the next line.
                VatTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text * (VatPercent / 100)), 2)
                EgarPricTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub EgarNoTaxTx_Validated(e As Object, n As EventArgs) Handles EgarNoTaxTx.Validated
        On Error Resume Next
        EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
    End Sub

    ''' <summary>
    ''' While editing, a VAT change recomputes only the price, as net plus VAT, and leaves net
    ''' alone. Net 1000 with a typed VAT of 100 gives a price of 1,100.00, even when that differs
    ''' from VatPercent.
    ''' </summary>
    Private Sub VatTaxTx_TextChanged(e As Object, n As EventArgs) Handles VatTaxTx.TextChanged
        Try
            If BSav.Enabled = False Then
                VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
            Else
                EgarPricTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub VatTaxTx_Validated(e As Object, n As EventArgs) Handles VatTaxTx.Validated
        On Error Resume Next
        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
    End Sub

    ''' <summary>
    ''' Captions for AqdEgar and MoagrahCB are chosen from AqarStatCB's text and the flag. Each of
    ''' three status values has one pair for True and one for False. The flag alone sets RaqmTx and
    ''' MoagrahCB's colour: pale green for True, light coral for False. A status matching no case
    ''' leaves both locals Nothing, so both captions become empty.
    ''' </summary>
    Private Sub SetAqdStat(e As Boolean)

        On Error Resume Next
        Dim LBtext As String, bBText As String
        Select Case AqarStatCB.Text
            Case AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(183522)
                If e = True Then
                    LBtext = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186606)
                    bBText = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186632)
                Else
                    LBtext = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186644)
                    bBText = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186658)
                End If

            Case AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(183540)
                If e = True Then
                    LBtext = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186678)
                    bBText = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186700)
                Else
                    LBtext = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(176898)
                    bBText = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186712)
                End If
            Case AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(183554)
                If e = True Then
                    LBtext = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186732)
                    bBText = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186758)
                Else
                    LBtext = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186774)
                    bBText = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186790)
                End If

        End Select

        AqdEgar.Text = LBtext
        MoagrahCB.Text = bBText

        ' This runs after the Select Case, so colour and RaqmTx follow the flag even for an
        ' unmatched status.
        If e = True Then
            RaqmTx.Text = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(183670)
            MoagrahCB.BackColor = Color.PaleGreen
        Else
            RaqmTx.Text = ""
            MoagrahCB.BackColor = Color.LightCoral

        End If
    End Sub
End Class
