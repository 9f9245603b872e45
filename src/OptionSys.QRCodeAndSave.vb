' Builds a QR code image from the company-name and QR text boxes whenever either one changes. It
' also saves the option form: control values are copied into shared module-level settings, then
' written through AppIni and the registry, with SaveCompanyData run behind a WaitForm in between.
' The form closes only if MsgError still holds "No Error" at the end. While the form is open,
' Enter moves focus for every control but one, and two controls set their tooltips when hovered or
' clicked.
Partial Public Class OptionSys
    Inherits System.Windows.Forms.Form

    'Declare a String variable to hold the error message.
    Dim MsgError As String

#Region "QR Code"
    ''' <summary>
    ''' Shared by both text boxes, so the image is rebuilt from both current values on every
    ''' keystroke in either one.
    ''' </summary>
    Private Sub createQRCode(e As Object, n As EventArgs) Handles ComNamATx.TextChanged, QR_Tx.TextChanged
        Try


            Dim qrtext As String = ""
            Dim comtext As String = ""
            Dim qr2text As String = ""

            ' With both boxes filled, each label and its trimmed text go on separate lines. For
            ' "Acme" and "123" the result is ComNamAlb.Text & "Acme", CRLF, QR_lb.Text & "123".
            ' With only one filled, that part alone is used with no line break, and with both
            ' blank qrtext stays empty.
            If Trim(ComNamATx.Text).Length > 0 And Trim(QR_Tx.Text).Length > 0 Then
                qrtext = ComNamAlb.Text & Trim(ComNamATx.Text) & vbCrLf & QR_lb.Text & Trim(QR_Tx.Text)
            Else
                If Trim(ComNamATx.Text).Length > 0 Then
                    comtext = ComNamAlb.Text & Trim(ComNamATx.Text)
                End If

                If Trim(QR_Tx.Text).Length > 0 Then
                    qr2text = QR_lb.Text & Trim(QR_Tx.Text)
                End If
                qrtext = comtext & qr2text
            End If


            ' The old bitmap is kept until the PictureBox holds its replacement, so the control
            ' never draws an image that has already been disposed.
            Dim oldImage As Image = QR_Img.Image
            If Trim(qrtext).Length > 0 Then
                Dim qrGenerator As New QRCoder.QRCodeGenerator()
                ' Error correction level Q is used. GetGraphic(20) draws each QR module as 20
                ' pixels.
                Dim qrCodeData As QRCoder.QRCodeData = qrGenerator.CreateQrCode(qrtext, QRCoder.QRCodeGenerator.ECCLevel.Q)
                Dim qrcode As QRCoder.QRCode = New QRCoder.QRCode(qrCodeData)
                Dim qrImage As Bitmap = qrcode.GetGraphic(20)
                QR_Img.Image = qrImage
            Else
                QR_Img.Image = Nothing
            End If
            If oldImage IsNot Nothing Then oldImage.Dispose()

        Catch ex As Exception
            ' Any failure here is reported in an information box titled with MainAqar.Text, and
            ' the handler returns without rethrowing.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

#End Region


