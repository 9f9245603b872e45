' Lets the customer form filter its bound list by a chosen column, and load the other lookup lists
' again after their editing dialogs close. It also fills the person fields from an existing
' Customers1 record, opens the photo album, dials stored numbers and sets how many rows the grid
' loads. TypFld sets SerchField and clears SerchTx. That clear fires SerchTx_TextChanged, which
' builds the CustomersBindingSource filter from SerchField, SerchTx and the TypSerch exact/partial
' toggle. The country handlers treat a SelectedValue of -1 as the entry that opens the Countries
' dialog instead of picking a country.
Partial Public Class Customers
    Inherits Form

    ''' <summary>
    ''' Query helper; ImpMalk_Click reads the fetched record from its Tbl.
    ''' </summary>
    Private ReadOnly Qry As New ClssQyery
    ''' <summary>
    ''' Column name for the text filter; it stays Nothing until a TypFld entry is chosen.
    ''' </summary>
    Private SerchField As String

    ''' <summary>
    ''' The entry mapped to CstName always uses the name filter, so the exact/partial toggle is
    ''' locked for it and unlocked for every other entry.
    ''' </summary>
    Private Sub TypFld_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TypFld.SelectedIndexChanged
        Try
            If TypFld.Text = "الأســــم" Then
                TypSerch.Checked = False
                TypSerch.Enabled = False
                TypSerch.Text = "بحث تام"
            Else
                TypSerch.Checked = True
                TypSerch.Enabled = True
            End If
            ' A TypFld text with no match leaves SerchField at its previous column.
            If TypFld.Text = "الأســــم" Then
                SerchField = "CstName"
            ElseIf TypFld.Text = "الجنسية" Then
                SerchField = "NatName"
            ElseIf TypFld.Text = "رقم الهوية" Then
                SerchField = "IDNo"
            ElseIf TypFld.Text = "صندوق البريد" Then
                SerchField = "Box"
            ElseIf TypFld.Text = "العنوان" Then
                SerchField = "Adress"
            ElseIf TypFld.Text = "G.S.M رقم" Then
                SerchField = "Mobil"
            ElseIf TypFld.Text = "رقم الفاكس" Then
                SerchField = "FaxNo"
            ElseIf TypFld.Text = "المهنة" Then
                SerchField = "Dept"
            ElseIf TypFld.Text = "البريد الإلكترونى" Then
                SerchField = "Emil"
            ElseIf TypFld.Text = "الموقع الإلكترونى" Then
                SerchField = "HomeAdress"
            ElseIf TypFld.Text = "رقم ترخيص وزارة التجارة" Then
                SerchField = "ComZ"
            ElseIf TypFld.Text = "رقم العميل الجمركى" Then
                SerchField = "DoganNo"
            ElseIf TypFld.Text = "رقم الدفتر الضريبى" Then
                SerchField = "Masln"
            End If
            ' Clearing the box raises SerchTx_TextChanged, so the list is filtered again under the
            ' new column.
            SerchTx.Text = ""
        Catch ex As Exception
            MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqar.Text)
        End Try
    End Sub
    Private Sub TypSerch_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TypSerch.CheckedChanged
        Try
            If TypSerch.Checked = True Then
                TypSerch.Text = "بحث تام"
            Else
                TypSerch.Text = "بحث جزئى"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub SerchTx_TextChanged(ByVal sender As Object,
    ByVal e As System.EventArgs) Handles SerchTx.TextChanged
        Try
            If IsDBNull(TypFld.Text) = True Then
                Exit Sub
            End If
            ' The method does not stop here; the filter set below replaces this cleared one.
            If SerchTx.Text = ("") Then
                CustomersBindingSource.Filter = ""
            End If
            ' Name search filters on Customers_Name_A with LIKE and adds no wildcards, so the
            ' typed text must match the whole name unless the user types % or *. It exits before
            ' the count label is updated.
            If SerchField = "CstName" Then
                CustomersBindingSource.Filter = "Customers_Name_A" & " like '" & SerchTx.Text & "'"
                Exit Sub
            End If
            ' For example, "ab" on Mobil gives Mobil= 'ab' in exact mode and Mobil Like '%ab%' in
            ' partial mode.
            If TypSerch.Checked = True Then
                CustomersBindingSource.Filter = SerchField & "= '" & SerchTx.Text & "'"
            Else
                CustomersBindingSource.Filter = SerchField & " Like '%" & SerchTx.Text & "%'"
            End If
            If SerchTx.Text = ("") Then
                FRec.Text = ""
            Else
                FRec.Text = "نتيجة البحث : " & CustomersBindingSource.Count
            End If
        Catch ex As Exception
            ' An invalid filter expression throws, for example when no column has been chosen yet.
            ' The filter is then reset so the whole list shows again.
            CustomersBindingSource.Filter = ""
        End Try
    End Sub
    Private Sub NationCb_SelectionChangeCommitted(ByVal sender As Object,
    ByVal e As System.EventArgs) Handles NationCb.SelectionChangeCommitted
        Try
            Dim s As New Countries
            ' Only the -1 entry opens the dialog; any real country ends the handler.
            If Not NationCb.SelectedValue = -1 Then
                Exit Sub
            End If
            s.ShowDialog()
            ' Rows are cleared first so the reload does not add to the old rows.
            ZenmeRixDataSet.Countries.Rows.Clear()
            Tab_Abo_Amel_KafelTableAdapter1.Fill(ZenmeRixDataSet.Countries)
            ' Selects the row that is current in the dialog's binding source when it closes, so a
            ' country just added or chosen there becomes the selection.
            NationCb.SelectedValue = s.LstBx.Item("ID", s.FormBS.Position).Value
        Catch ex As Exception
            MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqar.Text)
        End Try
    End Sub
    Private Sub KafilNationalIDCb_SelectionChangeCommitted(ByVal sender As Object,
    ByVal e As System.EventArgs) Handles KafilNationalIDCb.SelectionChangeCommitted
        Try
            Dim s As New Countries
            If Not KafilNationalIDCb.SelectedValue = -1 Then
                Exit Sub
            End If
            s.ShowDialog()
            ZenmeRixDataSet.Countries.Rows.Clear()
            Tab_Abo_Amel_KafelTableAdapter1.Fill(ZenmeRixDataSet.Countries)
            KafilNationalIDCb.SelectedValue = s.LstBx.Item("ID", s.FormBS.Position).Value
        Catch ex As Exception
            MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqar.Text)
        End Try
    End Sub
    Private Sub BankNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BankNew.Click
        Try
            Dim s As New Bank
            s.ShowDialog()
            ZenmeRixDataSet.Bank.Rows.Clear()
            OleDbDataAdapter2.Fill(ZenmeRixDataSet.Bank)
        Catch ex As Exception
            MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqar.Text)
        End Try
    End Sub
    Private Sub ImpMalk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImpMalk.Click
        Try
            ' Opens the browse list of this branch's Customers1 records; the OK result and
            ' SelectedCustId are read after it closes.
            ShowBrowse("SELECT CustNo, CustName FROM Customers1 WHERE BranchID = " & BranchId, "CustNo", "CustName")
            If CustBros.DialogResult = DialogResult.OK Then
                Qry.RunQuery("SELECT * FROM Customers1 WHERE CustNo= " & SelectedCustId, False)
                ' If the query returns no row, Rows(0) throws and the message box reports it.
                With Qry.Tbl.Rows(0)
                    AmelNamATx.Text = .Item("CustName").ToString
                    IqamaNoTx.Text = .Item("IDNo").ToString
                    MasdrhaTx.Text = .Item("IDSource").ToString
                    JobTx.Text = .Item("Dept").ToString
                    WorkTelTx.Text = .Item("TelNo").ToString
                    HomTelTx.Text = .Item("HomeNo").ToString
                    MobilTx.Text = .Item("Mobil").ToString
                    FaxNoTx.Text = .Item("FaxNo").ToString
                    AdresTx.Text = .Item("Adress").ToString
                    BoxTx.Text = .Item("Box").ToString
                    PBoxTx.Text = .Item("zip").ToString
                    NationCb.SelectedValue = .Item("NatIDRef").ToString
                    CountryCb.SelectedValue = .Item("CountryIDRef").ToString
                    CityCb.SelectedValue = .Item("CityIDRef").ToString
                    EmilTx.Text = .Item("Emil").ToString
                    URLTx.Text = .Item("HomeAdress").ToString
                    BankNamCB.Text = .Item("BankIDRef").ToString
                    BankAccNoTx.Text = .Item("BankNotes").ToString
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqar.Text)
        End Try
    End Sub
    Private Sub BImag_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BImag.Click
        Try
            ' Passes the customer number to ToInt with a fallback of 0, and puts the table name in
            ' TypID, before the album opens.
            ItemID = ToInt(AmelIDTx.Text, 0)
            TypID = "Customers1"
            Dim PhotoAlbum As New AlbumAll
            PhotoAlbum.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqar.Text)
        End Try
    End Sub
    Private Sub ButDiale4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButDiale4.Click
        ' Mobile numbers pass True and no extra strings; the landline buttons below pass False
        ' with the Teltx0 and Teltx1 values.
        DialNumber.Dial(MobilTx.Text, True, "", "")
    End Sub
    Private Sub ButDiale5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButDiale5.Click
        DialNumber.Dial(KafilMobilTx.Text, True, "", "")
    End Sub
    Private Sub ButDiale1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButDiale1.Click
        DialNumber.Dial(HomTelTx.Text, False, Teltx0.Text, Teltx1.Text)
    End Sub
    Private Sub ButDiale2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButDiale2.Click
        DialNumber.Dial(WorkTelTx.Text, False, Teltx0.Text, Teltx1.Text)
    End Sub
    Private Sub ButDiale3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButDiale3.Click
        DialNumber.Dial(FaxNoTx.Text, False, Teltx0.Text, Teltx1.Text)
    End Sub
    Private Sub InputRows(ByVal RowAdd As Integer)
        Try
            ' Saves the chosen row count under the Printing section, key Customers1. TSMAll passes
            ' 0.
            AppIni.WriteString("Printing", "Customers1", CStr(ToInt(CStr(RowAdd), 0)))
            ' The modal wait form runs FillGrid while it is shown, and Using disposes it
            ' afterwards.
            Using LoadingForm As New WaitForm(AddressOf FillGrid)
                LoadingForm.ShowDialog(Me)
            End Using
            ' The label reads the setting back through PrintValue. MoveLast then puts the last
            ' loaded row in view.
            ViowRowLbl.Text = PrintValue("Customers1")
            CustomersBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqar.Text)
        End Try
    End Sub
    Private Sub TSM1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM1.Click
        Call InputRows(1)
    End Sub
    Private Sub TSM5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM5.Click
        Call InputRows(5)
    End Sub
    Private Sub TSM10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM10.Click
        Call InputRows(10)
    End Sub
    Private Sub TSM25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM25.Click
        Call InputRows(25)
    End Sub
    Private Sub TSM50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM50.Click
        Call InputRows(50)
    End Sub
    Private Sub TSM100_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM100.Click
        Call InputRows(100)
    End Sub
    Private Sub TSM500_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM500.Click
        Call InputRows(500)
    End Sub
    Private Sub TSM1000_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSM1000.Click
        Call InputRows(1000)
    End Sub
    Private Sub TSMAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSMAll.Click
        Call InputRows(0)
    End Sub

End Class
