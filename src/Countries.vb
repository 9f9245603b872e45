''' <summary>
''' Maintains a list of countries with their nation and key values through a bound grid, a search
''' box and new, edit, save, delete and exit buttons. Load fills the bound dataset, and FormStatus
''' then toggles between browse mode and edit mode according to the permission tokens in
''' SettForm.SignAqar. The window title tells BtnSav whether to update or insert, and the exit
''' button's caption tells BtnExit whether to cancel an edit or close. The database is changed only
''' through Clss_Query.RunDml, whose return value "Record(s) Updated" means success; any other
''' returned text is shown to the user as an error.
''' </summary>
Public Class Countries
    Private ReadOnly Clss_Query As New ClssQyery
    ''' <summary>
    ''' Holds the result of the last save or delete; it starts each attempt as the success text so
    ''' that an early exit shows no error box.
    ''' </summary>
    Private sRslt As String

    ''' <summary>
    ''' Status is true for browse mode and Status1 is true for edit mode. Without the "CoN" token
    ''' the form closes. Each of the new, edit and delete buttons is enabled only when its own token
    ''' is present, so a button without a token keeps its current state.
    ''' </summary>
    Private Sub FormStatus(ByVal Status As Boolean, ByVal Status1 As Boolean)
        Try
            If SettForm.SignAqar.Contains("CoN") Then
            Else
                Close()
            End If

            If SettForm.SignAqar.Contains("CoI") Then BNew.Enabled = Status
            If SettForm.SignAqar.Contains("CoU") Then BEdt.Enabled = Status
            If SettForm.SignAqar.Contains("CoD") Then BDelt.Enabled = Status

            BSav.Enabled = Status1
            CountryTx.ReadOnly = Status
            NationTx.ReadOnly = Status
            CKeyTx.ReadOnly = Status
            Panel1.Visible = Status1
            LstBx.Enabled = Status
            Serch_Tx.Enabled = Status

            ' BtnExit reads this caption to choose between cancelling and closing, so the two
            ' strings must stay in step.
            If BSav.Enabled Then
                BExt.Text = "الغاء"
            Else
                BExt.Text = "Esc"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
            Me.Close()
        End Try

    End Sub
    Private Sub Serch_Tx_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Serch_Tx.TextChanged
        ' Doubles single quotes and wraps [, ], * and % in brackets so that they match literally
        ' in the LIKE filter. For example, typing a%b gives Country like '%a[%]b%'.
        Me.FormBS.Filter = "Country like '%" & System.Text.RegularExpressions.Regex.Replace(Serch_Tx.Text.Replace("'", "''"), "[\[\]*%]", "[$0]") & "%'"
        LstBx_Cont.Text = " العدد : " & Me.FormBS.Count
    End Sub
    Private Sub FormUs(ByVal sender As Object, ByVal KeyEventArg1 As KeyEventArgs) Handles MyBase.KeyDown
        ' Any error from a clicked button is ignored here.
        On Error Resume Next
        Select Case KeyEventArg1.KeyCode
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
            Case Keys.F4
            Case Keys.F6
            Case Keys.F7
        End Select
    End Sub
    Private Sub FocFrm(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Serch_Tx.Focus()
    End Sub
    Private Sub LoBrnc(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.ZenmeRixDS.Countries.Rows.Clear()
            Me.FormTA.SelectCommand.Connection = Conn
            Me.FormTA.SelectCommand.CommandText = "SELECT * FROM Countries"
            Me.FormTA.Fill(Me.ZenmeRixDS.Countries)
            ' The buttons are disabled first, so that FormStatus enables only the ones the user
            ' has a permission token for.
            BNew.Enabled = False
            BEdt.Enabled = False
            BDelt.Enabled = False
            LstBx_Cont.Text = " العدد : " & Me.FormBS.Count
            FormStatus(True, False)

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub EdtTexIShw(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.VisibleChanged
        If Panel1.Visible = True Then
            ' Shrinks the grid by 65 pixels while the edit panel is shown.
            LstBx.Size = New Size(377, 270)
        Else
            LstBx.Size = New Size(377, 335)
        End If
    End Sub
    Private Sub BtnInstCon(ByVal sender As System.Object, ByVal e As EventArgs) Handles BNew.Click
        Try
            ' The title is not the edit title, so BtnSav takes the insert branch for this new row.
            Me.FormBS.AddNew()
            FormStatus(False, True)
            Me.Text = " اضافة جنسية جديدة"
            CountryTx.Focus()
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BtnSav(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSav.Click
        Try
            sRslt = "Record(s) Updated"
            If Len(CountryTx.Text) = 0 Then
                ShowMessage("يجب ادخال البلد", False, False, My.Resources.Resources.Info, Color.Blue)
                CountryTx.Focus()
                Exit Sub
            End If

            Dim SqlQury As String
            ' The mode is chosen by comparing the window title with the exact text set in BtnEdt.
            ' Changing either string breaks updates, because they would then run as inserts.
            If Me.Text = "تعديل الجنسيةات" Then
                SqlQury = "UPDATE Countries SET Country= '" & CountryTx.Text.Replace("'", "''") & "' ,CKey= '" & CKeyTx.Text.Replace("'", "''") & "' ,Nation= '" & NationTx.Text.Replace("'", "''") & "' WHERE ID = " & Long.Parse(IDTx.Text, Globalization.CultureInfo.InvariantCulture).ToString(Globalization.CultureInfo.InvariantCulture)
                sRslt = Clss_Query.RunDml(SqlQury, False)
                ' On failure the form stays in edit mode, and Finally shows the returned text.
                If sRslt <> "Record(s) Updated" Then Exit Sub

            Else
                SqlQury = "INSERT INTO Countries  (Country, CKey, Nation)" _
                               & " VALUES('" & CountryTx.Text.Replace("'", "''") & "', '" & CKeyTx.Text.Replace("'", "''") & "', '" & NationTx.Text.Replace("'", "''") & "')"
                sRslt = Clss_Query.RunDml(SqlQury, False)
                If sRslt <> "Record(s) Updated" Then Exit Sub
            End If

            FormStatus(True, False)
            ' Commits the bound row only after the database accepted the change.
            Me.FormBS.EndEdit()
        Catch ex As Exception
            sRslt = ex.Message
        Finally
            If sRslt <> "Record(s) Updated" Then MsgBox(sRslt, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub ExitButton(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Clicking the exit button on close cancels any pending edit on the binding source.
        BExt.PerformClick()
    End Sub
    Private Sub BtnExit(ByVal sender As System.Object, ByVal e As EventArgs) Handles BExt.Click
        Try
            If BExt.Text = "الغاء" Then
                Me.FormBS.CancelEdit()
                FormStatus(True, False)

            Else
                Me.Close()
            End If
            Me.Text = "الجنسيات"
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BtnRemov(ByVal sender As System.Object, ByVal e As EventArgs) Handles BDelt.Click
        Try
            sRslt = "Record(s) Updated"
            ' The confirmation names the Country cell of the grid row at the binding source's
            ' current position.
            ShowMessage("سوف يتم الحذف. هل تريد الاستمرار؟" & vbNewLine & LstBx("Country", Me.FormBS.Position).Value & " ؟", False, True, My.Resources.Resources.Warning, Color.Red)
            If DialogMsg.DialogResult = Windows.Forms.DialogResult.OK Then
                Dim SqlQury As String = "DELETE FROM Countries WHERE ID = " & LstBx("ID", Me.FormBS.Position).Value
                sRslt = Clss_Query.RunDml(SqlQury, False)
                ' The row is removed from the list only when the delete succeeded in the database.
                If sRslt <> "Record(s) Updated" Then Exit Sub
                Me.FormBS.RemoveCurrent()
            End If
        Catch ex As Exception
            sRslt = ex.Message
        Finally
            If sRslt <> "Record(s) Updated" Then MsgBox(sRslt, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BtnEdt(ByVal sender As System.Object, ByVal e As EventArgs) Handles BEdt.Click
        Try
            FormStatus(False, True)
            ' This exact title is what BtnSav checks to run an UPDATE.
            Me.Text = "تعديل الجنسيةات"
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub GetData(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LstBx.CellDoubleClick
        ' A double-click closes the form only in browse mode, while saving is disabled.
        If Not BSav.Enabled Then
            Me.Close()
        End If
    End Sub
End Class
