Option Explicit On
Option Infer Off

Imports KZ1Vm1fChfdj8egJV0

Partial Public Class OptionSys
    Inherits System.Windows.Forms.Form

    Private ReadOnly skVK1bCcXL As System.Windows.Forms.OpenFileDialog

    Private Sub OptionSys_Load(sender As Object, e As EventArgs)
        Try
            If Not fpIIJTjADdb.Contains("98") Then
                Me.Close()
            End If
            ' Old rows are cleared first so that Fill does not append to rows from an earlier
            ' load.
            uRFabLZUbe3().Company.Rows.Clear()
            Dl6aypaPfqK().SelectCommand.Connection = QFJIJGnBoBR
            Dl6aypaPfqK().SelectCommand.CommandText = "SELECT * FROM " & ByEIJ2G4YE5
            ' Clearing the name stops the dialog from opening with the last chosen file.
            skVK1bCcXL.FileName = ""
            Dl6aypaPfqK().Fill(uRFabLZUbe3().Company)
            ' GetInteger returns a number, and any nonzero value turns the box on. With a default
            ' of 0, a missing key leaves the box unchecked.
            AkodRolerCB.Checked = aP4IJMm0OkN.GetInteger("Opt", "Agd_Add", 0)
            SandRolerCB.Checked = aP4IJMm0OkN.GetInteger("Mng_Add", "Agd_Add", 0)
            CodD.Text = t3vI7QnHNvy
            NumM.Value = zEZI75Gfh4N
            SecWaTx.Value = DqqI77T2uZH
            Currency1.Text = eoSIJYP6kRT
            Currency2.Text = na4IJqs52mA

            MySubCb.Checked = LeCIJeYoXyP
            AkodEndCB.Checked = aP4IJMm0OkN.GetInteger("ElecSys", "Akap_End", 0)
            AkodEndInt.Value = S22I7k9JFWL
            DofatCB.Checked = aP4IJMm0OkN.GetInteger("ElecSys", "Rkab_End", 0)
            DofatInt.Value = YqxI7v1txvR
            DataComCB.Checked = aP4IJMm0OkN.GetInteger("ElecSys", "Data_FullCom", 0)
            MalkSandCB.Checked = aP4IJMm0OkN.GetInteger("ElecSys", "Mlk_Sand", 0)
            HigryRB.Checked = gFSI7FULrNw
            DatFormatCB.Text = aP4IJMm0OkN.GetString("ElecSys", "Data_Format", UnHIJ0oCD5G)
            BuckpCB.Checked = aP4IJMm0OkN.GetInteger("ElecSys", "Buckp", 0)
            PirodCopy.Value = aP4IJMm0OkN.GetInteger("ElecSys", "Prt", 1)
            PatchBukbTx.Text = aP4IJMm0OkN.GetString("PathSubs", "SubDir", "")
            path_album.Text = aP4IJMm0OkN.GetString("Path", "AlbumPath", My.Application.Info.DirectoryPath & "\Album\")
            SoundCB.Checked = aP4IJMm0OkN.GetInteger("ElecSys", "PlySound", 0)
            PatchSound.Text = aP4IJMm0OkN.GetString("ElecSys", "Sound", "")
            AskClose.Checked = aP4IJMm0OkN.GetInteger("ElecSys", "ExitAsk", 0)
            Response_no.Checked = aP4IJMm0OkN.GetInteger("ElecSys", "ResndSnd", 0)
            UpdateAppCB.Checked = aP4IJMm0OkN.GetInteger("ElecSys", "CekUpdate", 1)
            EsalTitlTx.Text = aP4IJMm0OkN.GetString("Mng_Add", "Esl_Title", "")
            EsalNoteTx.Text = aP4IJMm0OkN.GetString("Mng_Add", "Esl_Note", "")

            TaxTx.Value = QOmIT2SrgwF(WsFI7Auq0Ld)
            ' A default of 10 is nonzero, so a missing key shows the box checked.
            Comssion.Checked = aP4IJMm0OkN.GetInteger("ElecSys", "Comssion", 10)
            QR_Sa.Checked = aP4IJMm0OkN.GetInteger("ElecSys", "QR_Sa", 1)
            CurCbox.SelectedIndex = aP4IJMm0OkN.GetInteger("ElecSys", "CurCbox", 0)

            ' The handler is attached only after the saved index is set, so loading the form does
            ' not run pyFYCu0ccA.
            AddHandler CurCbox.SelectedIndexChanged, AddressOf pyFYCu0ccA

            Dim source As Object = GetObject("Scripting.FileSystemObject")
            Dim list As Object = source.drives("Drives", 1)

            PrintAkodCB.Items.Clear()
            PrintSandCB.Items.Clear()
            PrintReportCB.Items.Clear()

            ' The blank first entry lets a combo mean "no printer chosen".
            PrintAkodCB.Items.Add("")
            PrintSandCB.Items.Add("")
            PrintReportCB.Items.Add("")

            Dim item As Object
            For Each item In list
                PrintAkodCB.Items.Add(item.Name)
                PrintSandCB.Items.Add(item.Name)
                PrintReportCB.Items.Add(item.Name)
            Next
            list = Nothing
            source = Nothing

            Dim s1 As String = aP4IJMm0OkN.GetString("Opt", "Name", "")
            Dim s2 As String = aP4IJMm0OkN.GetString("Mng_Add", "Name", "")
            Dim s3 As String = aP4IJMm0OkN.GetString("Path", "Name", "")
            ' An empty saved name leaves the combo blank, and ButPrinterAkod then uses
            ' mYWITHuJWw6() instead.
            If s1 = "" Then
                PrintAkodCB.Text = ""
            Else
                PrintAkodCB.Text = s1
            End If
            If s2 = "" Then
                PrintSandCB.Text = ""
            Else
                PrintSandCB.Text = s2
            End If
            If s3 = "" Then
                PrintReportCB.Text = ""
            Else
                PrintReportCB.Text = s3
            End If

            header_img.Image = OYbqF3K3j4(YIAayY7HJLq().Current("ImgHeader"))
            footer_img.Image = OYbqF3K3j4(YIAayY7HJLq().Current("ImgFooter"))
            QR_Img.Image = OYbqF3K3j4(YIAayY7HJLq().Current("ImgQR"))

        Catch ex As Exception
            ' Any failure in the Try block ends up here. It clears all three images, but fields
            ' already set above keep their loaded values.
            header_img.Image = Nothing
            footer_img.Image = Nothing
            QR_Img.Image = Nothing
        End Try

    End Sub

    Private Sub uplod_header_Click(sender As Object, e As EventArgs) Handles uplod_header.Click
        Try
            ' Only the .jpeg extension is listed, so files named .jpg do not appear.
            skVK1bCcXL.Filter = "Images (*.jpeg)|*.jpeg"
            skVK1bCcXL.Title = "Select Image"
            If skVK1bCcXL.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The old image is disposed before it is replaced so its GDI+ resources are
                ' released right away.
                If Not header_img.Image Is Nothing Then
                    header_img.Image.Dispose()
                    header_img.Image = Nothing
                End If
                ' Image.FromFile keeps the file locked for as long as the image lives.
                header_img.Image = Image.FromFile(skVK1bCcXL.FileName)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + vbInformation, MainAqar.Text)
        End Try

    End Sub

    Private Sub delet_header_Click(sender As Object, e As EventArgs) Handles delet_header.Click
        header_img.Image = Nothing
    End Sub

    Private Sub ButPrinterAkod_Click(sender As Object, e As EventArgs) Handles ButPrinterAkod.Click
        Try
            If PrintAkodCB.Text = "" Then
                PagSetup.PrntNam_setup = mYWITHuJWw6()
            Else
                PagSetup.PrntNam_setup = PrintAkodCB.Text
            End If
            ' The "Opt" section is shared with the Agd_Add and Name keys read in OptionSys_Load.
            PagSetup.PrintrTyp = "Opt"
            If PagSetup.ShowDialog = Windows.Forms.DialogResult.OK Then
                aP4IJMm0OkN.WriteString(PagSetup.PrintrTyp, "Top", PagSetup.TopND.Value)
                aP4IJMm0OkN.WriteString(PagSetup.PrintrTyp, "Left", PagSetup.LeftND.Value)
                aP4IJMm0OkN.WriteString(PagSetup.PrintrTyp, "Right", PagSetup.ReghtND.Value)
                aP4IJMm0OkN.WriteString(PagSetup.PrintrTyp, "Button", PagSetup.ButonND.Value)
                ' A checked box is stored as -1 (True converts to -1) and unchecked as 0. The form
                ' reads it back as nonzero = checked.
                aP4IJMm0OkN.WriteInteger(PagSetup.PrintrTyp, "Center", PagSetup.HrozintlPag.Checked)
                aP4IJMm0OkN.WriteInteger(PagSetup.PrintrTyp, "Copy", PagSetup.CopyAddND.Value)
                aP4IJMm0OkN.WriteInteger(PagSetup.PrintrTyp, "PagSorc", l0OITBmKRam(PagSetup.PaperSourc.SelectedValue, 0))
                aP4IJMm0OkN.WriteInteger(PagSetup.PrintrTyp, "PagSiz", l0OITBmKRam(PagSetup.PaperSizCB.SelectedValue, 0))
                aP4IJMm0OkN.WriteInteger(PagSetup.PrintrTyp, "SelectPagSourc", l0OITBmKRam(PagSetup.PaperSourc.SelectedIndex, 0))
                aP4IJMm0OkN.WriteInteger(PagSetup.PrintrTyp, "SelectPagSize", l0OITBmKRam(PagSetup.PaperSizCB.SelectedIndex, 0))
                aP4IJMm0OkN.WriteInteger(PagSetup.PrintrTyp, "Default", PagSetup.PaperSizDeflt.Checked)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + vbInformation, MainAqar.Text)
        End Try

    End Sub

End Class
