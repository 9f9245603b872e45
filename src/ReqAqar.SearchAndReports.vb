' Holds the search, lookup and print handlers of the ReqAqar form. Choosing a field in TypFld
' stores a column name or expression in mCurrent_Type and sets up the TypSerch toggle. Typing in
' SerchTx then builds a filter on ReqAqarInfoBindingSource from that field and toggle, and shows
' the match count in FRec, so a field should be chosen before typing. Picking a property type
' fills TypTx and the WaghhCB direction list. Each print menu item passes a record count to
' PrintCustReport, which saves it in settings before showing a wait form.
Partial Public Class ReqAqar
    Inherits Form

    ''' <summary>
    ''' Column name or filter expression placed on the left of every non-order-number filter; it
    ''' keeps its last value when TypFld shows text that no branch handles.
    ''' </summary>
    Private mCurrent_Type As String

    Private Sub DropDownList1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TypFld.SelectedIndexChanged
        Try
            ' Searching by order number turns off the match-mode toggle, because order-number
            ' filtering ignores it and always matches exactly.
            If TypFld.Text = "رقم الطلب" Then
                TypSerch.Checked = False
                TypSerch.Enabled = False
                TypSerch.Text = "بحث بالكود"
            Else
                TypSerch.Checked = True
                TypSerch.Enabled = True
            End If
            If TypFld.Text = "رقم الطلب" Then
                mCurrent_Type = "OrderNo"
            ElseIf TypFld.Text = "اسم مقدم الطلب" Then
                mCurrent_Type = "CusName"
            ElseIf TypFld.Text = "قيمة الايجار" Then
                ' The rent column is wrapped in Convert to a string so the Like filter built in
                ' SerchTx_TextChanged can be applied to it.
                mCurrent_Type = "Convert(Egarpric, 'System.String')"

            ElseIf TypFld.Text = "نوع المحرر" Then
                mCurrent_Type = "docement_type"
            ElseIf TypFld.Text = "الوجهة" Then
                mCurrent_Type = "Wagh"
            ElseIf TypFld.Text = "للفاكس" Then
                mCurrent_Type = "Fax"
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The Checked state is what SerchTx_TextChanged reads; this handler only relabels the toggle
    ''' to match it.
    ''' </summary>
    Private Sub TypSerch_CheckedChanged(sender As Object, e As EventArgs) Handles TypSerch.CheckedChanged
        Try
            If TypSerch.Checked = True Then
                TypSerch.Text = "بحث تام"
            Else
                TypSerch.Text = "بحث جزئي"
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SerchTx_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SerchTx.TextChanged
        Try
            If IsDBNull(TypFld.Text) Then Exit Sub
            ' This clear is followed by the filter rebuild below, so with empty text the field
            ' filter still applies, as Like '%%' or Like '%' (or OrderNo = '' for order numbers).
            If SerchTx.Text = "" Then
                ReqAqarInfoBindingSource.Filter = ""
            End If
            If mCurrent_Type = "OrderNo" Then
                ' Order-number search is always an exact match. Apostrophes are doubled so a quote in the
                ' input cannot end the filter's string literal. Exit Sub skips the record-count
                ' label.
                ReqAqarInfoBindingSource.Filter = "OrderNo = '" & SerchTx.Text.Replace("'", "''") & "'"
                Exit Sub
            Else
                ' Checked matches the text anywhere in the field ('%abc%'); unchecked matches only
                ' values starting with it ('abc%').
                If TypSerch.Checked = True Then
                    ReqAqarInfoBindingSource.Filter = mCurrent_Type & " Like '%" & SerchTx.Text.Replace("'", "''") & "%'"
                Else
                    ReqAqarInfoBindingSource.Filter = mCurrent_Type & " Like '" & SerchTx.Text.Replace("'", "''") & "%'"
                End If
            End If
            If SerchTx.Text = "" Then
                FRec.Text = ""
            Else
                ' Count is read after the filter is set, so it reports only the rows that passed
                ' it.
                FRec.Text = "سجلات تم جلبها " & ReqAqarInfoBindingSource.Count
            End If
        Catch ex As Exception
            ' If building or applying the filter throws, for example while mCurrent_Type is still
            ' Nothing and the expression begins with Like, the list is shown unfiltered.
            ReqAqarInfoBindingSource.Filter = ""
        End Try
    End Sub

    Private Sub NationCb_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles NationCb.SelectionChangeCommitted
        Try
            Dim CustFrm As New Countries
            ' The -1 entry acts as an add-new choice; only it opens the Countries dialog.
            If NationCb.SelectedValue = -1 Then
                CustFrm.ShowDialog()
                ' The table is cleared before refilling so the combo shows the countries as they
                ' stand after the dialog closes, then the dialog's current row is selected.
                Me.ZenmeRixDataSet.Countries.Rows.Clear()
                ZenmeRixDataAdapter.Fill(ZenmeRixDataSet.Countries)
                NationCb.SelectedValue = CustFrm.LstBx.Item("CountryID", CustFrm.FormBS.Position).Value
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub


    Private Sub AqarTypCb_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles AqarTypCb.SelectionChangeCommitted
        ' Any error in this handler is skipped and execution continues with the next statement.
        On Error Resume Next
        ' Each type writes a fixed code into TypTx and picks a direction list; villas and chalets
        ' get the three-item list, the rest the four-item list. Text matching no case leaves TypTx
        ' and WaghhCB unchanged.
        Select Case AqarTypCb.Text
            Case "شقة سكنية"
                TypTx.Text = "2516"
                FillWaghhCB(True)
            Case "فيللا سكنية"
                TypTx.Text = "2914"
                FillWaghhCB(False)
            Case "شاليه"
                TypTx.Text = "2880"
                FillWaghhCB(False)
            Case "عمارة سكنية"
                TypTx.Text = "2690"
                FillWaghhCB(True)
            Case "عمارة تجارية" 'عمارة تجارية
                TypTx.Text = "2830"
                FillWaghhCB(True)
            Case "محل تجاري" 'محل تجاري
                TypTx.Text = "2718"
                FillWaghhCB(True)
            Case "مكتب تجاري" 'مكتب تجاري
                TypTx.Text = "3018"
                FillWaghhCB(True)
            Case "مكتب عقاري" 'مكتب عقاري
                TypTx.Text = "2674"
                FillWaghhCB(True)
            Case "مطعم" 'مطعم
                TypTx.Text = "2730"
                FillWaghhCB(True)
            Case "مصنع" 'مصنع
                TypTx.Text = "272"
                FillWaghhCB(True)
            Case "ورشة" 'ورشة
                TypTx.Text = "3034"
                FillWaghhCB(True)
            Case "مدرسة" 'مدرسة
                TypTx.Text = "2788"
                FillWaghhCB(True)
        End Select
    End Sub

    Private Sub FillWaghhCB(ByVal Sall As Boolean)
        ' Clearing first keeps repeated type picks from adding the entries twice.
        WaghhCB.Items.Clear()
        If Sall Then
            WaghhCB.Items.AddRange(New Object() {"شمال", "بحري",
                "شمالي شرقي", "بحري شرقي"})
        Else
            WaghhCB.Items.AddRange(New Object() {"للشارع", "شمال",
                "بحري"})
        End If
    End Sub


    Private Sub NDataBut_Click(sender As Object, e As EventArgs)
        ' Reuses the nationality handler, so it only does something while NationCb's value is -1.
        NationCb_SelectionChangeCommitted(sender, e)
    End Sub

    Private Sub ButDiale1_Click(sender As Object, e As EventArgs) Handles ButDiale1.Click
        DialNumber.Dial(MobilTx.Text, True, "", "")
    End Sub


    Private Sub PrintCustReport(ByVal Sall As Integer)
        Try
            ' The requested count is stored under Printing/Br before the wait form opens;
            ' afterwards the value read back with PrintValue("Br") is shown in ViowRowLbl.
            AppIni.WriteString("Printing", "Br", CStr(ToInt(CStr(Sall), 0)))
            Using frm As New WaitForm(AddressOf ShowHide)
                ' The wait form runs modally with ShowHide as its callback and is disposed by
                ' Using before the label is updated and the list moves to its last record.
                frm.ShowDialog(Me)
            End Using

            ViowRowLbl.Text = PrintValue("Br")
            ReqAqarInfoBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub PrintFrstR_Click(sender As Object, e As EventArgs) Handles TSM1.Click
        PrintCustReport(1)
    End Sub

    Private Sub PrintFiveR_Click(sender As Object, e As EventArgs) Handles TSM5.Click
        PrintCustReport(5)
    End Sub

    Private Sub PrintTenR_Click(sender As Object, e As EventArgs) Handles TSM10.Click
        PrintCustReport(10)
    End Sub

    Private Sub PrintTwentyFiveR_Click(sender As Object, e As EventArgs) Handles TSM25.Click
        PrintCustReport(25)
    End Sub

    Private Sub PrintFiftyR_Click(sender As Object, e As EventArgs) Handles TSM50.Click
        PrintCustReport(50)
    End Sub

    Private Sub OneHandR_Click(sender As Object, e As EventArgs) Handles TSM100.Click
        PrintCustReport(100)
    End Sub

    Private Sub FiveHandR_Click(sender As Object, e As EventArgs) Handles TSM500.Click
        PrintCustReport(500)
    End Sub

    Private Sub BaleHandR_Click(sender As Object, e As EventArgs) Handles TSM1000.Click
        PrintCustReport(1000)
    End Sub

    Private Sub AllR_Click(sender As Object, e As EventArgs) Handles TSMAll.Click
        ' The All menu item passes 0 rather than a row count.
        PrintCustReport(0)
    End Sub

End Class
