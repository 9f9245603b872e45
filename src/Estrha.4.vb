Partial Public Class Estrha
    Inherits System.Windows.Forms.Form

    Private SqlTxt As String
    Private Result As String

    Private Sub FormatAll(e As System.Object, n As System.EventArgs)
        On Error Resume Next
        SomPricTx.Text = FormatNumber(ToNum(SomPricTx.Text), 2)
        EgarPricTx.Text = FormatNumber(ToNum(EgarPricTx.Text), 2)
        VatTaxTx.Text = FormatNumber(ToNum(VatTaxTx.Text), 2)
        EgarNoTaxTx.Text = FormatNumber(ToNum(EgarNoTaxTx.Text), 2)
        If MoagrahCB.Checked Then
            SetMoagrah(True)
        Else
            SetMoagrah(False)
        End If
    End Sub

    Private Sub Estrha_KeyPress(e As System.Object, n As System.Windows.Forms.KeyPressEventArgs)
        On Error Resume Next
        Select Case ActiveControl.Name
            Case "SomPricTx", "EgarPricTx"
                KeyFilter(n, "")
            Case "MoagrahCB", "HadiqaCB", "MlabCB", "BrkatSbahaCB", "MoktbCB", "nakliyaCB", "EmlakCB", "eslakatCB"
                KeyFilter(n, Chr(13) + Chr(10))
        End Select
    End Sub

    Private Sub BDelt_Click(e As System.Object, n As System.EventArgs) Handles BDelt.Click
        Try
            Result = "ÊVrüh"
            ShowMsg(My.Resources.Áa9 + AqarNamATx.Text, False, True, MsgIcons.DeleteIcon(), Color.Red)
            If My.Forms.DialogMsg.DialogResult = Windows.Forms.DialogResult.OK Then
                SqlTxt = My.Resources.Efdm0 & Replace(AqarIDTx.Text, "'", "''") & My.Resources.Azm9Z & Replace(AqarIDTx.Text, "'", "''") & My.Resources.Bzm1W & UserID & My.Resources.Ahm8 & BranchID & My.Resources.Ahm8 & ValOf(AqarIDTx.Text, 0) & My.Resources.Lxm4 & Now() & My.Resources.Awm3 & Replace(Text, "'", "''") & My.Resources.Awm3 & Replace(AqarNoTx.Text, "'", "''") & My.Resources.Biqd6 & Replace(AqarNamATx.Text, "'", "''") & My.Resources.Biqd6 & Replace(EgarPricTx.Text, "'", "''") & My.Resources.Bkqd6
                Result = Qry.RunDml(SqlTxt, False)
                If Result = "ÊVrüh" Then
                    BindSrc().RemoveCurrent()
                    If BindSrc().Count = 0 Then BNew.PerformClick()
                Else
                    MsgBox(Result, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub BPrnt_Click(e As System.Object, n As System.EventArgs) Handles BPrnt.Click
        Try
            AlbumAqarID = ValOf(AqarIDTx.Text, 0)
            EstrhaNo = "2674"
            AlbumMalkID = ValOf(MalkIDTx.Text, 0)
            Dim frm As New AlbumAll()
            frm.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub SomPricTx_Validated(e As System.Object, n As System.EventArgs) Handles SomPricTx.Validated
        On Error Resume Next
        SomPricTx.Text = FormatNumber(ToNum(SomPricTx.Text), 2)
    End Sub

    Private Sub MalkNew_Click(e As System.Object, n As System.EventArgs) Handles MalkNew.Click
        Try
            Dim frm As New Malak
            frm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub SomPricTx_TextChanged(e As System.Object, n As System.EventArgs) Handles SomPricTx.TextChanged
        Try
            If Not BSav.Enabled Then
                SomPricTx.Text = FormatNumber(ToNum(SomPricTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BLoction_Click(e As System.Object, n As System.EventArgs) Handles BLoction.Click
        LastLoction(LoctionTx)
    End Sub
    Private Sub BLoction1_Click(e As System.Object, n As System.EventArgs) Handles BLoction1.Click
        RefLoction(AdresATx, CityCb, CountryCb)
    End Sub

    Private Sub CountryCb_SelectionChangeCommitted(e As System.Object, n As System.EventArgs) Handles CountryCb.SelectionChangeCommitted
        Try
            Dim tmp As New Countries
            If CountryCb.SelectedValue = -1 Then
                tmp.ShowDialog()
                Ds().Countries.Rows.Clear()
                CountriesDa().Fill(Ds().Countries)
                CountryCb.SelectedValue = tmp.LstBx.Item("ã", tmp.BindSrc().Position).Value
            End If
            CitiesBs().Filter = "ã=" & CountryCb.SelectedValue & "Ê"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub CityCb_SelectionChangeCommitted(e As System.Object, n As System.EventArgs) Handles CityCb.SelectionChangeCommitted
        Try
            Dim tmp As New Cities
            If CityCb.SelectedValue = -1 Then
                tmp.BindSrc().Filter = "ã=" & CountryCb.SelectedValue
                tmp.ShowDialog()
                Ds().Cities.Rows.Clear()
                CitiesDa().Fill(Ds().Cities)
                CityCb.SelectedValue = tmp.LstBx.Item("ã", tmp.BindSrc().Position).Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MlabCB_CheckedChanged(e As System.Object, n As System.EventArgs) Handles MlabCB.CheckedChanged
        Try
            If MlabCB.Checked Then
                MlabCB.Text = "ÊèÇÄÉ2"
            Else
                MlabCB.Text = "ÊÜáÙ"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub HadiqaCB_CheckedChanged(e As System.Object, n As System.EventArgs) Handles HadiqaCB.CheckedChanged
        Try
            If HadiqaCB.Checked Then
                HadiqaCB.Text = "ÊèÇÄÉ2"
            Else
                HadiqaCB.Text = "ÊÜáÙ"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub BrkatSbahaCB_CheckedChanged(e As System.Object, n As System.EventArgs) Handles BrkatSbahaCB.CheckedChanged
        Try
            If BrkatSbahaCB.Checked Then
                BrkatSbahaCB.Text = "ÊèÇÄÉ2"
            Else
                BrkatSbahaCB.Text = "ÊÜáÙ"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub LoadEstrha()
        Ds().Estrha.Rows.Clear()
        EstrhaDa().SelectCommand.Connection = Conn
        EstrhaDa().SelectCommand.CommandText = My.Resources.Afj7Z + FormWhere("2674") + My.Resources.Agj3F & UserID & idestra
        EstrhaDa().Fill(Ds().Estrha)
    End Sub

    Private Sub Estrha_Load(e As System.Object, n As System.EventArgs)
        Try
            CountriesDa().SelectCommand.Connection = Conn
            CitiesDa().SelectCommand.Connection = Conn
            CitiesDa().SelectCommand.CommandText = My.Resources.Odp7mvwk
            CountriesDa().SelectCommand.CommandText = My.Resources.Ofp9o
            CountriesDa().Fill(Ds().Countries)
            CitiesDa().Fill(Ds().Cities)
            BNew.Enabled = False : BEdt.Enabled = False : BDelt.Enabled = False : BFind.Enabled = False : Tnql.Enabled = False : BPrnt.Enabled = False
            ViowRowLbl.Text = ViewRowText("2674")
            LoadEstrha()
            SetButtons(True, False)
            If MoagrahCB.Checked Then
                SetMoagrah(True)
            Else
                SetMoagrah(False)
            End If
            If BindSrc().Count = 0 Then
                BNew.PerformClick()
            Else
                BindSrc().Position = BindSrc().Count
            End If
            TaxEgarLb.Text = My.Resources.Oeqd2gy9h & VatRate & My.Resources.Oily2tp
            EgarNoTaxTx.Text = FormatNumber(ToNum(EgarPricTx.Text) - ToNum(VatTaxTx.Text), 2)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub EgarPricTx_TextChanged(e As System.Object, n As System.EventArgs) Handles EgarPricTx.TextChanged
        Try
            If Not BSav.Enabled Then
                EgarPricTx.Text = FormatNumber(ToNum(EgarPricTx.Text), 2)
                EgarNoTaxTx.Text = FormatNumber(ToNum(EgarPricTx.Text) - ToNum(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EgarPricTx_Validated(e As System.Object, n As System.EventArgs) Handles EgarPricTx.Validated
        On Error Resume Next
        EgarPricTx.Text = FormatNumber(ToNum(EgarPricTx.Text), 2)

    End Sub

End Class
