' Handles the options form's printer-setup buttons, its file and folder pickers, and the header,
' footer and QR pictures that are saved to the database. Each printer button points the shared
' PagSetup dialog at a printer and an ini section name, then shows it. On OK it writes the
' margins, copies and paper choices to AppIni under that section. The picture helpers turn images
' to and from byte arrays, and InsertLink runs a caller-supplied SQL statement with the three
' images as parameters, using the current bound row's stored value for any picture that yields no
' bytes.
Imports System.IO
Imports System.Data.SqlClient

Partial Public Class OptionSys
    Inherits System.Windows.Forms.Form

    Private ReadOnly JUWKN6xb3m As SqlConnection
    Private UDEKAjLBUP As SqlCommand
    Private ReadOnly BBaKF6rmDB As FolderBrowserDialog
    ''' <summary>The mini-product print style, and its text when it is on.</summary>
    Private MiniProductStyl As Boolean
    Private Stl_PrintMiniPrjct As String = ""

    Private Sub PrintSandLb_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButPrinterSand.Click
        Try
            ' When the combo shows the language string for the default choice, the dialog gets the
            ' system default printer's name instead of that display text.
            If PrintSandCB.Text = LangStrShwDtls(989273) Then
                PagSetup.PrntNam_setup = DefaultPrinterName()
            Else
                PagSetup.PrntNam_setup = PrintSandCB.Text
            End If
            ' PrintrTyp also serves as the ini section name, so sandbox and report settings are
            ' kept apart under the same key names.
            PagSetup.PrintrTyp = LangStrShwDtls(989563)
            If PagSetup.ShowDialog() = DialogResult.OK Then
                ' Margins are saved with WriteString and everything else with WriteInteger; for
                ' each paper list, both the selected value and the selected index are stored.
                AppIni.WriteString(PagSetup.PrintrTyp, "Top", PagSetup.TopND.Value)
                AppIni.WriteString(PagSetup.PrintrTyp, "Left", PagSetup.LeftND.Value)
                AppIni.WriteString(PagSetup.PrintrTyp, "Right", PagSetup.ReghtND.Value)
                AppIni.WriteString(PagSetup.PrintrTyp, "Button", PagSetup.ButonND.Value)
                ' In VB, CInt of a Boolean gives -1 for True and 0 for False, so a checked box is
                ' stored as -1.
                AppIni.WriteInteger(PagSetup.PrintrTyp, "Center", CInt(PagSetup.HrozintlPag.Checked))
                AppIni.WriteInteger(PagSetup.PrintrTyp, "Copy", PagSetup.CopyAddND.Value)
                AppIni.WriteInteger(PagSetup.PrintrTyp, "PagSorc", ToInt(PagSetup.PaperSourc.SelectedValue, 0))
                AppIni.WriteInteger(PagSetup.PrintrTyp, "PagSiz", ToInt(PagSetup.PaperSizCB.SelectedValue, 0))
                AppIni.WriteInteger(PagSetup.PrintrTyp, "SelectPagSourc", ToInt(PagSetup.PaperSourc.SelectedIndex, 0))
                AppIni.WriteInteger(PagSetup.PrintrTyp, "SelectPagSize", ToInt(PagSetup.PaperSizCB.SelectedIndex, 0))
                AppIni.WriteInteger(PagSetup.PrintrTyp, "Default", CInt(PagSetup.PaperSizDeflt.Checked))
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub PrintReportLbl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButPrinterReports.Click
        Try
            If PrintReportCB.Text = LangStrShwDtls(989273) Then
                PagSetup.PrntNam_setup = DefaultPrinterName()
            Else
                PagSetup.PrntNam_setup = PrintReportCB.Text
            End If
            PagSetup.PrintrTyp = LangStrShwDtls(989029)
            ' GroupBox4 is disabled only for report printers. It is turned back on after the
            ' dialog closes because the sandbox button shows the same dialog without touching it.
            PagSetup.GroupBox4.Enabled = False
            If PagSetup.ShowDialog() = DialogResult.OK Then
                AppIni.WriteString(PagSetup.PrintrTyp, "Top", PagSetup.TopND.Value)
                AppIni.WriteString(PagSetup.PrintrTyp, "Left", PagSetup.LeftND.Value)
                AppIni.WriteString(PagSetup.PrintrTyp, "Right", PagSetup.ReghtND.Value)
                AppIni.WriteString(PagSetup.PrintrTyp, "Button", PagSetup.ButonND.Value)
                AppIni.WriteInteger(PagSetup.PrintrTyp, "Center", CInt(PagSetup.HrozintlPag.Checked))
                AppIni.WriteInteger(PagSetup.PrintrTyp, "Copy", PagSetup.CopyAddND.Value)
                AppIni.WriteInteger(PagSetup.PrintrTyp, "PagSorc", ToInt(PagSetup.PaperSourc.SelectedValue, 0))
                AppIni.WriteInteger(PagSetup.PrintrTyp, "PagSiz", ToInt(PagSetup.PaperSizCB.SelectedValue, 0))
                AppIni.WriteInteger(PagSetup.PrintrTyp, "SelectPagSourc", ToInt(PagSetup.PaperSourc.SelectedIndex, 0))
                AppIni.WriteInteger(PagSetup.PrintrTyp, "SelectPagSize", ToInt(PagSetup.PaperSizCB.SelectedIndex, 0))
                AppIni.WriteInteger(PagSetup.PrintrTyp, "Default", CInt(PagSetup.PaperSizDeflt.Checked))
            End If
            PagSetup.GroupBox4.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Keeps the two radio buttons opposite: checking HigryRB clears RadioButton2, and unchecking
    ''' it sets RadioButton2.
    ''' </summary>
    Private Sub HigryRB_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles HigryRB.CheckedChanged
        If HigryRB.Checked = True Then
            RadioButton2.Checked = False
        Else
            RadioButton2.Checked = True
        End If
    End Sub
    Private Sub BrosCopy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BrosCopy.Click
        ' A new dialog is created on each click, so the last chosen folder is not remembered
        ' between clicks.
        Dim Fbd As New FolderBrowserDialog()
        If Fbd.ShowDialog() = DialogResult.OK Then
            PatchBukbTx.Text = Fbd.SelectedPath
        End If
    End Sub
    Private Sub BrosSound_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BrosSound.Click
        Dim OFD As New OpenFileDialog() With {
        .Filter = LangStrShwDtls(989129),
        .FilterIndex = 0,
        .Title = LangStrShwDtls(989191)
    }

        If OFD.ShowDialog() = DialogResult.OK Then
            PatchSound.Text = OFD.FileName
        End If
    End Sub

    Private Sub aq_rasm_bar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uplod_footer.Click
        Try
            ODG.Filter = LangStrShwDtls(989003)
            ODG.Title = LangStrShwDtls(989212)
            If ODG.ShowDialog() = DialogResult.OK Then
                ' The old image is disposed before the new one loads. Image.FromFile keeps its
                ' file locked while the image is alive, so disposing also releases that file.
                If footer_img.Image IsNot Nothing Then
                    footer_img.Image.Dispose()
                    footer_img.Image = Nothing
                End If
                footer_img.Image = Drawing.Image.FromFile(ODG.FileName)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub delet_foter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles delet_footer.Click
        ' Clearing the picture makes ImageToByteArray return Nothing for it, so InsertLink then
        ' uses the footer value already held in the current row.
        footer_img.Image = Nothing
    End Sub
    ' Function to convert byte array to image
    Function ByteArrayToImage(ByVal byteArray As Object) As Drawing.Image
        Try
            Dim imageData As Byte() = CType(byteArray, Byte())
            Using ms As New MemoryStream(imageData)
                Return Drawing.Image.FromStream(ms)
            End Using
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' A conversion failure, including an empty picture box, returns Nothing; InsertLink relies on
    ''' that Nothing to choose the stored value instead.
    ''' </summary>
    Function ImageToByteArray(ByVal img As Drawing.Image) As Byte()
        Try
            Dim converter As New ImageConverter()
            Dim ba As Byte() = CType(converter.ConvertTo(img, GetType(Byte())), Byte())
            Return ba
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Private Function PrintMiniProductStyl() As String
        ' With the flag off, the text is built from language strings around two values from the
        ' Name ini section: the first is decrypted, and the second has a language-string default.
        ' With the flag on, a marker substring is removed from the stored style text.
        If MiniProductStyl = False Then
            Return LangStrShwDtls(989829) & Decrypt(AppIni.GetString("Name", LangStrShwDtls(989857), ""), "") & LangStrShwDtls(989881) & AppIni.GetString("Name", LangStrShwDtls(989905), LangStrShwDtls(990007)) & LangStrShwDtls(989867)
        Else
            Return Replace(Stl_PrintMiniPrjct, LangStrShwDtls(989885), "")
        End If
    End Function

    Private Function InsertLink(ByVal q As String) As String
        Dim done As String = ""
        Try
            ' Opens Conn, not the read-only connection field declared above. The Finally block
            ' closes it on every path, including when Open or the command fails.
            Conn.Open()
            UDEKAjLBUP = New SqlClient.SqlCommand(q, Conn)
            UDEKAjLBUP.Prepare()
            ' Each If(a, b) takes the picture box's bytes when ImageToByteArray returns something.
            ' Otherwise it takes the value in the current bound row, so an empty picture keeps
            ' what was stored.
            Dim PrmCol() As SqlClient.SqlParameter = {New SqlClient.SqlParameter(LangStrShwDtls(989917), If(ImageToByteArray(header_img.Image), IddB1BindingSource.Current(LangStrShwDtls(105492)))),
                                                      New SqlClient.SqlParameter(LangStrShwDtls(989937), If(ImageToByteArray(footer_img.Image), IddB1BindingSource.Current(LangStrShwDtls(105504)))),
                                                      New SqlClient.SqlParameter(LangStrShwDtls(989967), If(ImageToByteArray(QR_Img.Image), IddB1BindingSource.Current(LangStrShwDtls(106232))))}

            UDEKAjLBUP.Parameters.AddRange(PrmCol)
            ' The result is the success string only when exactly one row is affected. Zero or
            ' several rows leave the empty string, and an exception returns its message, so
            ' callers must compare the returned text.
            If (UDEKAjLBUP.ExecuteNonQuery = 1) Then done = LangStrShwDtls(990047)
        Catch ex As Exception
            done = ex.Message
        Finally
            Conn.Close()
        End Try
        Return done
    End Function

    Private Sub file_zip_Click(sender As Object, e As EventArgs) Handles bros_album.Click
        Try
            If FBD.ShowDialog() = DialogResult.OK Then
                path_album.Text = FBD.SelectedPath
            End If
            ' The folder check runs even when the dialog is cancelled, so a path already in the
            ' box is created if it is missing. An empty box makes CreateDirectory throw, and the
            ' catch reports that.
            If Not Directory.Exists(path_album.Text) Then
                Directory.CreateDirectory(path_album.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

End Class
