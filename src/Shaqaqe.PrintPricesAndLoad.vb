' Backs part of a Windows Forms editor for apartment records: deleting the current record after a
' confirmation dialog, opening a report window, loading lookup tables and the record list when the
' form loads, and keeping the rent, VAT and price fields formatted and consistent. The enabled
' state of BSav sets the mode of the amount handlers: while it is disabled they only reformat
' values to two decimals, and while it is enabled, editing the pre-tax rent recomputes VAT and the
' total, and editing VAT recomputes the total. Load must point every adapter at Conn before
' FillShaqaqe runs. The form also reads and writes module-level state it does not declare, such as
' Conn, BranchId, idshaq, VatPercent, ItemID, TypID and MalkID.
Partial Public Class Shaqaqe
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Only its Filter is set here, and that happens each time a country is committed in CountryCb.
    ''' </summary>
    Private ReadOnly OpenImgDlg As New OpenFileDialog

    Private ReadOnly Qyery As New ClssQyery
    ''' <summary>
    ''' Shared by the delete handler: sQyery holds the SQL text and Result holds the status string
    ''' returned by RunDml.
    ''' </summary>
    Dim sQyery, Result As String

    Private Sub BDelt_Click(sender As Object, e As EventArgs) Handles BDelt.Click
        Try
            Result = "Done"
            ' The answer comes from the default DialogMsg form instance, so records are deleted
            ' only when that dialog closes with OK.
            ShowMessage("هل أنت متأكد من حذف السجلات التالية ؟؟ " & vbCrLf & vbCrLf & "العمارة   :  " & AmarNamTx.Text & vbCrLf & "الشقة : " & AsasCB.Text & "   " & AqarNoTx.Text, False, True, My.Resources.MsgError, Color.Red)
            If My.Forms.DialogMsg.DialogResult = Windows.Forms.DialogResult.OK Then
                ' ToInt falls back to 0, so a blank ID field builds Shaqa_ID = 0. The Company_ID
                ' condition limits the delete to the current branch.
                sQyery = "Delete From Shaqaqe Where Shaqa_ID = " & ToInt(AqarIDTx.Text, 0) & " AND Company_ID = " & BranchId
                Result = Qyery.RunDml(sQyery, False)
                ' Success is recognised only by this exact status text. Any other string from
                ' RunDml is shown to the user, and the bound row is kept.
                If Result = "Record(s) Updated" Then
                    TasgelAqarBindingSource.RemoveCurrent()
                    ' When the last row is removed, a new blank record is started so the form is
                    ' not left on an empty list.
                    If TasgelAqarBindingSource.Count = 0 Then BNew.PerformClick()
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
            ' These shared fields are filled before AlbumAll opens modally. A blank ID or owner
            ' field becomes 0.
            ItemID = ToInt(AqarIDTx.Text, 0)
            TypID = "Shaqaqe"
            MalkID = ToInt(MalkIDTx.Text, 0)
            Dim Report_Viewer As New AlbumAll
            Report_Viewer.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub ValidaterGetFormat(ByVal sender As Object, ByVal e As EventArgs) Handles SomPricTx.Validated
        ' Any error is skipped and the text stays as typed. With comma grouping, 1234.5 becomes
        ' "1,234.50".
        On Error Resume Next
        SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
    End Sub

    Private Sub MalkNew_Click(sender As Object, e As EventArgs) Handles MalkNew.Click
        Try
            Dim AmaerFrm As New Amaer
            AmaerFrm.ShowDialog()
            ' Re-runs the Amaer query after the dialog closes so that buildings added there appear
            ' in the bound list.
            OleDbDataAdapter5.Fill(ZenmeRixDataSet.Amaer)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try

    End Sub

    Private Sub SomPricTx_TextChanged(sender As Object, e As EventArgs) Handles SomPricTx.TextChanged
        Try
            ' Reformats only while BSav is disabled. Errors are swallowed, so unparsable text is
            ' left unchanged.
            If BSav.Enabled = False Then SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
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
            ' The description includes the selected country value, and the *.* pattern matches
            ' every file.
            OpenImgDlg.Filter = "الصور في ملف ( Image_" & CountryCb.SelectedValue & " )|*.*"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub MatabkhRofofCB_CheckedChanged(sender As Object, e As EventArgs) Handles MatabkhRofofCB.CheckedChanged
        Try
            If MatabkhRofofCB.Checked = True Then
                ' The caption switches between "exists" and "does not exist" with the check state.
                ' The same pattern is used for GazeCB and MasadCB.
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
        ' Clearing first stops repeated loads from stacking rows on top of earlier results.
        ZenmeRixDataSet.Shaqaqe.Rows.Clear()
        OleDbDataAdapter2.SelectCommand.Connection = Conn
        ' idshaq is appended directly after the branch condition, so any extra filter it holds
        ' must start with its own connector, such as AND.
        OleDbDataAdapter2.SelectCommand.CommandText = "Select * From " & PrintSelect("Shaqaqe") & " Where Company_ID = " & BranchId & idshaq
        OleDbDataAdapter2.Fill(ZenmeRixDataSet.Shaqaqe)

    End Sub

    Private Sub Shaqaqe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Only Amaer is cleared here. Countries and Cities are filled onto whatever rows they
            ' already hold.
            ZenmeRixDataSet.Amaer.Rows.Clear()
            OleDbDataAdapter5.SelectCommand.Connection = Conn
            OleDbDataAdapter3.SelectCommand.Connection = Conn
            OleDbDataAdapter4.SelectCommand.Connection = Conn
            OleDbDataAdapter5.SelectCommand.CommandText = "Select * From Amaer"
            OleDbDataAdapter4.SelectCommand.CommandText = "Select Citis_ID , Citis_Name From Citis Order by Citis_Name"
            OleDbDataAdapter3.SelectCommand.CommandText = "Select Country_ID , Country_Name from Country order by Country_Name"
            OleDbDataAdapter1.SelectCommand.Connection = Conn
            OleDbDataAdapter1.SelectCommand.CommandText = "Select Comp_ID  from Company"
            OleDbDataAdapter3.Fill(ZenmeRixDataSet.Countries)
            OleDbDataAdapter4.Fill(ZenmeRixDataSet.Cities)
            OleDbDataAdapter5.Fill(ZenmeRixDataSet.Amaer)
            BNew.Enabled = False
            BEdt.Enabled = False
            BDelt.Enabled = False
            BFind.Enabled = False
            Tnql.Enabled = False
            BPrnt.Enabled = False
            ViowRowLbl.Text = PrintValue("Shaqaqe")
            FillShaqaqe()
            LockForm(True, False)
            If MoagrahCB.Checked = True Then SetAkdState(True) Else SetAkdState(False)
            ' Setting Position to Count lands on the last row, because BindingSource clamps
            ' out-of-range positions. An empty list starts a new record instead.
            If TasgelAqarBindingSource.Count = 0 Then BNew.PerformClick() Else TasgelAqarBindingSource.Position = TasgelAqarBindingSource.Count
            TaxEgarLb.Text = "الضريبة الكلية " & VatPercent & " %"
            ' The net rent is the total minus VAT, for example 1150 - 150 = "1,000.00".
            EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarPricTx.Text) - ToDbl(VatTaxTx.Text), 2)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub AmaerIDTx_TextChanged(sender As Object, e As EventArgs) Handles AmaerIDTx.TextChanged
        ' Limits the owner list to the selected building. Blank or non-numeric text filters on
        ' Amaer_ID = 0.
        MalkBindingSource.Filter = "Amaer_ID = " & ToInt(AmaerIDTx.Text, 0)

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
            If BSav.Enabled = False Then
                ' Reformats the total and refreshes the net amount only while BSav is disabled, so
                ' the computed fields are not changed during editing.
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
            If BSav.Enabled = False Then
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
            Else
                ' While editing, VAT is the net amount times VatPercent/100, and the total is net
                ' plus VAT. With 1000 and 15 % this gives VAT 150.00 and total 1,150.00. If CDbl
                ' fails on non-numeric text, the error is swallowed and VAT and the total keep
                ' their old values.
                VatTaxTx.Text = FormatNumber(ToDbl(CDbl(EgarNoTaxTx.Text) * (VatPercent / 100)), 2)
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
                ' Setting VatTaxTx from the net-amount handler also raises this event, which
                ' recomputes the same total. Editing VAT directly changes only the total and
                ' leaves the net amount as it is.
                EgarPricTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub VatTaxTx_Validated(sender As Object, e As EventArgs) Handles VatTaxTx.Validated
        On Error Resume Next
        ' Same two-decimal formatting on leaving the field. Errors are skipped, so the text stays
        ' as typed.
        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
    End Sub

End Class
