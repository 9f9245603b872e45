' Windows Forms screen for browsing, adding, editing and deleting cities, with each city tied to a
' country. Load fills the Cities and Countries tables through two table adapters on the shared
' connection, and the grid and text boxes follow the FormBS binding source. set_Visibless switches
' between browse and edit modes and applies the permission flags in SettForm.SignAqar. Save and
' delete send SQL through Qr.RunDml and change the bound rows only after it reports success. The
' window caption records whether an update or an insert is pending, so BSav relies on BEdt or BNew
' having run first.
Imports System.Data.OleDb

Public Class Cities

    ''' <summary>
    ''' RunDml reports success by returning "Record(s) Updated"; any other string is the error text shown to the
    ''' user.
    ''' </summary>
    Private ReadOnly Qr As New ClssQyery
    Dim Rslt2 As String

    ''' <summary>
    ''' v1 True means browse mode: the inputs are read-only and the list and country combo can be
    ''' used. v2 True means edit mode. Callers pass 1/0, which VB converts to True/False.
    ''' </summary>
    Private Sub set_Visibless(ByVal v1 As Boolean, ByVal v2 As Boolean)
        Try
            ' A button whose permission word is missing is never enabled here, so it keeps the
            ' False that Cities_Load set.
            If SettForm.SignAqar.Contains("View") = False Then Close()
            If SettForm.SignAqar.Contains("Add") = True Then BNew.Enabled = v1
            If SettForm.SignAqar.Contains("Edit") = True Then BEdt.Enabled = v1
            If SettForm.SignAqar.Contains("Delete") = True Then BDelt.Enabled = v1

            BSav.Enabled = v2 'هحكم فى الاضافة والسكيوريتى كمان
            CountryTx.ReadOnly = v1
            CKeyTx.ReadOnly = v1
            Panel1.Visible = v2
            LstBx.Enabled = v1
            CountryCb.Enabled = v1

            ' BExt_Click checks this exact caption text to choose between cancelling and closing,
            ' so both strings must stay identical.
            If BSav.Enabled = True Then BExt.Text = "إلغاء (Esc)" Else BExt.Text = "إغلاق (Esc)"
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
            Close()
        End Try
    End Sub

    Private Sub Cities_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        On Error Resume Next

        Select Case e.KeyCode

            Case Keys.F2
                BNew.PerformClick()
            Case Keys.F3
                BEdt.PerformClick()
            Case Keys.F5
                BSav.PerformClick()
            Case Keys.F8
                BDelt.PerformClick()
            Case Keys.Escape
                BExt.PerformClick()
            Case Keys.F4, Keys.F6, Keys.F7

        End Select
    End Sub

    Private Sub Cities_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try
            ' Fill appends rows to the table, so clearing first keeps repeated loads from stacking
            ' old rows.
            ZenmeRixDS.Cities.Rows.Clear()
            FormTA.SelectCommand.Connection = Conn
            FormTA.SelectCommand.CommandText = "SELECT * FROM Cities ORDER BY CKey"
            FormTA.Fill(ZenmeRixDS.Cities)

            ZenmeRixDS.Countries.Rows.Clear()
            ParentFormTA.SelectCommand.Connection = Conn
            ParentFormTA.SelectCommand.CommandText = "SELECT * FROM Countries ORDER BY CKey"
            ParentFormTA.Fill(ZenmeRixDS.Countries)

            BNew.Enabled = False
            BEdt.Enabled = False
            BDelt.Enabled = False
            LstBx_Cont.Text = "عدد التسجيلات : " & FormBS.Count

            set_Visibless(1, 0)
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub Panel1_VisibleChanged(sender As Object, e As System.EventArgs) Handles Panel1.VisibleChanged
        ' While the edit panel is shown, the list is 65 pixels shorter, which leaves room for the
        ' panel.
        If Panel1.Visible = True Then LstBx.Size = New Size(377, 270) Else LstBx.Size = New Size(377, 335)
    End Sub

    Private Sub BNew_Click(sender As Object, e As EventArgs) Handles BNew.Click
        Try
            ' AddNew moves the binding to a blank row and can change the combo. Saving and
            ' restoring the value keeps the chosen country for the new city.
            Dim x As Integer = CountryCb.SelectedValue

            FormBS.AddNew()

            CountryCb.SelectedValue = x

            set_Visibless(0, 1)
            Text = "مدينة جديدة"
            CountryTx.Focus()
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BSav_Click(sender As Object, e As EventArgs) Handles BSav.Click
        Try

            Rslt2 = "Record(s) Updated"
            Dim DmlQuery As String

            ' A name must have at least three characters. For example, "AB" (length 2) is rejected
            ' before any SQL runs.
            If Len(CountryTx.Text) < 3 Then
                ShowMessage("يجب ادخال اكثر من 2 )حرفين(", 0, 0, My.Resources.Information, Color.Blue)
                CountryTx.Focus()
                Exit Sub
            End If


            ' The caption set by BEdt_Click selects an UPDATE. Any other caption, such as the one
            ' BNew_Click sets, leads to an INSERT. Single quotes are doubled for the SQL literal,
            ' so O'Neil becomes O''Neil. A non-numeric ID makes Long.Parse throw, and the outer
            ' Catch handles it.
            If Text = "تعديل مدينة" Then
                DmlQuery = "UPDATE Cities SET CCode = " & CountryCb.SelectedValue & ", AName = '" & CountryTx.Text.Replace("'", "''") & "', CKey = '" & CKeyTx.Text.Replace("'", "''") & "' WHERE ID = " & Long.Parse(IDTx.Text.Trim())
                Rslt2 = Qr.RunDml(DmlQuery, False)
                ' On failure this branch returns with no message and stays in edit mode.
                If Rslt2 <> "Record(s) Updated" Then Exit Sub
                set_Visibless(1, 0)
                ' The bound row is committed only after the database reports success.
                FormBS.EndEdit()
            Else
                DmlQuery = "INSERT INTO Cities (CCode, AName, CKey) VALUES ( " & CountryCb.SelectedValue & ", '" & CountryTx.Text.Replace("'", "''") & "', '" & CKeyTx.Text.Replace("'", "''") & "')"
                Rslt2 = Qr.RunDml(DmlQuery, False)
                If Rslt2 = "Record(s) Updated" Then
                    set_Visibless(1, 0)
                    FormBS.EndEdit()

                Else
                    MsgBox(Rslt2, vbInformation + vbMsgBoxRight, MainAqar.Text)
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)

        End Try
    End Sub

    Private Sub Cities_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' If the form closes while editing, the caption is the cancel text, so the pending row is
        ' cancelled.
        BExt.PerformClick()
    End Sub

    Private Sub BExt_Click(sender As Object, e As EventArgs) Handles BExt.Click
        Try
            If BExt.Text = "إلغاء (Esc)" Then
                FormBS.CancelEdit()
                set_Visibless(1, 0)
            Else
                Close()
            End If
            ' Resetting the caption stops a later save from being treated as an update.
            Text = "المدن"
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BDelt_Click(sender As Object, e As EventArgs) Handles BDelt.Click
        Try

            Rslt2 = "Record(s) Updated"
            ' The city name and, below, the ID are read from the grid row at the binding source's
            ' current position.
            ShowMessage("هل أنت متأكد من حتمية حذف مدينة ( " & LstBx.Item("AName", FormBS.Position).Value & " ) ؟", 0, 1, My.Resources.Recycl_Bin, Color.Red)
            If DialogMsg.DialogResult = DialogResult.OK Then
                Rslt2 = Qr.RunDml("DELETE FROM Cities WHERE ID = " & LstBx.Item("ID", FormBS.Position).Value, False)
                If Rslt2 = "Record(s) Updated" Then
                    ' The row is removed from the bound list only after the database delete
                    ' succeeded.
                    FormBS.RemoveCurrent()
                Else
                    MsgBox(Rslt2, vbInformation + vbMsgBoxRight, MainAqar.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BEdt_Click(sender As Object, e As EventArgs) Handles BEdt.Click
        Try

            set_Visibless(0, 1)
            Text = "تعديل مدينة"

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub LstBx_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles LstBx.CellDoubleClick
        ' A double-click closes the form only in browse mode.
        If BSav.Enabled = False Then Close()
    End Sub

    Private Sub CountryCb_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CountryCb.SelectionChangeCommitted

        Dim LastRec As Integer = CountryCb.SelectedValue
        ' Only cities of the chosen country stay visible. If that country has none, a blank row is
        ' added, so the count label shows 1 instead of 0.
        FormBS.Filter = "CCode = " & CountryCb.SelectedValue
        If ToInt(FormBS.Count, 0) = 0 Then FormBS.AddNew()
        CountryCb.SelectedValue = LastRec
        LstBx_Cont.Text = "عدد التسجيلات : " & FormBS.Count 'in case there is filtering
    End Sub

End Class