#Region "Save Settings"
    Private Sub ButSavClos_Click(e As Object, n As EventArgs) Handles ButSavClos.Click

        MsgError = "No Error"
        ' DialogResult is set to OK before any setting is copied or written.
        Me.DialogResult = DialogResult.OK

        ' هنا تم وضع التحويل للقيم المطلوبة ضبطها لتمريرها الى المودول العام لكي لا يؤثر على الاداء
        CompCode = CodD.Text
        Module2.Ramz = Convert.ToInt32(NumM.Value)
        SandPrice = Convert.ToDouble(SecWaTx.Value)
        VatPercent = Convert.ToDouble(TaxTx.Value)
        DofatDays = Convert.ToInt32(DofatInt.Value)
        AkodDays = Convert.ToInt32(AkodEndInt.Value)
        ' select currency 1 as letter or sympol
        Module2.Currency1 = Currency1.Text
        ' select currency 2 as letter or sympol
        Module2.Currency2 = Currency2.Text
        ' this for print akod or sand
        SubPrint = CInt(MySubCb.Checked)

        'Print Akod
        If PrintAkodCB.Text <> Ln(212006) Then
            ' When the combo shows the Ln(212006) text, an empty string is stored instead of that
            ' text. The same rule applies to the sand and report printers below.
            AppIni.WriteString(Ln(211080), Ln(212046), PrintAkodCB.Text)
        Else
            AppIni.WriteString(Ln(211080), Ln(212046), "")
        End If
        'print Sand
        If PrintSandCB.Text <> Ln(212006) Then
            AppIni.WriteString(Ln(211126), Ln(212046), PrintSandCB.Text)
        Else
            AppIni.WriteString(Ln(211126), Ln(212046), "")
        End If
        'print report
        If PrintReportCB.Text <> Ln(212006) Then
            AppIni.WriteString(Ln(141010), Ln(212046), PrintReportCB.Text)
        Else
            AppIni.WriteString(Ln(141010), Ln(212046), "")
        End If

        'print roler for akod and sand: Akod conisl Sand Conisl
        AppIni.WriteBoolean(Ln(211080), Ln(211106), AkodRolerCB.Checked)
        AppIni.WriteBoolean(Ln(211126), Ln(211152), SandRolerCB.Checked)

        'save the currencies
        AppIni.WriteString(Ln(141166), Ln(208288), Module2.Currency2)
        AppIni.WriteString(Ln(141166), Ln(208380), Module2.Currency1)

        'this settings for style print
        AppIni.WriteInteger(Ln(141166), Ln(212920), SubPrint)
        ' SubPrint was filled with CInt of a Boolean, so the value written just above is -1 when
        ' MySubCb is checked and 0 when it is not.
        AppIni.WriteBoolean(Ln(141166), Ln(211172), AkodEndCB.Checked)
        AppIni.WriteInteger(Ln(141166), Ln(212940), AkodDays)
        AppIni.WriteBoolean(Ln(141166), Ln(211200), DofatCB.Checked)
        AppIni.WriteInteger(Ln(141166), Ln(207488), DofatDays)
        'this show data comiso when print sand
        AppIni.WriteBoolean(Ln(141166), Ln(211224), DataComCB.Checked)
        AppIni.WriteBoolean(Ln(141166), Ln(211250), MalkSandCB.Checked)
        ' The key name has LangNo appended, so each language keeps its own value. The tax value
        ' written below uses the same scheme.
        AppIni.WriteBoolean(Ln(141166), Ln(212958) & CStr(LangNo), HigryRB.Checked)
        AppIni.WriteString(Ln(141166), Ln(211278), DatFormatCB.Text)
        AppIni.WriteBoolean(Ln(141166), Ln(211302), BuckpCB.Checked)
        AppIni.WriteString(Ln(141166), Ln(208788), CStr(PirodCopy.Value))
        AppIni.WriteString(Ln(211324), Ln(197562), PatchBukbTx.Text)

        'these settings for save in sand table
        AppIni.WriteString(Ln(141166), Ln(207706) & CStr(LangNo), CStr(TaxTx.Value))
        AppIni.WriteBoolean(Ln(141166), Ln(211368), SoundCB.Checked)
        AppIni.WriteString(Ln(141166), Ln(208042), PatchSound.Text)
        AppIni.WriteBoolean(Ln(141166), Ln(141198), AskClose.Checked)

        AppIni.WriteBoolean(Ln(141166), Ln(211392), Response_no.Checked)
        AppIni.WriteBoolean(Ln(141166), Ln(211416), UpdateAppCB.Checked)


        'this settings for sand note and title
        AppIni.WriteString(Ln(211126), Ln(211438), EsalTitlTx.Text)
        'add album
        AlbumPath = path_album.Text
        ' AlbumPath is updated in shared state first and then persisted, so later code sees the
        ' new folder without reloading the file.
        AppIni.WriteString(Ln(2502), Ln(211344), AlbumPath)

        AppIni.WriteString(Ln(211126), Ln(211484), EsalNoteTx.Text)
        AppIni.WriteBoolean(Ln(141166), Ln(208140), Comssion.Checked)
        ' CStr follows the current culture, so the decimal separator written here depends on the
        ' machine's regional settings.
        AppIni.WriteString(Ln(212980), Ln(213000), CStr(SandPrice))
        AppIni.WriteString(Ln(141166), Ln(195118), CompCode)
        AppIni.WriteInteger(Ln(141166), Ln(195140), Module2.Ramz)
        AppIni.WriteBoolean(Ln(141166), Ln(206852), QR_Sa.Checked)
        ' SelectedIndex is written as is, which gives -1 when no currency is selected.
        AppIni.WriteInteger(Ln(141166), Ln(208714), CurCbox.SelectedIndex)

        'Save data changed by user
        Using myLoadForm = New WaitForm(AddressOf SaveCompanyData)
            ' ShowDialog blocks this handler until the WaitForm, given SaveCompanyData as a
            ' delegate, closes. The registry writes below therefore run only afterwards.
            myLoadForm.ShowDialog(Me)
        End Using

        Dim nsetdatef As String = Ln(191364)
        Dim nsetdatem As String = Ln(213014)

        ' Both date values default to one pair of keys and switch to the other pair when HigryRB
        ' is unchecked.
        If HigryRB.Checked = False Then
            nsetdatef = Ln(128898)
            nsetdatem = Ln(213028)
        End If

        My.Computer.Registry.SetValue(Ln(213050), Ln(213144), Ln(210752))
        My.Computer.Registry.SetValue(Ln(213050), Ln(213164), nsetdatef)
        My.Computer.Registry.SetValue(Ln(213194), Ln(213302), nsetdatem)
        My.Computer.Registry.SetValue(Ln(213050), Ln(213322), DatFormatCB.Text)
        ' The shared DateFmt is updated to match the format just written to the registry.
        DateFmt = DatFormatCB.Text
        If MsgError <> "No Error" Then
            MsgBox(MsgError, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        Else
            Me.Close()
        End If

    End Sub
#End Region


#Region "Tab Key To Change Focus"

    Private Sub EnterAsTab_KeyDown(e As Object, n As KeyEventArgs) Handles Me.KeyDown
        ' Errors are ignored here, including the case where ActiveControl is Nothing.
        On Error Resume Next
        Select Case n.KeyCode
            Case Keys.Enter
                ' Enter is swallowed and replaced by sending the Ln(132770) keys, except on the
                ' control whose Name equals Ln(207284), which keeps its normal Enter.
                If Me.ActiveControl.Name <> Ln(207284) Then
                    n.SuppressKeyPress = True
                    SendKeys.Send(Ln(132770))
                End If
        End Select
    End Sub

    Private Sub CodD_MouseHover(e As Object, n As EventArgs) Handles CodD.MouseHover
        On Error Resume Next
        ' The tooltip is registered on hover, so it takes effect from the first hover onward.
        Me.ToolTip1.SetToolTip(CodD, Ln(210752))
    End Sub

    Private Sub NumM_MouseUp(e As Object, n As MouseEventArgs) Handles NumM.MouseUp
        On Error Resume Next
        ' The NumM tooltip is registered only after a mouse button is released over that control.
        Me.ToolTip1.SetToolTip(NumM, Ln(213346))
    End Sub

#End Region

    Private Sub EmptyHandler1(e As Object, n As EventArgs)

    End Sub

    Private Sub EmptyHandler2(e As Object, n As EventArgs)

    End Sub
End Class
