Partial Public Class Shaqaqe
    Inherits System.Windows.Forms.Form

    Private ReadOnly Qyery As ClssQyery
    Dim sQyery, Result As String

    Private Sub BDelt_Click(sender As Object, e As EventArgs) Handles BDelt.Click
        Try
            ' Result starts as "Done" so it has a value when the user declines.
            Result = "Done"
            clsRgster.MsgDlg("هل أنت متأكد من حذف السجلات التالية ؟؟ " & vbCrLf & vbCrLf & "العمارة   :  " & AmarNamTx.Text & vbCrLf & "الشقة : " & AsasCB.Text & "   " & AqarNoTx.Text, False, True, ZenmeRix.SMsgType.YN, Color.Red)
            ' Only an OK answer on the shared DialogMsg form goes on to delete.
            If My.Forms.DialogMsg.DialogResult = Windows.Forms.DialogResult.OK Then
                ' The Company_ID condition limits the delete to the current company's apartment. A
                ' non-numeric ID becomes 0.
                sQyery = "Delete From Shaqaqe Where Shaqa_ID = " & clsRgster.GetNumber(AqarIDTx.Text, 0) & " AND Company_ID = " & clsRgster.Company_ID
                Result = Qyery.RunDml(sQyery, False)
                If Result = "Done" Then
                    ' The row leaves the binding only after the database delete reports "Done".
                    bind.RemoveCurrent()
                    ' When the last apartment is gone, the form switches to a new record.
                    If bind.Count = 0 Then BNew.PerformClick()
                Else
                    MsgBox(Result, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, My.Forms.MainAqar.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub BPrnt_Click(sender As Object, e As EventArgs) Handles BPrnt.Click
        Try
            ' The album form reads these shared clsRgster fields, so they are set before it is
            ' created.
            clsRgster.AqarNo = clsRgster.GetNumber(AqarIDTx.Text, 0)
            clsRgster.Shaqa = "Shaqaqe"
            clsRgster.MalkName = clsRgster.GetNumber(MalkIDTx.Text, 0)
            Dim Report_Viewer As New AlbumAll
            Report_Viewer.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub ValidaterGetFormat(ByVal sender As Object, ByVal e As EventArgs) Handles SomPricTx.Validated
        ' If formatting fails, the text stays as typed.
        On Error Resume Next
        SomPricTx.Text = FormatNumber(clsRgster.GetFormated(SomPricTx.Text), 2)
    End Sub

    Private Sub MalkNew_Click(sender As Object, e As EventArgs) Handles MalkNew.Click
        Try
            Dim AmaerFrm As New Amaer
            AmaerFrm.ShowDialog()
            ' Buildings are reloaded after the dialog closes so one added there can be chosen.
            AmaerAdapter.Fill(AqarDataSet.Amaer)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try

    End Sub

    Private Sub SomPricTx_TextChanged(sender As Object, e As EventArgs) Handles SomPricTx.TextChanged
        Try
            ' The text is only reformatted while not editing, so typing is not disturbed.
            If BSav.Enabled = False Then SomPricTx.Text = FormatNumber(clsRgster.GetFormated(SomPricTx.Text), 2)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BLoction_Click(sender As Object, e As EventArgs) Handles BLoction.Click
        clsRgster.GetLocation(LoctionTx)

    End Sub

    Private Sub BLoction1_Click(sender As Object, e As EventArgs) Handles BLoction1.Click
        clsRgster.GetAdress(AdresATx, CityCb, CountryCb)
    End Sub

    Private Sub CountryCb_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CountryCb.SelectionChangeCommitted
        Try
            OpenImgDlg.Filter = "الصور في ملف ( Image_" & CountryCb.SelectedValue & " )|*.*"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub MatabkhRofofCB_CheckedChanged(sender As Object, e As EventArgs) Handles MatabkhRofofCB.CheckedChanged
        Try
            If MatabkhRofofCB.Checked = True Then
                MatabkhRofofCB.Text = "يوجد"
            Else
                MatabkhRofofCB.Text = "لايوجد"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub GazeCB_CheckedChanged(sender As Object, e As EventArgs) Handles GazeCB.CheckedChanged
        Try
            If GazeCB.Checked = True Then
                GazeCB.Text = "يوجد"
            Else
                GazeCB.Text = "لايوجد"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub FillShaqaqe()
        ' Clearing first keeps a refill from adding the same rows again.
        AqarDataSet.Shaqaqe.Rows.Clear()
        ShaqaqeAdapter.SelectCommand.Connection = clsRgster.WDataConn
        ' idshaq is appended as it stands after the Company_ID condition, so it must be empty or
        ' start with its own " AND ...".
        ShaqaqeAdapter.SelectCommand.CommandText = "Select * From " & clsRgster.TableName("Shaqaqe") & " Where Company_ID = " & clsRgster.Company_ID & idshaq
        ShaqaqeAdapter.Fill(AqarDataSet.Shaqaqe)

    End Sub

    Private Sub Shaqaqe_Load(sender As Object, e As EventArgs)
        Try
            AqarDataSet.Amaer.Rows.Clear()
            AmaerAdapter.SelectCommand.Connection = clsRgster.WDataConn
            CountryAdapter.SelectCommand.Connection = clsRgster.WDataConn
            CitisAdapter.SelectCommand.Connection = clsRgster.WDataConn
            AmaerAdapter.SelectCommand.CommandText = "Select * From Amaer"
            CitisAdapter.SelectCommand.CommandText = "Select Citis_ID , Citis_Name From Citis Order by Citis_Name"
            CountryAdapter.SelectCommand.CommandText = "Select Country_ID , Country_Name from Country order by Country_Name"
            CompanyAdapter.SelectCommand.Connection = clsRgster.WDataConn
            CompanyAdapter.SelectCommand.CommandText = "Select Comp_ID  from Company"
            CountryAdapter.Fill(AqarDataSet.Countries)
            CitisAdapter.Fill(AqarDataSet.Cities)
            AmaerAdapter.Fill(AqarDataSet.Amaer)
            BNew.Enabled = False
            BEdt.Enabled = False
            BDelt.Enabled = False
            BFind.Enabled = False
            Tnql.Enabled = False
            BPrnt.Enabled = False
            ViowRowLbl.Text = clsRgster.CountRow("Shaqaqe")
            FillShaqaqe()
            SetControls(True, False)
            ' The rented-state controls follow the loaded checkbox.
            If MoagrahCB.Checked = True Then Moagrah(True) Else Moagrah(False)
            ' With no apartments the form opens ready for a new one.
            If bind.Count = 0 Then BNew.PerformClick() Else bind.Position = bind.Count
            TaxEgarLb.Text = "الضريبة الكلية " & clsRgster.TaxVAT & " %"
            ' Before-tax rent for the first record shown is derived the same way as in
            ' EgarPricTx_TextChanged.
            EgarNoTaxTx.Text = FormatNumber(clsRgster.GetFormated(EgarPricTx.Text) - clsRgster.GetFormated(VatTaxTx.Text), 2)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub AmaerIDTx_TextChanged(sender As Object, e As EventArgs) Handles AmaerIDTx.TextChanged
        ' This shows only the current apartment's building. Non-numeric text filters on 0.
        AmaerBind.Filter = "Amaer_ID = " & clsRgster.GetNumber(AmaerIDTx.Text, 0)

    End Sub

    Private Sub MasadCB_CheckedChanged(sender As Object, e As EventArgs) Handles MasadCB.CheckedChanged
        Try
            If MasadCB.Checked = True Then
                MasadCB.Text = "يوجد"
            Else
                MasadCB.Text = "لايوجد"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub EgarPricTx_TextChanged(sender As Object, e As EventArgs) Handles EgarPricTx.TextChanged
        Try
            ' When Save is disabled the values come from the record, so they are only reformatted
            ' to two decimals. Setting Text here raises this handler again, and that pass gives
            ' the same string.
            If BSav.Enabled = False Then
                EgarPricTx.Text = FormatNumber(clsRgster.GetFormated(EgarPricTx.Text), 2)
                ' Before-tax rent is the rent minus VAT: 1150.00 - 150.00 = 1000.00.
                EgarNoTaxTx.Text = FormatNumber(clsRgster.GetFormated(EgarPricTx.Text) - clsRgster.GetFormated(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EgarPricTx_Validated(sender As Object, e As EventArgs) Handles EgarPricTx.Validated
        On Error Resume Next
        EgarPricTx.Text = FormatNumber(clsRgster.GetFormated(EgarPricTx.Text), 2)

    End Sub

    Private Sub EgarNoTaxTx_TextChanged(sender As Object, e As EventArgs) Handles EgarNoTaxTx.TextChanged

        Try
            If BSav.Enabled = False Then
                EgarNoTaxTx.Text = FormatNumber(clsRgster.GetFormated(EgarNoTaxTx.Text), 2)
            Else
                ' In edit mode VAT is the before-tax rent times TaxVAT percent: 1000.00 at 15
                ' gives 150.00. Setting VatTaxTx raises its TextChanged, which already sums the
                ' rent, so this must run before the line below reads VatTaxTx.
                VatTaxTx.Text = FormatNumber(clsRgster.GetFormated(CDbl(EgarNoTaxTx.Text) * (clsRgster.TaxVAT / 100)), 2)
                ' Rent is before-tax rent plus VAT: 1000.00 + 150.00 = 1150.00. In edit mode
                ' EgarPricTx_TextChanged does nothing, so this does not loop back.
                EgarPricTx.Text = FormatNumber(clsRgster.GetFormated(EgarNoTaxTx.Text) + clsRgster.GetFormated(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EgarNoTaxTx_Validated(sender As Object, e As EventArgs) Handles EgarNoTaxTx.Validated
        On Error Resume Next
        EgarNoTaxTx.Text = FormatNumber(clsRgster.GetFormated(EgarNoTaxTx.Text), 2)
    End Sub

    Private Sub VatTaxTx_TextChanged(sender As Object, e As EventArgs) Handles VatTaxTx.TextChanged
        Try
            If BSav.Enabled = False Then
                VatTaxTx.Text = FormatNumber(clsRgster.GetFormated(VatTaxTx.Text), 2)
            Else
                EgarPricTx.Text = FormatNumber(clsRgster.GetFormated(EgarNoTaxTx.Text) + clsRgster.GetFormated(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub VatTaxTx_Validated(sender As Object, e As EventArgs) Handles VatTaxTx.Validated
        On Error Resume Next
        VatTaxTx.Text = FormatNumber(clsRgster.GetFormated(VatTaxTx.Text), 2)
    End Sub

End Class
