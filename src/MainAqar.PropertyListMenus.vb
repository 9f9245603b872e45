' Builds the report-menu handlers of the main form. Each handler turns a menu click into a SELECT
' over VillInfo with Arabic column aliases for display. The RB_Mosafat handlers write their query
' straight into FrmRepV.ComTA.SelectCommand and then call ShowReport with an AqareDS table and a
' title. The RB_Mstagry handlers pass their query text to OpenReport instead, and several of them
' join VillInfo to a detail table. The remaining handlers hide or reset panel controls, or choose
' between opening the WizrdCretDB dialog and calling Process.Start, depending on whether a
' registry key exists.
Partial Public Class MainAqar
    Inherits Form

    Private Sub RB_MosafatMstoda_Click(e As Object, n As EventArgs) Handles RB_MosafatMstoda.Click
        Try
            ' Only rows entered by the signed-in user (MO_Nam = UserID) whose CDate lies between
            ' two bounds built from the same Now. The range covers just today only if DateFmt
            ' drops the time part. The query is assigned before OpenReportFrom is called, so the
            ' report opened next uses this filter.
            My.Forms.FrmRepV.ComTA.SelectCommand.CommandText = "Select Number,BarCode,NameArabic AS 'العقار'," _
            & " CDate AS 'تاريخ الاضافة',ADDate AS 'تاريخ الادخال',Mosafa AS 'مصدر الاضافة' From VillInfo " _
            & " Where CDate Between '" & Now.ToString(DateFmt) & "' And '" & FormatDate(Now, DateFmt) _
            & "' And MO_Nam=" & DataModule.LoginUserNo
            Dim TitlRep As String = "تقرير عقارات مستدركة بتاريخ اليوم : " & DataModule.LoginUserNo
            ' The six RB_Mosafat handlers build the same query and differ only in the title text
            ' and in which AqareDS table they pass. A change to the filter or the columns must
            ' therefore be made in all six.
            ShowReport("", 0, "", "", TitlRep, My.Forms.FrmRepV.AqareDS.Mostodat, "", True, "", Nothing)
        Catch ex As Exception
            ' The Try covers creating the FrmRepV default instance through My.Forms, setting the
            ' command text and ShowReport. A failure in any of these shows only the message
            ' through ShowReportError, and the click is otherwise ignored.
            ShowReportError(ex.Message)
        End Try
    End Sub

    Private Sub RB_MosafatMathra_Click(e As Object, n As EventArgs) Handles RB_MosafatMathra.Click
        Try
            ' As in the handler above, the command text has to be set before ShowReport runs,
            ' because ShowReport takes no query argument.
            My.Forms.FrmRepV.ComTA.SelectCommand.CommandText = "Select Number,BarCode,NameArabic AS 'العقار'," _
              & " CDate AS 'تاريخ الاضافة',ADDate AS 'تاريخ الادخال',Mosafa AS 'مصدر الاضافة' From VillInfo " _
              & " Where CDate Between '" & Now.ToString(DateFmt) & "' And '" & FormatDate(Now, DateFmt) _
              & "' And MO_Nam=" & DataModule.LoginUserNo
            ' The title is fixed text followed by LoginUserNo, so two users clicking the same item
            ' see different titles.
            Dim TitlRep As String = "تقرير عقارات مسجلة بتاريخ اليوم : " & DataModule.LoginUserNo
            ShowReport("", 0, "", "", TitlRep, My.Forms.FrmRepV.AqareDS.Mathra, "", True, "", Nothing)
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub

    Private Sub RB_MosafatArady_Click(e As Object, n As EventArgs) Handles RB_MosafatArady.Click
        Try
            ' Same today-and-current-user filter as the other RB_Mosafat handlers. Only the
            ' AqareDS.Arady table passed below sets this report apart.
            My.Forms.FrmRepV.ComTA.SelectCommand.CommandText = "Select Number,BarCode,NameArabic AS 'العقار'," _
             & " CDate AS 'تاريخ الاضافة',ADDate AS 'تاريخ الادخال',Mosafa AS 'مصدر الاضافة' From VillInfo " _
             & " Where CDate Between '" & Now.ToString(DateFmt) & "' And '" & FormatDate(Now, DateFmt) _
             & "' And MO_Nam=" & DataModule.LoginUserNo
            Dim TitlRep As String = "تقرير عقارات لارصدة اول المدة بتاريخ اليوم : " & DataModule.LoginUserNo
            ShowReport("", 0, "", "", TitlRep, My.Forms.FrmRepV.AqareDS.Arady, "", True, "", Nothing)
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub

    Private Sub RB_MosafatEstrha_Click(e As Object, n As EventArgs) Handles RB_MosafatEstrha.Click
        Try
            ' Same query as the other RB_Mosafat handlers. Now is read separately for each bound,
            ' so the two bounds can differ if DateFmt keeps seconds.
            My.Forms.FrmRepV.ComTA.SelectCommand.CommandText = "Select Number,BarCode,NameArabic AS 'العقار'," _
           & " CDate AS 'تاريخ الاضافة',ADDate AS 'تاريخ الادخال',Mosafa AS 'مصدر الاضافة' From VillInfo " _
           & " Where CDate Between '" & Now.ToString(DateFmt) & "' And '" & FormatDate(Now, DateFmt) _
           & "' And MO_Nam=" & DataModule.LoginUserNo
            Dim TitlRep As String = "تقرير اقتراحات بتاريخ اليوم : " & DataModule.LoginUserNo
            ShowReport("", 0, "", "", TitlRep, My.Forms.FrmRepV.AqareDS.Estrha, "", True, "", Nothing)
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub
    Private Sub RB_MosafatAmaer_Click(e As Object, n As EventArgs) Handles RB_MosafatAmaer.Click
        Try
            ' Same query as the other RB_Mosafat handlers, paired below with the AqareDS.Amaer
            ' table.
            My.Forms.FrmRepV.ComTA.SelectCommand.CommandText = "Select Number,BarCode,NameArabic AS 'العقار'," _
           & " CDate AS 'تاريخ الاضافة',ADDate AS 'تاريخ الادخال',Mosafa AS 'مصدر الاضافة' From VillInfo " _
           & " Where CDate Between '" & Now.ToString(DateFmt) & "' And '" & FormatDate(Now, DateFmt) _
           & "' And MO_Nam=" & DataModule.LoginUserNo
            Dim TitlRep As String = "تقرير اعمار بتاريخ اليوم : " & DataModule.LoginUserNo
            ShowReport("", 0, "", "", TitlRep, My.Forms.FrmRepV.AqareDS.Amaer, "", True, "", Nothing)
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub
    Private Sub RB_MosafatMrakez_Click(e As Object, n As EventArgs) Handles RB_MosafatMrakez.Click
        Try
            ' Same query as the other RB_Mosafat handlers, paired below with the AqareDS.Mrakez
            ' table.
            My.Forms.FrmRepV.ComTA.SelectCommand.CommandText = "Select Number,BarCode,NameArabic AS 'العقار'," _
             & " CDate AS 'تاريخ الاضافة',ADDate AS 'تاريخ الادخال',Mosafa AS 'مصدر الاضافة' From VillInfo " _
             & " Where CDate Between '" & Now.ToString(DateFmt) & "' And '" & FormatDate(Now, DateFmt) _
             & "' And MO_Nam=" & DataModule.LoginUserNo
            Dim TitlRep As String = "تقرير تلقائي للعقارات بتاريخ اليوم : " & DataModule.LoginUserNo
            ShowReport("", 0, "", "", TitlRep, My.Forms.FrmRepV.AqareDS.Mrakez, "", True, "", Nothing)
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub
    Private Sub RB_MstagryVill_Click(e As Object, n As EventArgs) Handles RB_MstagryVill.Click
        ' There is no WHERE clause, so every VillInfo row is listed whatever its date or the user
        ' who added it. The second OpenReport argument is empty in every RB_Mstagry handler.
        OpenReport("Select Number,BarCode,NameArabic AS 'العقار'," _
             & " CDate AS 'تاريخ الاضافة',ADDate AS 'تاريخ الادخال' From VillInfo ", "")
    End Sub
    Private Sub RB_MstagryArady_Click(e As Object, n As EventArgs) Handles RB_MstagryArady.Click
        ' Because this is an inner join, a property with no Arady row is left out. A property with
        ' three Arady rows appears three times, once with each amount.
        OpenReport("Select VillInfo.Number AS 'الرقم',VillInfo.BarCode AS 'الرقم الشريطى',VillInfo.NameArabic AS 'العقار'," _
             & " VillInfo.CDate AS 'تاريخ الاضافة',VillInfo.ADDate AS 'تاريخ الادخال',Arady.AmountNum AS 'المبلغ رقما',Arady.AmountLetter AS 'المبلغ كتابة'" _
             & " From VillInfo Inner JOIN Arady ON VillInfo.Number = Arady.NumberV ", "")
    End Sub
    Private Sub RB_MstagryShaqq_Click(e As Object, n As EventArgs) Handles RB_MstagryShaqq.Click
        ' CDate is qualified because both tables have that column, and an unqualified reference
        ' would be ambiguous. Number, BarCode, NameArabic and ADDate stay unqualified, which works
        ' only while VillShapeShaqqs has no columns with those names.
        OpenReport("Select Number,BarCode,NameArabic AS 'العقار'," _
             & " VillInfo.CDate AS 'تاريخ الاضافة',ADDate AS 'تاريخ الادخال' ,VillShapeShaqqs.ShapeNum AS 'رقم الشكل'," _
             & " VillShapeShaqqs.CDate AS 'تاريخ الاضافة في الشقق',VillShapeShaqqs.SPC_No  AS 'رقم المواصفات',VillShapeShaqqs.AREA AS 'المساحة'" _
             & " From VillInfo Inner Join VillShapeShaqqs" _
             & " ON VillInfo.Number = VillShapeShaqqs.NumberV ", "")
    End Sub
    Private Sub RB_MstagryGrf_Click(e As Object, n As EventArgs) Handles RB_MstagryGrf.Click
        ' This join matches on VillShape.VillNum, while the other detail tables match on NumberV.
        ' Every column here is qualified with its table name.
        OpenReport("Select VillInfo.Number AS 'الرقم',VillInfo.BarCode AS 'الرقم الشريطى',VillInfo.NameArabic AS 'العقار'," _
             & " VillInfo.CDate AS 'تاريخ الاضافة',VillInfo.ADDate AS 'تاريخ الادخال',VillShape.ShapeNum AS 'رقم الشكل'," _
             & " VillShape.CDate AS 'تاريخ الاضافة []',VillShape.SPC_No  AS 'رقم المواصفات',VillShape.AREA AS 'المساحة'" _
             & " From VillInfo Inner Join VillShape ON VillInfo.Number = VillShape.VillNum ", "")
    End Sub
    Private Sub RB_MstagryMahlat_Click(e As Object, n As EventArgs) Handles RB_MstagryMahlat.Click
        ' Inner join on NumberV, so only properties that have at least one VillShapeMahlts row
        ' appear, with one output row per shape row.
        OpenReport("Select Number,BarCode,NameArabic AS 'العقار'," _
             & " VillInfo.CDate AS 'تاريخ الاضافة',ADDate AS 'تاريخ الادخال' ,VillShapeMahlts.ShapeNum AS 'رقم الشكل'," _
             & " VillShapeMahlts.CDate AS 'تاريخ الاضافة في المحلات',VillShapeMahlts.SPC_No  AS 'رقم المواصفات',VillShapeMahlts.AREA AS 'المساحة'" _
             & " From VillInfo Inner Join VillShapeMahlts  ON VillInfo.Number = VillShapeMahlts.NumberV ", "")
    End Sub
    Private Sub RB_MstagryMard_Click(e As Object, n As EventArgs) Handles RB_MstagryMard.Click
        ' Same pattern with VillShapeMards: the property columns are repeated for each matching
        ' VillShapeMards row.
        OpenReport("Select Number,BarCode,NameArabic AS 'العقار'," _
             & " VillInfo.CDate AS 'تاريخ الاضافة',ADDate AS 'تاريخ الادخال',VillShapeMards.ShapeNum AS 'رقم الشكل'," _
             & " VillShapeMards.CDate AS 'تاريخ الاضافة في المرافق',VillShapeMards.SPC_No  AS 'رقم المواصفات',VillShapeMards.AREA AS 'المساحة'" _
             & " From VillInfo Inner Join VillShapeMards ON VillInfo.Number = VillShapeMards.NumberV ", "")
    End Sub
    Private Sub RB_MstagryWrsh_Click(e As Object, n As EventArgs) Handles RB_MstagryWrsh.Click
        ' Same pattern with VillShapeWrsh. Properties with no VillShapeWrsh row are dropped by the
        ' inner join.
        OpenReport("Select Number,BarCode,NameArabic AS 'العقار'," _
            & " VillInfo.CDate AS 'تاريخ الاضافة',ADDate AS 'تاريخ الادخال',VillShapeWrsh.ShapeNum AS 'رقم الشكل'," _
            & " VillShapeWrsh.CDate AS 'تاريخ الاضافة في الورش',VillShapeWrsh.SPC_No  AS 'رقم المواصفات',VillShapeWrsh.AREA AS 'المساحة'" _
            & " From VillInfo Inner Join VillShapeWrsh ON VillInfo.Number = VillShapeWrsh.NumberV ", "")
    End Sub

    Private Sub RB_MstagryMstoda_Click(e As Object, n As EventArgs) Handles RB_MstagryMstoda.Click
        ' Only the Mstoda CDate is added, so a property with several Mstoda rows produces rows
        ' that differ only in that date.
        OpenReport("Select Number,BarCode,NameArabic AS 'العقار'," _
             & " VillInfo.CDate AS 'تاريخ الاضافة',ADDate AS 'تاريخ الادخال',Mstoda.CDate AS 'تاريخ الاضافة في المستودعات'" _
             & "  From VillInfo Inner JOIN Mstoda ON VillInfo.Number = Mstoda.NumberV ", "")
    End Sub
    Private Sub RB_MstagryMathra_Click(e As Object, n As EventArgs) Handles RB_MstagryMathra.Click
        ' The query text is the same as in RB_MstagryVill_Click and RB_MstagryAmaer_Click, so all
        ' three produce the same listing.
        OpenReport("Select Number,BarCode,NameArabic AS 'العقار'," _
             & " CDate AS 'تاريخ الاضافة',ADDate AS 'تاريخ الادخال' From VillInfo ", "")
    End Sub
    Private Sub RB_MstagryEstrha_Click(e As Object, n As EventArgs) Handles RB_MstagryEstrha.Click
        ' The Estrha CDate is aliased separately so it does not clash with the VillInfo CDate
        ' column.
        OpenReport("Select Number,BarCode,NameArabic AS 'العقار'," _
            & " VillInfo.CDate AS 'تاريخ الاضافة',ADDate AS 'تاريخ الادخال' ,Estrha.CDate AS 'تاريخ الاقتراح'" _
            & " From VillInfo Inner JOIN Estrha ON VillInfo.Number = Estrha.NumberV ", "")
    End Sub
    Private Sub LinkLabel1_LinkClicked(e As Object, n As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Only hides PnlTest. Nothing here shows it again.
        PnlTest.Visible = False
    End Sub

    Private Sub LinkLabel2_LinkClicked(e As Object, n As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start("")
    End Sub
    Private Sub PnlViwe_VisibleChanged(e As Object, n As EventArgs) Handles PnlViwe.VisibleChanged
        ' VisibleChanged fires on both hiding and showing, so the check limits the reset to when
        ' the panel appears. The zeros are assigned as numbers and converted implicitly to the
        ' text "0".
        If PnlViwe.Visible Then
            SendSucesTx.Text = 0
            SendErrTx.Text = 0
            TxtMsg.Text = ""
        End If
    End Sub
    Private Sub LinkLabel3_LinkClicked(e As Object, n As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Try
            ' OpenSubKey returns Nothing when the key does not exist. The returned key is only
            ' tested here and its values are never read.
            Dim FreedkTbKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("")

            If FreedkTbKey IsNot Nothing Then
                ' When the key exists, a message is shown first, and then the wizard opens
                ' modally. This handler blocks until the wizard is closed.
                ShowMessage("", False, False, My.Resources.MsgInfo, Drawing.Color.Blue)
                My.Forms.WizrdCretDB.ShowDialog()
            Else
                ' This branch runs only when the registry lookup returned Nothing.
                Process.Start("")
            End If
        Catch ex As Exception
            ' Errors from the registry lookup, the dialog or Process.Start end up here. They are
            ' shown right-aligned, with the form's Text as the caption.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Text)
        End Try

    End Sub
    Private Sub RB_MstagryAmaer_Click(e As Object, n As EventArgs) Handles RB_MstagryAmaer.Click
        ' Same query as RB_MstagryVill_Click, listing all VillInfo rows.
        OpenReport("Select Number,BarCode,NameArabic AS 'العقار'," _
                  & " CDate AS 'تاريخ الاضافة',ADDate AS 'تاريخ الادخال' From VillInfo ", "")
    End Sub
    Private Sub RB_MstagryMrakez_Click(e As Object, n As EventArgs) Handles RB_MstagryMrakez.Click
        ' This is the only unjoined RB_Mstagry query that also returns the Mosafa column. Like the
        ' rest, it has no date or user filter, unlike the RB_Mosafat handlers.
        OpenReport("Select Number,BarCode,NameArabic AS 'العقار'," _
                  & " CDate AS 'تاريخ الاضافة',ADDate AS 'تاريخ الادخال',Mosafa AS 'مصدر الاضافة' From VillInfo ", "")
    End Sub

End Class
