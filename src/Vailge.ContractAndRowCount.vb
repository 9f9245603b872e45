' Links a property record on this form to a sale contract and controls how many rows the main list
' shows. Opening the contract dialog either views the existing contract or, when MoagrahCB is
' unchecked, pre-fills a new one from the form's property, owner, VAT and price boxes. When the
' dialog closes, the database is queried for the newest contract number of the TypAkodNo type on
' this property, and CheckNumAkod sets the captions and colors to match. The row-count menu items
' all go through SetMainCount, which saves the count to the settings file and reloads the data
' behind a wait form.
Partial Public Class Vailge
    Inherits System.Windows.Forms.Form
    ' Type code of this kind of property, as MnSerch names it (Case "3018" opens VailgeDGV).
    Private Const TypAkodNo As Integer = 3018

    ''' <summary>
    ''' Chooses the contract button and check box captions from the property status in AqarStatCB,
    ''' with e selecting the wording for a linked contract (True) or an unlinked one (False). A
    ''' status other than the three listed leaves both caption strings unassigned. On Error Resume
    ''' Next lets the remaining assignments run if one of them fails.
    ''' </summary>
    Private Sub CheckNumAkod(e As Boolean)
        Dim _txAkdBtn, _AkdBtnTxt As String
        On Error Resume Next
        Select Case AqarStatCB.Text
            Case "هامش"
                If e = True Then
                    _txAkdBtn = "الغاء فاتورة المبيعات"
                    _AkdBtnTxt = "رقم فاتورة المبيعات"
                Else
                    _txAkdBtn = "فاتورة مبيعات"
                    _AkdBtnTxt = "رقم فاتورة مبيعات"
                End If
            Case "عقار"
                If e = True Then
                    _txAkdBtn = "الغاء العقار"
                    _AkdBtnTxt = "رقم العقار"
                Else
                    _txAkdBtn = "عقار"
                    _AkdBtnTxt = "رقم العقار "
                End If

            Case "تقسيم عقار"
                If e = True Then
                    _txAkdBtn = "الغاء تقسيم العقار"
                    _AkdBtnTxt = "رقم تقسيم العقار"
                Else
                    _txAkdBtn = "تقسيم العقار"
                    _AkdBtnTxt = "رقم تقسيم العقار"
                End If


        End Select
        AqdEgar.Text = _txAkdBtn
        MoagrahCB.Text = _AkdBtnTxt
        ' True also writes a fixed marker into RaqmTx and colors the check box pale green, while
        ' False clears RaqmTx and colors it light coral, so the color shows whether a contract is
        ' linked.
        If e = True Then
            RaqmTx.Text = "ملغي"

            MoagrahCB.BackColor = Drawing.Color.PaleGreen
        Else
            RaqmTx.Text = ""
            MoagrahCB.BackColor = Drawing.Color.LightCoral

        End If


    End Sub
    Private Sub AqdEgar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AqdEgar.Click
        Try
            ' The dialog is filtered to the serial number currently shown in AkdNoTx.
            Dim VailgFrm As New Akod With {.AkodFiltr = "الرقم التسلسلى = " _
                + AkdNoTx.Text + " AND 1=1"}
            ' The dialog's property, owner and price fields are preset only when no contract is
            ' linked yet.
            If MoagrahCB.Checked = False Then
                VailgFrm.typidx = CalendarIndex(AqdEgar)
                PresetAkod = True
                VailgFrm.AqarIdAkod = ToInt(AqarIDTx.Text, 0)
                VailgFrm.TypAkod = "بيع"
                VailgFrm.AqarNoAkod = AqarNoTx.Text
                VailgFrm.AqarNamAkod = AqarNamATx.Text
                ' The combined key is the type text, then the property ID, then a space. For
                ' example, ID 42 gives the type text followed by "42 ".
                VailgFrm.AqarIdMultiAkod = VailgFrm.TypAkod +
                    CStr(VailgFrm.AqarIdAkod) + " "
                VailgFrm.MalkIdAkod = ToInt(MalkIDTx.Text, 0)
                VailgFrm.MalkNoAkod = MalkNoTx.Text
                VailgFrm.MalkNamAkod = MalkNamATx.Text
                VailgFrm.MultiAkod = 1
                VailgFrm.VatTaxAkod = ToDbl(VatTaxTx.Text)
                VailgFrm.PricEgarAkod = ToDbl(EgarPricTx.Text)

            End If

            ' The dialog is modal, so the lookup below runs only after the user closes it. It is
            ' disposed straight away because it is not reused.
            VailgFrm.ShowDialog()
            VailgFrm.Dispose()
            ' Sorting by ID descending puts the most recently inserted contract of this type for
            ' the property first. A non-blank result marks the form as linked and shows the
            ' number, and a blank one clears both.
            Dim _akodNo As String = Qry.TxtFn("SELECT AkdNo FROM AkodTbl WHERE TypAkod = " _
+ CStr(TypAkodNo) _
+ " AND AqarID = " + CStr(ToInt(AqarIDTx.Text, 0)) _
+ " ORDER BY ID DESC", False)
            If Trim(_akodNo).Length > 0 Then
                MoagrahCB.Checked = True
                CheckNumAkod(True)
                AkdNoTx.Text = _akodNo
            Else
                MoagrahCB.Checked = False
                CheckNumAkod(False)
                AkdNoTx.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information,
                   MainAqar.Text)
        End Try
    End Sub

    Private Sub AkdNoTx_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles AkdNoTx.LinkClicked
        ' Reopens the contract dialog through the button's click handler, but only when a contract
        ' number is shown.
        If AkdNoTx.Text.Length > 0 Then AqdEgar.PerformClick()
    End Sub

    ''' <summary>
    ''' The count goes through ToInt before being written under the "MainCount" section. The reload,
    ''' label refresh and move to the last row then happen in that order.
    ''' </summary>
    Private Sub SetMainCount(count As Integer)
        Try
            AppIni.WriteString("MainCount", "بيع",
            CStr(ToInt(CStr(count), 0)))
            ' FMap runs under a modal wait form, so the data is rebuilt before ViowRowLbl and the
            ' binding position are updated.
            Using _Frm As New WaitForm(AddressOf FMap) : _Frm.ShowDialog(Me) : End Using
            ViowRowLbl.Text = PrintValue("بيع")
            VailgeBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information,
                   MainAqar.Text)
        End Try
    End Sub

    Private Sub TSM1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM1.Click
        SetMainCount(1)
    End Sub

    Private Sub TSM5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM5.Click

        SetMainCount(5)
    End Sub

    Private Sub TSM10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM10.Click

        SetMainCount(10)
    End Sub

    Private Sub TSM25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM25.Click
        SetMainCount(25)

    End Sub

    Private Sub TSM50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM50.Click
        SetMainCount(50)
    End Sub

    Private Sub TSM100_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM100.Click
        SetMainCount(100)
    End Sub

    Private Sub TSM500_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM500.Click
        SetMainCount(500)
    End Sub

    Private Sub TSM1000_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM1000.Click
        SetMainCount(1000)
    End Sub

    Private Sub TSMAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSMAll.Click
        ' This item stores 0 rather than a row number.
        SetMainCount(0)
    End Sub

    Private Sub RB_Mstagry_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Mstagry.Click
        PrintCustomerBills("AqarTbl", "بيع")
    End Sub

    Private Sub RB_Mosafat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Mosafat.Click
        Try
            ' Replaces the report adapter's query before ShowReport fills the Vailge table. The
            ' query keeps rows of the TypAkodNo type whose AkodDate falls between today's date and
            ' its Hijri form, both formatted with DateFmt.
            FrmRepV.ReportTA.SelectCommand.CommandText =
                "SELECT * FROM QryAqar WHERE CDate(AkodDate) BETWEEN Cdate('" +
            Now.ToString(DateFmt) +
            "') And cDate('" +
            ToHijri(Now, DateFmt) +
        "') AND TypAkod = " + CStr(TypAkodNo)
            Dim p = "Qaryb = " +
                        CStr(WorkYear)
            ShowReport("QryAqr", CStr(0), "بيع",
                                 "AqarTbl",
            p,
                FrmRepV.AqareDS.Vailge,
            "qrAqar.rdlc", True, "", Nothing)
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try

    End Sub

    Private Sub AqarStatCB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AqarStatCB.SelectedIndexChanged
        ' Captions are refreshed for the current check state only while BSav is enabled.
        If BSav.Enabled = True Then CheckNumAkod(MoagrahCB.Checked)
    End Sub
End Class
