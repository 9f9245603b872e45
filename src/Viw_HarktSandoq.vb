''' <summary>
''' Dialog that collects a date range, a payment way and a bank, then turns them into SQL WHERE
''' fragments, a form title and a report name stored in public fields for the caller. Load fills the
''' bank list from the shared connection, and changing the payment way shows or hides the bank
''' picker. OK builds the strings and closes the dialog with DialogResult OK. The caller should read
''' the fields only after an OK result, because a bad date range or an error leaves the dialog open.
''' </summary>
Public Class Viw_HarktSandoq
    Public DatSt_Str, DatPrv_Str, PayWay_Str, Bank_Str, FormTitl_Str, RepNam_Str As String

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Try
            ' Rejects a start date after the end date and keeps the dialog open, leaving the
            ' fields unchanged.
            If DatMen.Value > DatTo.Value Then
                ShowMessage("خطأ فى التاريخ", False, False, My.Resources.MsgError, Color.Blue)
                Exit Sub

            End If

            ' Each fragment starts with " AND " so it can be appended to an existing WHERE clause;
            ' the second is built from the start date alone, with the flag set.
            DatSt_Str = " AND " & DateRangeFilter("BenDat", DatMen, DatTo, False)

            DatPrv_Str = " AND " & DateRangeFilter("BenDat", DatMen, DatMen, True)

            ' Index 0 applies no payment or bank filter. If nothing is selected (index -1), no
            ' branch runs and the fields keep their earlier values.
            If PayWayCB.SelectedIndex = 0 Then
                PayWay_Str = ""
                Bank_Str = ""
                FormTitl_Str = "تقرير حركة الصناديق"
                RepNam_Str = "Rpt_HarktSandoq1"
            ElseIf PayWayCB.SelectedIndex = 1 Then
                ' Single quotes are doubled so the selected text stays inside the SQL string
                ' literal.
                PayWay_Str = " AND PayWay = '" & Replace(Me.PayWayCB.Text, "'", "''") & "' "
                Bank_Str = ""
                FormTitl_Str = " تقرير حركه الصناديق "
                RepNam_Str = "Rpt_HarktSandoq2"
            ElseIf PayWayCB.SelectedIndex = 2 Then
                ' Index 2 matches any pay way containing "شيك" rather than an exact value; from
                ' this index up, the bank filter applies unless "الكل" is chosen.
                PayWay_Str = " AND PayWay LIKE '%شيك%' "
                If BankCB.Text = "الكل" Then
                    Bank_Str = ""
                    FormTitl_Str = " تقرير حركه الصناديق الشيكات "
                    RepNam_Str = "Rpt_HarktSandoq8"
                Else
                    Bank_Str = " AND Bank = '" & Replace(Me.BankCB.Text, "'", "''") & "' "
                    FormTitl_Str = " تقرير " & Me.BankCB.Text & " الصناديق "
                    RepNam_Str = " تقرير " & Me.BankCB.Text
                End If
            ElseIf PayWayCB.SelectedIndex > 2 Then
                PayWay_Str = " AND PayWay = '" & Replace(Me.PayWayCB.Text, "'", "''") & "' "
                If BankCB.Text = "الكل" Then
                    Bank_Str = ""
                    FormTitl_Str = "تقرير " & PayWayCB.Text & " الصناديق "
                    RepNam_Str = "تقرير " & PayWayCB.Text
                Else
                    Bank_Str = " AND Bank = '" & Replace(Me.BankCB.Text, "'", "''") & "' "
                    FormTitl_Str = " تقرير " & Me.BankCB.Text & " " + "وسيلة الدفع" & " " & PayWayCB.Text & " الصناديق "
                    RepNam_Str = " تقرير " & Me.BankCB.Text & " " + "وسيلة الدفع" & " " & PayWayCB.Text
                End If
            End If

            ' Setting DialogResult closes the modal dialog; this step is skipped when an exception
            ' is caught.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub Viw601_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AqareDS.Bank.Rows.Clear()
            Me.BankTA.SelectCommand.Connection = Conn
            Me.BankTA.SelectCommand.CommandText = "Select Name from Bank order by Name asc "
            Me.BankTA.Fill(Me.AqareDS.Bank)
            Me.PayWayCB.Text = "الكل"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub PayWayCB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PayWayCB.SelectedIndexChanged
        Try
            ' Bank controls appear only for index 2 and up, matching the branches in
            ' OK_Button_Click that read BankCB.
            If PayWayCB.SelectedIndex > 1 Then
                BankCB.Visible = True
                BankLb.Visible = True
            Else
                BankCB.Visible = False
                BankLb.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub


End Class
