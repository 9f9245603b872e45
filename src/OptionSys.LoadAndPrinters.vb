' Sets up an options form: on load it copies saved settings from the AppIni store and from shared
' values into the form's controls, fills three printer pickers with the installed printers, and
' shows stored header, footer and QR images. Other handlers let the user replace or clear the
' header image, or open PagSetup for the printer chosen in PrintAkodCB. PagSetup is driven through
' its public members: the printer name and the INI section are set before ShowDialog, and its
' control values are read back afterwards and written under that same section.
Option Explicit On
Option Infer Off


Partial Public Class OptionSys
    Inherits System.Windows.Forms.Form

    Private ReadOnly skVK1bCcXL As System.Windows.Forms.OpenFileDialog

    Private Sub OptionSys_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every step sits in one Try, so an exception at any point skips the rest of the loading
        ' and only blanks the three images in the Catch.
        Try
            Me.KeyPreview = True
            If Not SettForm.SignAqar.Contains("98") Then
                Me.Close()
            End If
            ' Clearing the rows first means Fill leaves only the rows of this query in the Company
            ' table.
            ZenmeRixDataSet.Company.Rows.Clear()
            OleDbDataAdapter1.SelectCommand.Connection = Module2.Conn
            ' The table name is whatever WorkYear holds, joined straight into the SQL text.
            OleDbDataAdapter1.SelectCommand.CommandText = "SELECT * FROM " & WorkYear
            ODG.FileName = ""
            OleDbDataAdapter1.Fill(ZenmeRixDataSet.Company)
            ' An integer assigned to Checked follows VB conversion: a stored 0 unchecks the box
            ' and any other value, such as 1, checks it.
            AkodRolerCB.Checked = AppIni.GetInteger("Opt", "Agd_Add", 0)
            ' This key is read from the "Mng_Add" section, while the one above comes from "Opt".
            SandRolerCB.Checked = AppIni.GetInteger("Mng_Add", "Agd_Add", 0)
            CodD.Text = CompCode
            NumM.Value = Module2.Ramz
            SecWaTx.Value = SandPrice
            Currency1.Text = Module2.Currency1
            Currency2.Text = Module2.Currency2

            MySubCb.Checked = SubPrint
            AkodEndCB.Checked = AppIni.GetInteger("ElecSys", "Akap_End", 0)
            AkodEndInt.Value = AkodDays
            DofatCB.Checked = AppIni.GetInteger("ElecSys", "Rkab_End", 0)
            DofatInt.Value = DofatDays
            DataComCB.Checked = AppIni.GetInteger("ElecSys", "Data_FullCom", 0)
            MalkSandCB.Checked = AppIni.GetInteger("ElecSys", "Mlk_Sand", 0)
            HigryRB.Checked = HijriDates
            DatFormatCB.Text = AppIni.GetString("ElecSys", "Data_Format", DateFmt)
            BuckpCB.Checked = AppIni.GetInteger("ElecSys", "Buckp", 0)
            PirodCopy.Value = AppIni.GetInteger("ElecSys", "Prt", 1)
            PatchBukbTx.Text = AppIni.GetString("PathSubs", "SubDir", "")
            path_album.Text = AppIni.GetString("Path", "AlbumPath", My.Application.Info.DirectoryPath & "\Album\")
            SoundCB.Checked = AppIni.GetInteger("ElecSys", "PlySound", 0)
            PatchSound.Text = AppIni.GetString("ElecSys", "Sound", "")
            AskClose.Checked = AppIni.GetInteger("ElecSys", "ExitAsk", 0)
            Response_no.Checked = AppIni.GetInteger("ElecSys", "ResndSnd", 0)
            UpdateAppCB.Checked = AppIni.GetInteger("ElecSys", "CekUpdate", 1)
            EsalTitlTx.Text = AppIni.GetString("Mng_Add", "Esl_Title", "")
            EsalNoteTx.Text = AppIni.GetString("Mng_Add", "Esl_Note", "")

            TaxTx.Value = ToDbl(VatPercent)
            Comssion.Checked = AppIni.GetInteger("ElecSys", "Comssion", 10)
            QR_Sa.Checked = AppIni.GetInteger("ElecSys", "QR_Sa", 1)
            CurCbox.SelectedIndex = AppIni.GetInteger("ElecSys", "CurCbox", 0)

            ' The handler is attached only after the saved index is set, so loading the form does
            ' not run CmbClick.
            AddHandler CurCbox.SelectedIndexChanged, AddressOf CmbClick

            ' InstalledPrinters yields the name of each printer installed on the machine.
            Dim list As Object = System.Drawing.Printing.PrinterSettings.InstalledPrinters

            PrintAkodCB.Items.Clear()
            PrintSandCB.Items.Clear()
            PrintReportCB.Items.Clear()

            ' Each combo starts with a blank entry, so the user can choose no named printer.
            PrintAkodCB.Items.Add("")
            PrintSandCB.Items.Add("")
            PrintReportCB.Items.Add("")

            Dim item As Object
            ' The same names go into all three combos, so their lists always match.
            For Each item In list
                PrintAkodCB.Items.Add(item)
                PrintSandCB.Items.Add(item)
                PrintReportCB.Items.Add(item)
            Next
            list = Nothing

            Dim s1 As String = AppIni.GetString("Opt", "Name", "")
            Dim s2 As String = AppIni.GetString("Mng_Add", "Name", "")
            Dim s3 As String = AppIni.GetString("Path", "Name", "")
            ' An empty saved name leaves the combo blank, and ButPrinterAkod then uses
            ' DefaultPrinterName() instead.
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

            ' Each image comes from a column of the binding source's current row; if any of these
            ' reads throws, the Catch clears all three images.
            header_img.Image = ByteArrayToImage(IddB1BindingSource.Current("ImgHeader"))
            footer_img.Image = ByteArrayToImage(IddB1BindingSource.Current("ImgFooter"))
            QR_Img.Image = ByteArrayToImage(IddB1BindingSource.Current("ImgQR"))

        Catch ex As Exception
            header_img.Image = Nothing
            footer_img.Image = Nothing
            QR_Img.Image = Nothing
        End Try

    End Sub

    Private Sub uplod_header_Click(sender As Object, e As EventArgs) Handles uplod_header.Click
        Try
            ' Only files with the .jpeg extension are listed in the dialog.
            ODG.Filter = "Images (*.jpeg)|*.jpeg"
            ODG.Title = "Select Image"
            If ODG.ShowDialog = Windows.Forms.DialogResult.OK Then
                If Not header_img.Image Is Nothing Then
                    ' The old image is disposed before it is replaced, which frees its resources;
                    ' Image.FromFile keeps its file open for as long as the image lives.
                    header_img.Image.Dispose()
                    header_img.Image = Nothing
                End If
                header_img.Image = Image.FromFile(ODG.FileName)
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
                PagSetup.PrntNam_setup = DefaultPrinterName()
            Else
                PagSetup.PrntNam_setup = PrintAkodCB.Text
            End If
            ' "Opt" is the same section that holds this combo's saved printer name, so the page
            ' settings are saved beside it.
            PagSetup.PrintrTyp = "Opt"
            If PagSetup.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The four margins are written as strings, and the flags and indexes below are
                ' written as integers.
                AppIni.WriteString(PagSetup.PrintrTyp, "Top", PagSetup.TopND.Value)
                AppIni.WriteString(PagSetup.PrintrTyp, "Left", PagSetup.LeftND.Value)
                AppIni.WriteString(PagSetup.PrintrTyp, "Right", PagSetup.ReghtND.Value)
                AppIni.WriteString(PagSetup.PrintrTyp, "Button", PagSetup.ButonND.Value)
                AppIni.WriteInteger(PagSetup.PrintrTyp, "Center", PagSetup.HrozintlPag.Checked)
                AppIni.WriteInteger(PagSetup.PrintrTyp, "Copy", PagSetup.CopyAddND.Value)
                ' ToInt is given 0 as its fallback, used for an unset paper source or size.
                AppIni.WriteInteger(PagSetup.PrintrTyp, "PagSorc", ToInt(PagSetup.PaperSourc.SelectedValue, 0))
                AppIni.WriteInteger(PagSetup.PrintrTyp, "PagSiz", ToInt(PagSetup.PaperSizCB.SelectedValue, 0))
                AppIni.WriteInteger(PagSetup.PrintrTyp, "SelectPagSourc", ToInt(PagSetup.PaperSourc.SelectedIndex, 0))
                AppIni.WriteInteger(PagSetup.PrintrTyp, "SelectPagSize", ToInt(PagSetup.PaperSizCB.SelectedIndex, 0))
                ' A checked box, converted by VB, is stored as a nonzero integer.
                AppIni.WriteInteger(PagSetup.PrintrTyp, "Default", PagSetup.PaperSizDeflt.Checked)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + vbInformation, MainAqar.Text)
        End Try

    End Sub

End Class
