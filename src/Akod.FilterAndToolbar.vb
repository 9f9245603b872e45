Partial Public Class Akod
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the outcome of a companion insert. The exact text "Record(s) Updated" counts as
    ''' success, and the Finally blocks show a message for anything else.
    ''' </summary>
    Dim Error_Text As String
    ' CtrlTxt: the multi-line notes box keeps Enter for a new line. QryEnd: the end of the views' browse queries.
    ' VEXTexts: the quote taken out of a companion before it goes into a SQL literal. DofatEgraat: the companions' list.
    Dim CtrlTxt As String = "NotsTx", QryEnd As String = "", VEXTexts As String = "'", DofatEgraat As String = "SELECT * FROM Customers"
    Private ReadOnly clsqry As New ClssQyery

#Region "Key"

    ''' <summary>
    ''' Shortcuts go through PerformClick, so each key runs the same handler as its button. A button
    ''' that SetComponents has disabled ignores its key, because PerformClick does nothing on a
    ''' control that cannot be selected.
    ''' </summary>
    Private Sub Form_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter is turned into Tab for every control except the one named in CtrlTxt.
                ' Suppressing the key press stops the original Enter from also reaching that
                ' control.
                If Me.ActiveControl.Name <> CtrlTxt Then
                    e.SuppressKeyPress = True
                    SendKeys.Send("{Tab}")
                End If
            Case Keys.F3
                BEdt.PerformClick()
            Case Keys.F5
                BSav.PerformClick()
            Case Keys.F11
                BPrnt.PerformClick()
            Case Keys.Escape
                BExt.PerformClick()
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

#End Region


#Region "Filter"
    ''' <summary>
    ''' Lists the distinct values of one column of vw_dofat and filters the bound contracts by the
    ''' value picked. Itm is used both as a SQL column and as a BindingSource filter column, so it
    ''' must exist in vw_dofat and in the bound table.
    ''' </summary>
    Private Sub Filter(Itm As String)
        Try
            ShowBrowse("SELECT distinct " & Itm & " FROM vw_dofat myview " & QryEnd, "بحث", "اختيار")
            ' The filter changes only when the browse dialog ends with OK; cancelling keeps the
            ' current filter.
            If CustBros.DialogResult = DialogResult.OK Then
                AkodTableBindingSource.Filter = " " & Itm & " like '" & SelectedCustId
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub Amar_Click(sender As Object, e As EventArgs) Handles Amar.Click
        Filter("Amar")
    End Sub

    Private Sub Shaqaq_Click(sender As Object, e As EventArgs) Handles Shaqaq.Click
        Filter("Shaqaq")
    End Sub

    Private Sub Grf_Click(sender As Object, e As EventArgs) Handles Grf.Click
        Filter("Grf")
    End Sub

    Private Sub Mahal_Click(sender As Object, e As EventArgs) Handles Mahal.Click
        Filter("Mahal")
    End Sub

    Private Sub MardLst_Click(sender As Object, e As EventArgs) Handles MardLst.Click
        Filter("MardName")
    End Sub

    Private Sub FillnotEntred(sender As Object, e As EventArgs) Handles VillLst.Click
        Filter("Villname")
    End Sub

    Private Sub FillFates(sender As Object, e As EventArgs) Handles EstrahaLst.Click
        Filter("rent_name")
    End Sub
    Private Sub FillMrakez(sender As Object, e As EventArgs) Handles MazraLst.Click
        Filter("ShowningType")
    End Sub

    Private Sub FillAkarType(sender As Object, e As EventArgs) Handles AradyLst.Click
        Filter("lisences_type")
    End Sub

    Private Sub FillMostodaType(sender As Object, e As EventArgs) Handles WrshLst.Click
        Filter("admin_name")
    End Sub
    Private Sub FillstaType(sender As Object, e As EventArgs) Handles MostodaLst.Click
        Filter("form_typ")
    End Sub

    ''' <summary>
    ''' Opens the payments list for the current contract. ToInt with a default of 0 makes an empty
    ''' or non-numeric number give "where rent_id = 0".
    ''' </summary>
    Private Sub Filter2(sender As Object, e As EventArgs) Handles BDofat.Click
        Dim CustBros_new As New DofatEgr
        CustBros_new.dofat_feltr = "  where rent_id = " & ToInt(AkdNoTx.Text, 0) & " "
        CustBros_new.ShowDialog()
    End Sub
    'TEXT CHANGED
    Private Sub DofatMebClspName_TextChanged(sender As Object, e As EventArgs) Handles AkodTableBindingSource.ListChanged
        Try
            If AkodTableBindingSource.Filter = "" Then
                BFltr.Visible = False
            Else
                BFltr.Visible = True
            End If
            MonteTx.Text = FormatNumber(MonteTx.Text, 2)
        Catch
        End Try
    End Sub
    Private Sub Export_Click(sender As Object, e As EventArgs) Handles BFltr.Click
        ' Clearing the filter raises ListChanged, which hides BFltr again.
        AkodTableBindingSource.Filter = ""
    End Sub

