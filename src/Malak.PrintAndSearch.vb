' Handles printing, keyboard shortcuts, upkeep of the lookup combos, live search filtering and
' phone dialing for the Malak record form. Search works in three steps. TypFld writes a column
' name into the form-level SearchField, TypSerch chooses prefix or substring matching, and every
' edit of SerchTx rebuilds the MalakBindingSource filter from both. The country, nationality and
' city combos treat a selected value of -1 as a request to open the matching editor dialog, then
' clear and refill that dataset table and select the row the dialog was left on. RefreshData saves
' the given ID to the ini file, reloads through a wait form and moves to the last record.
Partial Public Class Malak
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Column name used by SerchTx_TextChanged to build the filter. Only
    ''' TypFld_SelectedIndexChanged sets it, so it stays Nothing until a field is picked.
    ''' </summary>
    Dim SearchField As String


    ''' <summary>
    ''' Prints owners through the PrntTyp dialog. Only the OK and No results print anything, and any
    ''' exception is routed to ShowReportError.
    ''' </summary>
    Private Sub BPrnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BPrnt.Click
        Try
            Dim Optin As String = ""
            FrmRepV.ReportTA.SelectCommand.CommandText = "Select Id,Name,Surname,NickName,Tel,Mob,Fax,NatId,BirthDate,Country,Nationallity,BirthPlace,Sex,Condition,HusWifName,Job,Bank,BnkAcnt,HnAdress,HomeTele,WrkPlace,WorkTele,Emails,Website,Notes,DoInsert,DoUpdate,BarCode From Malak WHERE Malak.ID>=" & Now.ToString(DateFmt) & " AND Malak.ID<=" & FormatDate(Now, DateFmt) & " AND Malak.ID<=" & CStr(ToInt(MalkIDTx.Text, 0))
            PrntTyp.MsgTxt.Text = "طباعة جميع الملالك؟ علماً بأن عددَهم "
            ' Hiding Cancel leaves the user with the two choices handled by the Select Case below.
            PrntTyp.Cancel_Button.Visible = False
            PrntTyp.ShowDialog()
            ' Both branches run the same query into FrmRepV.AqareDS.Malak. OK adds "ID <= MaxID" (all
            ' owners up to MaxID); No adds "ID = MaxID" (only that owner).
            Select Case PrntTyp.DialogResult
                Case Windows.Forms.DialogResult.OK
                    ' For example, MalkIDTx holding "15" gives "and ID <=15", which is passed to
                    ' ShowReport beside the "Where Malak.ID>0 " clause.
                    Optin = "and ID <=" & CStr(ToInt(MalkIDTx.Text, 0))
                    ShowReport("Select Malak.ID,Name,Surname,Tel,Mob,NatId,BirthDate,Malak.Country,Countries.Name as CountriesName,BirthPlace,Job,Bank,HomeTele,HnAdress,WorkTele,WrkPlace From Malak Inner Join Countries ON Malak.Country=Countries.ID", CStr(0), "", "Where Malak.ID>0 ", Optin, FrmRepV.AqareDS.Malak, "", True, "", Nothing)
                Case Windows.Forms.DialogResult.No
                    Optin = "And ID =" & CStr(ToInt(MalkIDTx.Text, 0))
                    ShowReport("Select Malak.ID,Name,Surname,Tel,Mob,NatId,BirthDate,Malak.Country,Countries.Name as CountriesName,BirthPlace,Job,Bank,HomeTele,HnAdress,WorkTele,WrkPlace From Malak Inner Join Countries ON Malak.Country=Countries.ID", CStr(0), "", "Where Malak.ID>0 ", Optin, FrmRepV.AqareDS.Malak, "", True, "", Nothing)
            End Select
        Catch ex As Exception : ShowReportError(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Function keys call PerformClick on the toolbar buttons, so each shortcut runs the same
    ''' handler as a mouse click. On Error Resume Next keeps an error in that handler from escaping
    ''' the key event.
    ''' </summary>
    Private Sub Malak_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter is suppressed and replaced with a Tab, so it moves focus to the next
                ' control instead of reaching the focused one.
                e.SuppressKeyPress = True : SendKeys.Send("{TAB}")
            Case Keys.F2
                BNew.PerformClick()
            Case Keys.F3
                BEdt.PerformClick()
            Case Keys.F5
                BSav.PerformClick()
            Case Keys.F7
                BFind.PerformClick()
            Case Keys.F8
                BDelt.PerformClick()
            Case Keys.F11
                BPrnt.PerformClick()
            Case Keys.Escape
                BExt.PerformClick()
            ' Arrow keys drive the record navigation buttons: Left goes to MovNxt, Right to
            ' Movprv, Up to MovLast and Down to MovFrst.
            Case Keys.Left
                MovNxt.PerformClick()
            Case Keys.Up
                MovLast.PerformClick()
            Case Keys.Right
                Movprv.PerformClick()
            Case Keys.Down
                MovFrst.PerformClick()
        End Select
    End Sub

    ''' <summary>
    ''' Picks a DigitsOnly variant by the name of the focused control. If there is no active control
    ''' the resulting exception is swallowed and the key passes unchanged.
    ''' </summary>
    Private Sub Malak_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Try
            Select Case ActiveControl.Name
                Case "NationCb", "CountryCb"
                    DigitsOnly(e, "")
                Case "CityCb", "BirthCity", "HnAdress", "WrkPlace"
                    DigitsOnly(e, NtReplace)
                Case "BirthDate"
                    DigitsOnly(e, SlashReplace)
            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' A selected value of -1 opens the Countries editor instead of choosing a country.
    ''' </summary>
    Private Sub CountryCb_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountryCb.SelectionChangeCommitted
        Try
            Dim fExntDic As New Countries
            If CountryCb.SelectedValue = -1 Then
                ' Rows are cleared before Fill so edits and deletions made in the dialog replace
                ' the old rows rather than adding to them. The combo then takes the ID at the
                ' dialog's current position.
                fExntDic.ShowDialog() : ZenmeRixDataSet.Countries.Rows.Clear() : OleDbDataAdapter2.Fill(CType(ZenmeRixDataSet.Countries, DataTable)) : CountryCb.SelectedValue = fExntDic.LstBx("ID", fExntDic.FormBS.Position).Value
            End If
            OpenFile.Filter = "All Files (*.*)|*.jpg;*.jpeg;*.bmp" & CountryCb.SelectedValue & "|Jpeg Files (*.jpg;*.jpeg)|*.jpg;*.jpeg|Bit Map Files (*.bmp)|*.bmp"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text) : Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Follows the country pattern, but the Cities dialog is filtered to the CCode of the selected
    ''' country so it lists only that country's cities. Errors here are ignored without a message.
    ''' </summary>
    Private Sub CityCb_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CityCb.SelectionChangeCommitted
        Try
            Dim fExntDic As New Cities
            If CityCb.SelectedValue = -1 Then : fExntDic.FormBS.Filter = "CCode = " & CountryCb.SelectedValue : fExntDic.ShowDialog() : ZenmeRixDataSet.Cities.Rows.Clear() : OleDbDataAdapter1.Fill(CType(ZenmeRixDataSet.Cities, DataTable)) : CityCb.SelectedValue = fExntDic.LstBx("ID", fExntDic.FormBS.Position).Value : End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Panel5's visibility switches the form between browse and search layouts. Showing it grows
    ''' the client height from 470 to 515 pixels, reveals the FRec count label and relabels and
    ''' recolors BFind.
    ''' </summary>
    Private Sub Panel5_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel5.VisibleChanged
        Try
            If Panel5.Visible = False Then
                FRec.Visible = False : BFind.Text = "رقم الملالك" : BFind.BackColor = NavBCol : ClientSize = New System.Drawing.Size(890, 470)
            Else
                FRec.Visible = True : BFind.Text = "استلام بحث" : BFind.BackColor = WinBCol : ClientSize = New System.Drawing.Size(890, 515)
            End If
        Catch
        End Try
    End Sub

    Private Sub TypFld_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypFld.SelectedIndexChanged
        Try
            ' The date field cannot do prefix matching, so TypSerch is unchecked and disabled for
            ' it. Every other label re-enables it in prefix mode.
            If TypFld.Text = "التاريخ" Then : TypSerch.Checked = False : TypSerch.Enabled = False : TypSerch.Text = "مشابهة" : Else : TypSerch.Checked = True : TypSerch.Enabled = True : End If
            ' Maps the visible label to a column name. A label with no branch leaves SearchField
            ' at its previous value.
            If TypFld.Text = "التاريخ" Then
                SearchField = "BirthDate"
            ElseIf TypFld.Text = "رقم الهوية" Then
                SearchField = "NatId"
            ElseIf TypFld.Text = "البلد" Then
                SearchField = "CitiesName"
            ElseIf TypFld.Text = "البنك" Then
                SearchField = "Bank"
            ElseIf TypFld.Text = "نطاق العمل" Then
                SearchField = "WrkPlace"
            ElseIf TypFld.Text = "الاسم" Then
                SearchField = "Name"
            ElseIf TypFld.Text = "باركود" Then
                SearchField = "BarCode"
            ElseIf TypFld.Text = "كنية الزوجة" Then
                SearchField = "HusWifName"
            ElseIf TypFld.Text = "Ø§Ù„Ù‡Ø§ØªÙ Ø§Ù„Ù…Ù†Ø²Ù„" Then
                SearchField = "HomeTele"
            ElseIf TypFld.Text = "تاريخ الميلاد" Then
                SearchField = "BirthDate"
            ElseIf TypFld.Text = "" Then
                SearchField = ""
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TypSerch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypSerch.CheckedChanged
        Try
            If TypSerch.Checked = True Then TypSerch.Text = "مشابهة" Else TypSerch.Text = "مطابقة"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SerchTx_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SerchTx.TextChanged
        Try
            If IsDBNull(TypFld.Text) Then Exit Sub
            If SerchTx.Text = "" Then MalakBindingSource.Filter = ""
            ' BirthDate is compared with "=" and the typed text is not quoted. The handler exits
            ' before the record count is updated.
            If SearchField = "BirthDate" Then
                MalakBindingSource.Filter = "BirthDate=" & SerchTx.Text : Exit Sub
            End If
            ' Checked gives a prefix match and unchecked a substring match. With SearchField
            ' "Name" and text "Ali" the filter is "Name like 'Ali%'" or "Name like '%Ali%'". The
            ' text is inserted as typed, so a single quote makes the expression invalid and the
            ' Catch clears the filter.
            If TypSerch.Checked = True Then MalakBindingSource.Filter = SearchField & " like '" & SerchTx.Text & "%" & "'" Else MalakBindingSource.Filter = SearchField & " like '" & "%" & SerchTx.Text & "%" & "'"
            If SerchTx.Text = "" Then
                FRec.Text = ""
            Else
                ' The count is read after the filter is applied, so it is the number of matching
                ' rows.
                FRec.Text = "عدد الملالك؟ " & CStr(MalakBindingSource.Count)
            End If
        Catch ex As Exception
            MalakBindingSource.Filter = ""
        End Try
    End Sub

    ''' <summary>
    ''' Same -1 handling as the country combo, reusing the Countries editor and OleDbDataAdapter2
    ''' for nationality.
    ''' </summary>
    Private Sub NationCb_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NationCb.SelectionChangeCommitted
        Try
            Dim fExntDic As New Countries
            If NationCb.SelectedValue = -1 Then
                fExntDic.ShowDialog() : ZenmeRixDataSet.Countries.Rows.Clear() : OleDbDataAdapter2.Fill(CType(ZenmeRixDataSet.Countries, DataTable)) : NationCb.SelectedValue = fExntDic.LstBx("ID", fExntDic.FormBS.Position).Value
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text) : Exit Sub
        End Try
    End Sub

    Private Sub BankNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BankNew.Click
        Try
            Dim aBank As New Bank
            ' The Bank editor always opens here, and the Bank table is cleared and refilled
            ' afterwards so the form's bank list reflects changes made in the dialog.
            aBank.ShowDialog() : ZenmeRixDataSet.Bank.Rows.Clear() : OleDbDataAdapter3.Fill(CType(ZenmeRixDataSet.Bank, DataTable))
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text) : Exit Sub
        End Try
    End Sub

    Private Sub BImag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BImag.Click
        Try
            ' MalkID, ItemID and TypID are assigned before the album opens and are not passed to
            ' its constructor. ItemID takes the same owner ID, and TypID is emptied.
            MalkID = ToInt(MalkIDTx.Text, 0) : ItemID = ToInt(MalkIDTx.Text, 0) : TypID = ""
            Dim AlbumForm As New AlbumAll : AlbumForm.ShowDialog()
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text) : End Try
    End Sub

    Private Sub ButDiale4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButDiale4.Click
        ' The mobile number is dialed with True and empty prefix arguments. The landline and fax
        ' buttons below pass Teltx0 and Teltx1 instead.
        DialNumber.Dial(MobilTx.Text, True, "", "")
    End Sub

    Private Sub ButDiale1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButDiale1.Click
        DialNumber.Dial(HomTelTx.Text, False, Teltx0.Text, Teltx1.Text)
    End Sub

    Private Sub ButDiale2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButDiale2.Click
        DialNumber.Dial(WorkTelTx.Text, False, Teltx0.Text, Teltx1.Text)
    End Sub

    Private Sub ButDiale3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButDiale3.Click
        DialNumber.Dial(FaxNoTx.Text, False, Teltx0.Text, Teltx1.Text)
    End Sub

    Private Sub RefreshData(lastId As Integer)
        Try
            ' Stores the ID under section "Printing", key "Malak" before the reload.
            AppIni.WriteString("Printing", "Malak", CStr(ToInt(CStr(lastId), 0)))
            ' ShowMalak runs behind a modal wait form, which the Using block disposes when it
            ' closes.
            Using WaitFrm As New WaitForm(AddressOf ShowMalak) : WaitFrm.ShowDialog(Me) : End Using
            ' After the reload the label is refreshed from the "Malak" print value, and the
            ' binding moves to the last row.
            ViowRowLbl.Text = PrintValue("Malak") : MalakBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text) : Exit Sub
        End Try
    End Sub
End Class
