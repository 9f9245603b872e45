' Partial form class that keeps a property's contract state in step with the screen, opens a
' contract dialog, and reloads and reports on its records. ChangeCase sets the AqdEgar and
' MoagrahCB captions from the current AqarStatCB text and a flag saying whether a contract
' document exists. AqdEgar_Click shows the Akod dialog and afterwards reads the contract number
' back from the database, and that result drives MoagrahCB and ChangeCase. The TSM menu items all
' go through OdoRSaf, which saves a row count, refills the data behind a wait form and moves to
' the last record. The two RB buttons pass fixed SQL to shared report helpers.
Partial Public Class Mathra
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Query helper used after the dialog closes to look up the stored DocNo for this property.
    ''' </summary>
    Private ReadOnly AkdQry As New ClssQyery

    ''' <summary>
    ''' e is True when a contract document exists. It picks the second caption in each status case
    ''' and the colour and RaqmTx text below.
    ''' </summary>
    Private Sub ChangeCase(ByVal e As Boolean)
        Dim t As String
        Dim t2 As String
        ' With any status other than the three below, no case matches, so t and t2 keep their
        ' default Nothing when assigned to the captions.
        On Error Resume Next
        Select Case AqarStatCB.Text
            Case "معكرة"
                If e = True Then
                    t = "ارجاع الى حجز"
                    t2 = "تعديل خطاب ارجاع"
                Else
                    t = "الغاء اجازة المجلس"
                    t2 = "حجز باجازة المجلس"
                End If
            Case "معكرة بأمر النيابة"
                If e = True Then
                    t = "ارجاع لمعكرة"
                    t2 = "تعديل خطاب ارجاع"
                Else
                    t = "ارجاع بأمر النيابة"
                    t2 = "تعديل أمر النيابة"
                End If
            Case "معكرة بأمر الرقابة"
                If e = True Then
                    t = "ارجاع بأمر الرقابة"
                    t2 = "تعديل أمر الرقابة"
                Else
                    t = "('عته) ارجاع بأمر الرقابة"
                    t2 = "تعديل أمر الرقابة"

                End If

        End Select
        AqdEgar.Text = t
        MoagrahCB.Text = t2

        ' MoagrahCB is green when a document exists and coral when it does not. RaqmTx gets a
        ' fixed text or is cleared.
        If e = True Then
            RaqmTx.Text = "RaqmText"
            MoagrahCB.BackColor = Color.PaleGreen
        Else
            RaqmTx.Text = ""
            MoagrahCB.BackColor = Color.LightCoral
        End If
    End Sub
    Private Sub AqdEgar_Click(sender As Object, e As EventArgs) Handles AqdEgar.Click
        Try
            ' The filter always carries the AkdNoTx number, even when that text is empty.
            Dim FrmPopAkod As New Akod With {.AkodFiltr = "تفرقة لمعكرة رقم= " & AkdNoTx.Text & " "}
            ' The property, owner and price fields are preset only while no contract is recorded.
            ' Otherwise the dialog opens with just the filter.
            If Not MoagrahCB.Checked Then
                FrmPopAkod.typidx = CalendarIndex(AqdEgar)
                PresetAkod = True
                FrmPopAkod.AqarIdAkod = ToInt(AqarIDTx.Text, 0)
                FrmPopAkod.TypAkod = "Mathra"
                FrmPopAkod.AqarNoAkod = AqarNoTx.Text
                FrmPopAkod.AqarNamAkod = AqarNamATx.Text
                ' With TypAkod "Mathra" and AqarIdAkod 12 this gives "Mathra12_".
                FrmPopAkod.AqarIdMultiAkod = FrmPopAkod.TypAkod & FrmPopAkod.AqarIdAkod & "_"
                FrmPopAkod.MalkIdAkod = ToInt(MalkIDTx.Text, 0)
                FrmPopAkod.MalkNoAkod = MalkNoTx.Text
                FrmPopAkod.MalkNamAkod = MalkNamATx.Text
                FrmPopAkod.MultiAkod = 1
                FrmPopAkod.VatTaxAkod = ToDbl(VatTaxTx.Text)
                FrmPopAkod.PricEgarAkod = ToDbl(EgarPricTx.Text)
            End If
            FrmPopAkod.ShowDialog()
            FrmPopAkod.Dispose()
            ' Runs after the dialog closes, whatever the user did in it, so the screen always
            ' reflects the database. The match uses the WorkYear value against typidx and the
            ' property id.
            Dim TmpStr = AkdQry.TxtFn("SELECT  [DocNo] FROM [ZenmeRix_TfkytEgar] where typidx=" & WorkYear & " and AqarIdAkod=" & ToInt(AqarIDTx.Text, 0) & " order by [date]", False)
            ' A blank or whitespace result counts as no contract: the box is unchecked, the red
            ' captions are set and the number is cleared.
            If Trim(TmpStr).Length > 0 Then
                MoagrahCB.Checked = True
                ChangeCase(True)
                AkdNoTx.Text = TmpStr
            Else
                MoagrahCB.Checked = False
                ChangeCase(False)
                AkdNoTx.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub AkdNoTx_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles AkdNoTx.LinkClicked
        ' Reopens the contract dialog only when a number is shown.
        If AkdNoTx.Text.Length > 0 Then AqdEgar.PerformClick()
    End Sub

    Private Sub OdoRSaf(ByVal iRows As Integer)
        Try
            ' The count is saved under section TopReportsStages, key Mathra, before the reload.
            ' TSMAll passes 0.
            AppIni.WriteString("TopReportsStages", "Mathra", ToInt(CStr(iRows), 0))
            ' FillMathra runs inside the wait dialog, and Using disposes that dialog once it
            ' closes.
            Using FrmWait As New WaitForm(AddressOf FillMathra)
                FrmWait.ShowDialog(Me)
            End Using
            ViowRowLbl.Text = PrintValue("Mathra")
            ' Moves to the last record after the reload.
            AqarElecDataSetBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub TSM1_Click(sender As Object, e As EventArgs) Handles TSM1.Click
        OdoRSaf(1)
    End Sub

    Private Sub TSM5_Click(sender As Object, e As EventArgs) Handles TSM5.Click
        OdoRSaf(5)
    End Sub

    Private Sub TSM10_Click(sender As Object, e As EventArgs) Handles TSM10.Click
        OdoRSaf(10)
    End Sub

    Private Sub TSM25_Click(sender As Object, e As EventArgs) Handles TSM25.Click
        OdoRSaf(25)
    End Sub

    Private Sub TSM50_Click(sender As Object, e As EventArgs) Handles TSM50.Click
        OdoRSaf(50)
    End Sub

    Private Sub TSM100_Click(sender As Object, e As EventArgs) Handles TSM100.Click
        OdoRSaf(100)
    End Sub

    Private Sub TSM500_Click(sender As Object, e As EventArgs) Handles TSM500.Click
        OdoRSaf(500)
    End Sub

    Private Sub TSM1000_Click(sender As Object, e As EventArgs) Handles TSM1000.Click
        OdoRSaf(1000)
    End Sub

    Private Sub TSMAll_Click(sender As Object, e As EventArgs) Handles TSMAll.Click
        OdoRSaf(0)
    End Sub


    Private Sub RB_Mstagry_Click(sender As Object, e As EventArgs) Handles RB_Mstagry.Click

        PrintCustomerBills("MstagryQuery", "Mathra")

    End Sub


    Private Sub RB_Mosafat_Click(sender As Object, e As EventArgs) Handles RB_Mosafat.Click


        Try
            ' The adapter query keeps locked rows with end_date after today, then appends the
            ' Hijri date text, and drops rows whose is_transfared equals WorkYear.
            FrmRepV.ComTA.SelectCommand.CommandText = "Select * from [Aqar] where [MoSafatTx] like '%مقفولة بأمر الرقابة%'" & $" and end_date>#{Date.Now.ToString(DateFmt)}#" & ToHijri(Date.Now, DateFmt) & $" and is_transfared <> {WorkYear}"
            Dim SttTx = "مساوىء ايجار لعربية النقل برقم " & SelectedCustId
            ' The title includes SelectedCustId. The count query uses the same LIKE filter as the
            ' select.
            ShowReport("Select [aqar_id] AS[رقم العقار],[aqar_not] AS [ت],[aqar_num] AS [كود],[aqar_name] as [اسم العقار], [shaks_name] as [اسم المستأجر] from [Aqar]  where [MoSafatTx] like '%مقفولة بأمر الرقابة%'", CStr(0), "Mathra", "select count(*) from [Aqar] where [MoSafatTx] like '%مقفولة بأمر الرقابة%'", SttTx, FrmRepV.AqareDS.Mathra, "[aqar_id]", True, "", Nothing)
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try

    End Sub

    Private Sub AqarStatCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AqarStatCB.SelectedIndexChanged
        ' Captions are rewritten only while BSav is enabled, using the current MoagrahCB state.
        If BSav.Enabled Then ChangeCase(MoagrahCB.Checked)
    End Sub
End Class