#End Region
    Private Sub BBck_Click(sender As Object, e As EventArgs) Handles BExt.Click

        Try
            ' BExt has two roles, chosen by its caption. SetComponents gives it this caption
            ' whenever BReNew is disabled. In that case the click drops the pending edit and
            ' returns to read-only mode; with the other caption it just closes.
            If BExt.Text = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(132728) Then

                AkodTableBindingSource.CancelEdit()
                SetComponents(True, False)
                ' After CancelEdit removes an uncommitted new row from an empty list, there is no
                ' record left to show, so the form closes.
                If (AkodTableBindingSource.Count = 0) Then
                    Me.Close()
                End If
            Else
                Me.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

#Region "Exports"
    Private Sub BExcel_Click(sender As Object, e As EventArgs) Handles AkdNoLst.Click

        Try
            ShowBrowse("SELECT myview.rent_id, myview.Akd_sqft, myview.Mb3_sqft FROM vw_wodat myview   where rent_id = " & QryEnd, "رقم العقد", "تصدير الى اكسيل")
            If CustBros.DialogResult = DialogResult.OK Then
                AkodTableBindingSource.Filter = "rent_id = " & SelectedCustId
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

#End Region

#Region "Action"
    Private Sub Mrakez_Click(sender As Object, e As EventArgs) Handles Mrakez.Click
        Filter("Mrakez")
    End Sub

    Private Sub BEdtShrot_Click(sender As Object, e As EventArgs) Handles BEdtShrot.Click
        Dim bb As New Shrot
        bb.ShowDialog()
    End Sub

    ''' <summary>
    ''' The period type selects the interval string used with DateDiff and DateAdd. For example, 3
    ''' weeks calls Insertako("ww", 3), and 2 years calls Insertako("m", 24). With no type selected,
    ''' type stays "".
    ''' </summary>
    Private Sub BSav_Click(sender As Object, e As EventArgs) Handles BSav.Click
        Try
            Dim type As String = ""

            ' PirodTypCB: 0 days, 1 weeks, 2 months, 3 years; a year counts as 12 months.
            If PirodTypCB.SelectedIndex = 3 Then
                type = "yyyy"
            ElseIf PirodTypCB.SelectedIndex = 2 Then
                type = "m"
            ElseIf PirodTypCB.SelectedIndex = 0 Then
                type = "d"
            ElseIf PirodTypCB.SelectedIndex = 1 Then
                type = "ww"
            End If
            ' Passing years as months means the installment count is based on month boundaries. A
            ' value of n is then always a count of that interval.
            If type = "yyyy" Then
                Insertako("m", 12 * PirodRqmTx.Value)
            Else
                Insertako(type, PirodRqmTx.Value)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' A form-level KeyPress checks which control is active. The contract number accepts only
    ''' digits, and the two amount boxes also allow the "." passed as the extra character.
    ''' </summary>
    Private Sub Number_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress

        On Error Resume Next
        Select Case Me.ActiveControl.Name
            Case "AkdNoTx"
                DigitsOnly(e, "")
            Case "AqarKdmRkmTx", "MonteTx"
                DigitsOnly(e, ".")
        End Select

    End Sub
#Region "Mrafqeen Word"
    ''' <summary>
    ''' Builds a WHERE clause from the comma-separated MrafqeenTx. Each entry longer than 3
    ''' characters after trimming becomes Col = 'Str + entry' with quotes removed, and the entries
    ''' are joined by OR. Mid(Lst, 5) drops the leading " OR ". Example: "1234,56,7890" with Col c
    ''' and Str "=" gives " where c = '=1234' OR c = '=7890'".
    ''' </summary>
    Private Function FaqraList(Col As String, Str As String) As String
        On Error Resume Next

        Dim tb As String = MrafqeenTx.Text
        Dim Lst As String = ""
        Dim Wrd As String
        For Each Wrd In tb.Split(",")
            If Len(Trim(Wrd)) > 3 Then
                Lst = Lst + " OR " + Col + " = '" + Str & Replace(Wrd, VEXTexts, "") & "'"
            End If
        Next
        If Len(MrafqeenTx.Text) > 3 Then
            FaqraList = " where " & Mid(Lst, 5)
        Else
            FaqraList = ""
        End If
    End Function

    Private Sub MrafqeenSelct_Click(sender As Object, e As EventArgs) Handles MrafqSelct.Click
        Try
            Error_Text = "Record(s) Updated"
            ' The companions query is DofatEgraat plus that clause. When MrafqeenTx is 3
            ' characters or shorter, the clause is empty and every Customers row is listed.
            Mrafqeen.FormTA.SelectCommand.CommandText = DofatEgraat & FaqraList("vw_dofat.form_master_name", "=")
            Mrafqeen.Text = "اختيار منطقه"
            If Mrafqeen.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' This handler appends the dialog's text to the current values and adds the
                ' counts, so repeated picks accumulate. The insert then records the combined
                ' values.
                MrafqeenTx.Text = MrafqeenTx.Text + Mrafqeen.MrafqeenTx.Text
                MrafqeenAddTx.Text = ToInt(MrafqeenAddTx.Text, 0) + ToInt(Mrafqeen.MrafqeenAddTx.Text, 0)
                MrafqeenTypTx.Text = MrafqeenTypTx.Text + Mrafqeen.MrafqeenTypTx.Text
                Error_Text = clsqry.RunDml("INSERT INTO form_line (form_master, lines_date, lines,  admin_master_rakm, lissences_type) VALUES( " _
                                           & MrafqeenTx.Text & ",'" & MrafqeenTypTx.Text & "', " & ToInt(MrafqeenAddTx.Text, 0) & ",'" & TypTx.Text & "','" & AqarIDTx.Text & "')", False)
            End If
        Catch ex As Exception
            Error_Text = ex.Message
        Finally
            ' A cancelled dialog leaves Error_Text at the success text, so no message is shown. A
            ' RunDml failure or an exception shows its text.
            If Error_Text <> "Record(s) Updated" Then
                MsgBox(Error_Text, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Works like MrafqeenSelct but matches AkrarIradaSup with no prefix. With no usable entries,
    ''' it falls back to rows whose AkrarIradaSup is empty. On OK it replaces the three boxes
    ''' instead of appending to them.
    ''' </summary>
    Private Sub AddAkrarIrada(sender As Object, e As EventArgs) Handles MrafqViw.Click
        Try
            Error_Text = "Record(s) Updated"
            Dim aa As String
            If FaqraList("vw_dofat.AkrarIradaSup", "") = "" Then
                aa = " where AkrarIradaSup = ''"
            Else
                aa = FaqraList("vw_dofat.AkrarIradaSup", "")
            End If
            Mrafqeen.FormTA.SelectCommand.CommandText = DofatEgraat & aa

            Mrafqeen.Text = "اختيار منطقه" & AmelNamATx.Text
            Mrafqeen.MrafqeenTypTx.Text = MrafqeenTypTx.Text
            If Mrafqeen.ShowDialog = Windows.Forms.DialogResult.OK Then
                MrafqeenTx.Text = Mrafqeen.MrafqeenTx.Text
                MrafqeenAddTx.Text = ToInt(Mrafqeen.MrafqeenAddTx.Text, 0)
                MrafqeenTypTx.Text = Mrafqeen.MrafqeenTypTx.Text
                Error_Text = clsqry.RunDml("INSERT INTO form_line (form_master, lines_date, lines,  admin_master_rakm, lissences_type) VALUES( " _
                                           & MrafqeenTx.Text & ",'" & MrafqeenTypTx.Text & "', " & ToInt(MrafqeenAddTx.Text, 0) & ",'" & TypTx.Text & "','" & AqarIDTx.Text & "')", False)
            End If
        Catch ex As Exception
            Error_Text = ex.Message
        Finally
            If Error_Text <> "Record(s) Updated" Then
                MsgBox(Error_Text, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If
        End Try
    End Sub

    Private Sub Mrafqeen_Click(sender As Object, e As EventArgs) Handles MrafqAdd.Click

        Dim Cust_New As New Customers
        Cust_New.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        Cust_New.Dispose()
    End Sub

    Private Sub BMrafqeen_Click(sender As Object, e As EventArgs) Handles MrafqeenAddTx.TextChanged
        On Error Resume Next
        ' Keeps the button caption in step with the count; empty or non-numeric text shows 0.
        BMrafqeen.Text = "اضافه " & ToInt(MrafqeenAddTx.Text, 0)
    End Sub
#End Region

End Class
