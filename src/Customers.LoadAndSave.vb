Partial Public Class Customers
    Inherits Form

    ''' <summary>
    ''' ReuN runs every scalar lookup and DML statement in this part: the next-number query, the
    ''' duplicate check, the stub insert, the id read-back and the full update.
    ''' </summary>
    Private ReadOnly ReuN As New ClssQyery
    ''' <summary>
    ''' Holds the customer number as it was when editing began. BEdt_Click sets it and BNew_Click
    ''' sets it to empty. BSav_Click skips the duplicate check while the number still equals it.
    ''' </summary>
    Dim PrvAmelNo$
    Dim UpdateQ$
    ''' <summary>
    ''' Holds the text RunDml returned. Only the exact text "Record(s) Updated" counts as success
    ''' anywhere in BSav_Click.
    ''' </summary>
    Dim Ver$


    ''' <summary>
    ''' e = True gives browse mode and n = True gives entry mode. Every caller passes opposite
    ''' values: Load, save and cancel pass (True, False), and new and edit pass (False, True). A
    ''' button whose permission token is missing in SignAqar keeps its current state, and
    ''' Customers_Load disables those buttons first so they stay off.
    ''' </summary>
    Private Sub Roles(e As Boolean, n As Boolean)
        Try
            ' Close does not leave this method, so the remaining lines still run on the closing
            ' form.
            If SettForm.SignAqar.Contains("Customers") = False Then Close()
            If SettForm.SignAqar.Contains("Add") = True Then BNew.Enabled = e
            If SettForm.SignAqar.Contains("Edit") = True Then BEdt.Enabled = e
            If SettForm.SignAqar.Contains("Delt") = True Then BDelt.Enabled = e
            ' In a single-line If, the statements joined by the colon all belong to Then, so Tnql
            ' also depends on the "Srch" token.
            If SettForm.SignAqar.Contains("Srch") = True Then BFind.Enabled = e : Tnql.Enabled = e
            If SettForm.SignAqar.Contains("Prnt") = True Then BPrnt.Enabled = e
            BImag.Enabled = e

            BSav.Enabled = n
            BankNamCB.Enabled = n
            PayWayCB.Enabled = n

            BankAccNoTx.ReadOnly = e
            ComisionTx.ReadOnly = e
            AmelNoTx.ReadOnly = e
            AmelNamATx.ReadOnly = e
            IqamaNoTx.ReadOnly = e
            NationCb.Enabled = n
            AdresTx.ReadOnly = e
            DatDP.Enabled = n
            MasdrhaTx.ReadOnly = e
            CountryCb.Enabled = n
            CityCb.Enabled = n
            BankNew.Enabled = n
            HomTelTx.ReadOnly = e
            MobilTx.ReadOnly = e
            JobTx.ReadOnly = e
            WorkTelTx.ReadOnly = e
            EmilTx.ReadOnly = e
            FaxNoTx.ReadOnly = e
            URLTx.ReadOnly = e
            BoxTx.ReadOnly = e
            PBoxTx.ReadOnly = e
            ImpMalk.Enabled = n

            ' Roles clears the mode caption, so BNew_Click and BEdt_Click must set their caption
            ' after calling it.
            Add_New.Text = ""
            DatDP.ShowCheckBox = n
            ' In browse mode the stored date text shows. In entry mode the picker with its check
            ' box shows instead.
            DatTx.Visible = e

            TypFld.Enabled = e
            TypSerch.Enabled = e
            SerchTx.ReadOnly = n
            KafilNoTx.ReadOnly = e
            KafilNamATx.ReadOnly = e
            KafilNationalIDCb.Enabled = n
            KafilAdresATx.ReadOnly = e
            NotsTx.ReadOnly = e
            KafilMobilTx.ReadOnly = e
            KafilDatDP.Enabled = n
            IDCopy.Enabled = n
            KafilDatDP.ShowCheckBox = n
            KafilDatTx.Visible = e
            IDTypTx.Enabled = n
            AmelTypTx.Enabled = n
            KafilMasdrTx.ReadOnly = e

            ' This reads BSav.Enabled, so it must stay after the line that sets it from n.
            ' BExt_Click uses this caption to choose between cancel and close.
            If BSav.Enabled = True Then BExt.Text = "الغاء" Else BExt.Text = "خروج"
            ' The city is saved and restored because changing the filter can change the combo's
            ' selection.
            Dim x As Integer = CityCb.SelectedValue
            ' Browse mode shows all cities so any stored city resolves. Entry mode lists only the
            ' chosen country's cities. For example, country 3 gives "CountryID = 3", and a
            ' non-numeric value gives "CountryID = 0".
            If e = True Then Customers_Images_Cities_DataSet1BindingSource.Filter = "" Else Customers_Images_Cities_DataSet1BindingSource.Filter = "CountryID = " & ToInt(CountryCb.SelectedValue, 0)
            CityCb.SelectedValue = x
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Clears and refills the bound Customers table. Both CusLangu and CountryID are matched to
    ''' BranchId, and idamil is appended directly after that value, so its text becomes part of the
    ''' condition. InputRows also runs this through WaitForm.
    ''' </summary>
    Private Sub FillGrid()
        ZenmeRixDataSet.Customers.Rows.Clear()
        OleDbDataAdapter1.SelectCommand.Connection = Conn
        OleDbDataAdapter1.SelectCommand.CommandText = "SELECT ID from Customers where CusLangu = " & BranchId & " and CountryID =" & BranchId & idamil & " order by AmelNo"
        OleDbDataAdapter1.Fill(ZenmeRixDataSet.Customers)
    End Sub

    Private Sub Customers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The country and city lookups are filled before FillGrid, so the combo boxes can
            ' resolve the ids in the first record shown.
            Tab_Abo_Amel_KafelTableAdapter1.SelectCommand.Connection = Conn
            OleDbDataAdapter3.SelectCommand.Connection = Conn
            OleDbDataAdapter3.SelectCommand.CommandText = "SELECT ID, City, CountryID FROM Cities"
            Tab_Abo_Amel_KafelTableAdapter1.SelectCommand.CommandText = "SELECT ID, Country FROM Countries"

            ' The table is cleared first so a refill does not duplicate rows. BankNew_Click uses
            ' the same pattern.
            ZenmeRixDataSet.Bank.Rows.Clear()
            OleDbDataAdapter2.SelectCommand.Connection = Conn
            OleDbDataAdapter2.SelectCommand.CommandText = "SELECT ID, Bank  FROM BankTable "
            OleDbDataAdapter2.Fill(ZenmeRixDataSet.Bank)

            Tab_Abo_Amel_KafelTableAdapter1.Fill(ZenmeRixDataSet.Countries)
            OleDbDataAdapter3.Fill(ZenmeRixDataSet.Cities)

            ViowRowLbl.Text = PrintValue("Customers1")
            FillGrid()

            BNew.Enabled = False
            BEdt.Enabled = False
            BDelt.Enabled = False
            BFind.Enabled = False
            Tnql.Enabled = False
            BPrnt.Enabled = False
            Roles(True, False)

            ' A position past the end is clamped to the last row. An empty table starts a new
            ' record at once.
            CustomersBindingSource.Position = CustomersBindingSource.Count
            If CustomersBindingSource.Count = 0 Then BNew.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BNew_Click(sender As Object, e As EventArgs) Handles BNew.Click
        Try
            ' The maximum is read before AddNew, so the pending row cannot affect it.
            Dim x As String = ReuN.TxtFn("select Max(AmelNo * 1) from Customers where CusLangu = " & BranchId, False)
            CustomersBindingSource.AddNew()
            KafilDatDP.Checked = False
            DatDP.Checked = False
            PrvAmelNo = ""
            AmelNamATx.Focus()
            Roles(False, True)
            Add_New.Text = "اضافة"
            ' The digits in the maximum are replaced by that number plus one. For example, "41"
            ' gives "42". Replace changes every occurrence of that digit run in the text.
            AmelNoTx.Text = Replace(x, ExtractNumber(x), CStr(ToInt(ExtractNumber(x), 0) + 1))
        Catch ex As Exception
            ' Any exception in the steps above lands here and sets the number to 1 without showing
            ' a message.
            AmelNoTx.Text = 1
        End Try
    End Sub

    Private Sub BEdt_Click(sender As Object, e As EventArgs) Handles BEdt.Click
        Try
            PrvAmelNo = AmelNoTx.Text
            Roles(False, True)
            Add_New.Text = "تعديل"

            ' A picker is checked only when its stored date text parses as a date, so an empty
            ' date stays empty on save unless the user ticks it.
            If IsDate(DatTx.Text) = True Then DatDP.Checked = True Else DatDP.Checked = False
            If IsDate(KafilDatTx.Text) = True Then KafilDatDP.Checked = True Else KafilDatDP.Checked = False
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Doubles single quotes so text fits inside a quoted SQL literal. For example, O'Neil becomes
    ''' O''Neil.
    ''' </summary>
    Private Function SqlTxt(s As String) As String
        Return Replace(s, "'", "''")
    End Function

    Private Sub BSav_Click(sender As Object, e As EventArgs) Handles BSav.Click
        Try
            Ver = "Record(s) Updated"
            ' The pickers are copied into the text boxes first because the UPDATE reads only the
            ' text boxes. An unchecked picker gives empty text.
            If DatDP.Checked = True Then DatTx.Text = DatDP.Value.ToString(DateFmt) Else DatTx.Text = ""
            If KafilDatDP.Checked = True Then KafilDatTx.Text = KafilDatDP.Value.ToString(DateFmt) Else KafilDatTx.Text = ""

            If AmelNoTx.Text.Length < 1 Then ShowMessage("رقم العميل فارغ", False, False, My.Resources.Alert, Color.Blue) : AmelNoTx.Focus() : Exit Sub
            If AmelNamATx.Text.Length < 3 Then ShowMessage("أسم العميل غير مكتمل", False, False, My.Resources.Alert, Color.Blue) : AmelNamATx.Focus() : Exit Sub

            ' A new record has PrvAmelNo set to "", so its number is always checked. An edit is
            ' checked only when its number changed.
            If AmelNoTx.Text <> PrvAmelNo Then
                If ReuN.IntFn("SELECT Count(ID) FROM Customers WHERE AmelNo = '" & SqlTxt(AmelNoTx.Text) & "' and CusLangu = " & BranchId, False) >= 1 Then
                    ShowMessage("رقم العميل مدخل من قبل", False, False, My.Resources.Alert, Color.Blue)
                    Exit Sub
                End If
            End If
            ' A new record gets a stub row first. Its ID is then read back by branch and number,
            ' which relies on the duplicate check above, and the shared UPDATE below fills in the
            ' rest.
            If ToInt(AmelIDTx.Text, 0) < 1 Then
                Ver = ReuN.RunDml("INSERT INTO Customers (CusLangu, CountryID, AmelNo) VALUES ( " & ToInt(BranchId, 0) & ", " & ToInt(BranchId, 0) & ", '" & SqlTxt(AmelNoTx.Text) & "')", False)
                If Ver <> "Record(s) Updated" Then Exit Sub
                AmelIDTx.Text = ReuN.IntFn("SELECT ID FROM Customers WHERE CusLangu = " & BranchId & " and AmelNo = '" & SqlTxt(AmelNoTx.Text) & "'", False)
            End If

            ' Each date goes to two columns: a formatted date value and the raw text.
            UpdateQ = "UPDATE Customers SET CusLangu = " & ToInt(BranchId, 0) &
                        ", CountryID = " & ToInt(BranchId, 0) &
                        ", AmelNo = '" & SqlTxt(AmelNoTx.Text) &
                        "', AmelNamA = '" & SqlTxt(AmelNamATx.Text) &
                        "', Nat = " & ToInt(NationCb.SelectedValue, 0) &
                        ", IqamaNo = '" & SqlTxt(IqamaNoTx.Text) &
                        "', IqamaDat = " & FormatDate(DatTx.Text, "yyyy/MM/dd") &
                        ", IqamaDatTxt = '" & SqlTxt(DatTx.Text) &
                        "', IqamaTyp = '" & SqlTxt(AmelTypTx.Text) &
                        "', IqamaSource = '" & SqlTxt(IDTypTx.Text) &
                        "', IqamaMasdr = '" & SqlTxt(MasdrhaTx.Text) &
                        "', IDCopy = " & ToInt(IDCopy.Value, 0) &
                        ", IqamaJob = '" & SqlTxt(JobTx.Text) &
                        "', PhoneWork = '" & SqlTxt(WorkTelTx.Text) &
                        "', PhoneHome = '" & SqlTxt(HomTelTx.Text) &
                        "', Mobile = '" & SqlTxt(MobilTx.Text) &
                        "', FaxNo = '" & SqlTxt(FaxNoTx.Text) &
                        "', Adres = '" & SqlTxt(AdresTx.Text) &
                        "', Box = '" & SqlTxt(BoxTx.Text) &
                        "', PostCode = '" & SqlTxt(PBoxTx.Text) &
                        "', Cou = " & ToInt(CountryCb.SelectedValue, 0) &
                        ", Cits = " & ToInt(CityCb.SelectedValue, 0) &
                        ", email = '" & SqlTxt(EmilTx.Text) &
                        "', WebSite = '" & SqlTxt(URLTx.Text) &
                        "', KafilNam = '" & SqlTxt(KafilNamATx.Text) &
                        "', KafilNat = " & ToInt(KafilNationalIDCb.SelectedValue, 0) &
                        ", KafilIqamaNo = '" & SqlTxt(KafilNoTx.Text) &
                        "', KafilIqamaDat = " & FormatDate(KafilDatTx.Text, "yyyy/MM/dd") &
                        ", KafilIqamaDatTxt = '" & SqlTxt(KafilDatTx.Text) &
                        "', KafilMasdrAlnsb = '" & SqlTxt(KafilMasdrTx.Text) &
                        "', KafilAdres = '" & SqlTxt(KafilAdresATx.Text) &
                        "', KafilTel = '" & SqlTxt(KafilMobilTx.Text) &
                        "', Notes = '" & SqlTxt(NotsTx.Text) &
                        "', BankNam = '" & SqlTxt(BankNamCB.Text) &
                        "', BankAccNo = '" & SqlTxt(BankAccNoTx.Text) &
                        "', PayWayTable = '" & SqlTxt(PayWayCB.Text) &
                        "', Commision = " & ToDbl(ComisionTx.Text) &
                        " Where ID = " & ToInt(AmelIDTx.Text, 0)

            ' On success the form returns to browse mode and commits the binding edit. On failure
            ' the form stays in entry mode so the user can correct and save again.
            Ver = ReuN.RunDml(UpdateQ, False)
            If Ver = "Record(s) Updated" Then
                Roles(True, False)
                CustomersBindingSource.EndEdit()
            Else
                MsgBox(Ver, vbInformation + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BExt_Click(sender As Object, e As EventArgs) Handles BExt.Click
        Try
            ' Cancel discards the pending binding edit, including a row added by BNew_Click. If no
            ' rows remain, the form closes.
            If BExt.Text = "الغاء" Then
                Roles(True, False)
                CustomersBindingSource.CancelEdit()
                If CustomersBindingSource.Count = 0 Then Close()
            Else
                Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

End Class
