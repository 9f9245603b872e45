' Lets the user pick customers from a grid and hands back their e-mail addresses or mobile numbers
' as one semicolon-separated string in AllContact. Picking a group in ContactTel rebuilds FormTA's
' query and refills ZenmeRixDS.Customers, which DGV shows through FormBS. Typing in Serch_Tx
' filters FormBS, and RadioButton2 changes its sort. The user ticks ChekEmail per row (TypSerch
' ticks or clears them all). OK then collects the ticked rows. RadioButton2's caption, not its
' checked state, decides whether e-mail or mobile is collected and which grid column Load shows.
Imports System.Data.OleDb
Public Class ListEmail
    Public AllContact As String = ""
    ''' <summary>The group chosen in ContactTel, as the SQL text value that Saken.SkType is compared with.</summary>
    Private ReadOnly Property ISakType As String
        Get
            ' Doubles any apostrophe and wraps the text in quotes, so G1 becomes 'G1' and O'K
            ' becomes 'O''K'.
            Return "'" & ContactTel.Text.Replace("'", "''") & "'"
        End Get
    End Property

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        Try
            If RadioButton2.Text = "البريد الالكتروني" Then
                For ikj = 0 To DGV.RowCount - 1
                    ' Only ticked rows whose e-mail text contains "@" are kept. Because And
                    ' evaluates both sides, the e-mail cell is read even for unticked rows. An
                    ' e-mail cell holding Nothing makes ToString throw, and the Catch then shows
                    ' the message and leaves the form open.
                    If DGV.Item("ChekEmail", ikj).Value = True And DGV.Item("EmailDG", ikj).Value.ToString.Contains("@") Then
                        AllContact &= DGV.Item("EmailDG", ikj).Value.ToString & ";"
                    End If
                Next
            Else
                For ikj = 0 To DGV.RowCount - 1
                    ' Len must exceed 9, so "0501234567" (10 characters) is kept and "123456789"
                    ' (9) is dropped.
                    If DGV.Item("ChekEmail", ikj).Value = True And Len(DGV.Item("Mobil", ikj).Value.ToString) > 9 Then
                        AllContact &= DGV.Item("Mobil", ikj).Value.ToString & ";"
                    End If
                Next
            End If

            ' Setting DialogResult to OK before closing is what lets the code that showed this
            ' dialog know that AllContact was filled.
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub Serch_Tx_TextChanged(sender As System.Object, e As System.EventArgs) Handles Serch_Tx.TextChanged
        Try
            If RadioButton1.Checked Then
                ' Matches the text anywhere in the column (a % on both sides). Apostrophes are
                ' doubled so the filter expression stays valid.
                FormBS.Filter = "Naam like '%" & Serch_Tx.Text.Replace("'", "''") & "%' "
            ElseIf RadioButton2.Checked And RadioButton2.Text = "البريد الالكتروني" Then
                FormBS.Filter = "Naam2 like '%" & Serch_Tx.Text.Replace("'", "''") & "%' "
            ElseIf RadioButton2.Checked And RadioButton2.Text = "المحمول" Then
                FormBS.Filter = "Mobil like '%" & Serch_Tx.Text.Replace("'", "''") & "%' "
            End If

            ' Shows the form's caption with the number of rows that pass the current filter.
            LstBx_Cont.Text = "عدد : " & Text & " = " & FormBS.Count
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TypSerch_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles TypSerch.CheckedChanged
        Try
            ' DGV is fed by FormBS, so RowCount covers only the rows the current filter lets
            ' through.
            If TypSerch.Checked Then
                For ikj = 0 To DGV.RowCount - 1
                    DGV.Item("ChekEmail", ikj).Value = True
                Next
            Else
                For ikj = 0 To DGV.RowCount - 1
                    DGV.Item("ChekEmail", ikj).Value = False
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub ListEmail_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form without setting DialogResult to OK, so the caller does not treat
        ' AllContact as filled.
        On Error Resume Next
        Select Case e.KeyCode
            Case Windows.Forms.Keys.Escape : Me.Close()
        End Select
    End Sub

    Private Sub ListEmail_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' Puts the cursor in the search box as soon as the dialog appears, so typing filters at
        ' once.
        Serch_Tx.Focus()
    End Sub

    Private Sub ContactTel_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles ContactTel.SelectedValueChanged
        Try
            ' Clears the old rows first, so the next Fill gives only the newly chosen group
            ' instead of merging it with rows from the previous one.
            ZenmeRixDS.Customers.Rows.Clear()

            FormTA.SelectCommand.Connection = Conn

            ' The first two choices list every customer, sorted by Naam or by Saken. "101-KH" also
            ' lists every group, with no SkType filter. The remaining choices keep only rows whose
            ' SkType equals the chosen text, e.g. "G1" gives WHERE Saken.SkType ='G1'. Any text
            ' not listed here leaves CommandText as it was, so Fill reruns the previous query.
            If ContactTel.Text = "الاسم" Then
                ' DISTINCT applies to the whole row, including Saken.Saken, so a customer linked
                ' to two Saken rows appears twice.
                FormTA.SelectCommand.CommandText = "SELECT DISTINCT Saken.Saken, Customers.Naam, Customers.ID, Customers.Mobil, Customers.Mail, Customers.Naam2 FROM (Saken INNER JOIN Customers ON Saken.Onor = Customers.ID) ORDER BY Naam"
            ElseIf ContactTel.Text = "رقم العقد" Then
                FormTA.SelectCommand.CommandText = "SELECT DISTINCT Saken.Saken, Customers.Naam, Customers.ID, Customers.Mobil, Customers.Mail, Customers.Naam2 FROM (Saken INNER JOIN Customers ON Saken.Onor = Customers.ID) ORDER BY Saken"
            ElseIf ContactTel.Text = "101-KH" Then
                FormTA.SelectCommand.CommandText = "SELECT DISTINCT Saken.Saken, Customers.Naam, Customers.ID, Customers.Mobil, Customers.Mail, Customers.Naam2 FROM (Saken INNER JOIN Customers ON Saken.Onor = Customers.ID) ORDER BY Saken.Saken"
            ElseIf ContactTel.Text = "102-KH" Then
                ' ISakType is the chosen group as a quoted SQL text value (Saken.SkType holds the group).
                FormTA.SelectCommand.CommandText = "SELECT DISTINCT Saken.Saken, Customers.Naam, Customers.ID, Customers.Mobil, Customers.Mail, Customers.Naam2 FROM (Saken INNER JOIN Customers ON Saken.Onor = Customers.ID) WHERE Saken.SkType =" & ISakType
            ElseIf ContactTel.Text = "103-KH" Then
                FormTA.SelectCommand.CommandText = "SELECT DISTINCT Saken.Saken, Customers.Naam, Customers.ID, Customers.Mobil, Customers.Mail, Customers.Naam2 FROM (Saken INNER JOIN Customers ON Saken.Onor = Customers.ID) WHERE Saken.SkType =" & ISakType
            ElseIf ContactTel.Text = "104-KH" Then
                FormTA.SelectCommand.CommandText = "SELECT DISTINCT Saken.Saken, Customers.Naam, Customers.ID, Customers.Mobil, Customers.Mail, Customers.Naam2 FROM (Saken INNER JOIN Customers ON Saken.Onor = Customers.ID) WHERE Saken.SkType =" & ISakType
            ElseIf ContactTel.Text = "105-KH" Then
                FormTA.SelectCommand.CommandText = "SELECT DISTINCT Saken.Saken, Customers.Naam, Customers.ID, Customers.Mobil, Customers.Mail, Customers.Naam2 FROM (Saken INNER JOIN Customers ON Saken.Onor = Customers.ID) WHERE Saken.SkType =" & ISakType
            ElseIf ContactTel.Text = "106-KH" Then
                FormTA.SelectCommand.CommandText = "SELECT DISTINCT Saken.Saken, Customers.Naam, Customers.ID, Customers.Mobil, Customers.Mail, Customers.Naam2 FROM (Saken INNER JOIN Customers ON Saken.Onor = Customers.ID) WHERE Saken.SkType =" & ISakType
            ElseIf ContactTel.Text = "107-KH" Then
                FormTA.SelectCommand.CommandText = "SELECT DISTINCT Saken.Saken, Customers.Naam, Customers.ID, Customers.Mobil, Customers.Mail, Customers.Naam2 FROM (Saken INNER JOIN Customers ON Saken.Onor = Customers.ID) WHERE Saken.SkType =" & ISakType
            ElseIf ContactTel.Text = "108-KH" Then
                FormTA.SelectCommand.CommandText = "SELECT DISTINCT Saken.Saken, Customers.Naam, Customers.ID, Customers.Mobil, Customers.Mail, Customers.Naam2 FROM (Saken INNER JOIN Customers ON Saken.Onor = Customers.ID) WHERE Saken.SkType =" & ISakType
            ElseIf ContactTel.Text = "109-KH" Then
                FormTA.SelectCommand.CommandText = "SELECT DISTINCT Saken.Saken, Customers.Naam, Customers.ID, Customers.Mobil, Customers.Mail, Customers.Naam2 FROM (Saken INNER JOIN Customers ON Saken.Onor = Customers.ID) WHERE Saken.SkType =" & ISakType
            ElseIf ContactTel.Text = "110-KH" Then
                FormTA.SelectCommand.CommandText = "SELECT DISTINCT Saken.Saken, Customers.Naam, Customers.ID, Customers.Mobil, Customers.Mail, Customers.Naam2 FROM (Saken INNER JOIN Customers ON Saken.Onor = Customers.ID) WHERE Saken.SkType =" & ISakType
            ElseIf ContactTel.Text = "114-KH" Then
                FormTA.SelectCommand.CommandText = "SELECT DISTINCT Saken.Saken, Customers.Naam, Customers.ID, Customers.Mobil, Customers.Mail, Customers.Naam2 FROM (Saken INNER JOIN Customers ON Saken.Onor = Customers.ID) WHERE Saken.SkType =" & ISakType
            ElseIf ContactTel.Text = "116-KH" Then
                FormTA.SelectCommand.CommandText = "SELECT DISTINCT Saken.Saken, Customers.Naam, Customers.ID, Customers.Mobil, Customers.Mail, Customers.Naam2 FROM (Saken INNER JOIN Customers ON Saken.Onor = Customers.ID) WHERE Saken.SkType =" & ISakType
            ElseIf ContactTel.Text = "G1" Then
                FormTA.SelectCommand.CommandText = "SELECT DISTINCT Saken.Saken, Customers.Naam, Customers.ID, Customers.Mobil, Customers.Mail, Customers.Naam2 FROM (Saken INNER JOIN Customers ON Saken.Onor = Customers.ID) WHERE Saken.SkType =" & ISakType
            ElseIf ContactTel.Text = "G2" Then
                FormTA.SelectCommand.CommandText = "SELECT DISTINCT Saken.Saken, Customers.Naam, Customers.ID, Customers.Mobil, Customers.Mail, Customers.Naam2 FROM (Saken INNER JOIN Customers ON Saken.Onor = Customers.ID) WHERE Saken.SkType =" & ISakType
            End If

            ' Runs the query set above on the shared connection Conn.
            FormTA.Fill(ZenmeRixDS.Customers)

            ' Refreshes the row count after the reload; the Serch_Tx filter still applies to the
            ' new rows.
            LstBx_Cont.Text = "عدد : " & Text & " = " & FormBS.Count
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub ListEmail_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            ' Shows only the grid column matching the mode that OK_Button_Click will collect from.
            If RadioButton2.Text = "البريد الالكتروني" Then
                Mobil.Visible = False
                EmailDG.Visible = True
            Else
                Mobil.Visible = True
                EmailDG.Visible = False
            End If

            ' Sets ContactTel to its first item. This needs the list to hold at least one item; an
            ' empty list raises an error that the Catch reports.
            ContactTel.Text = ContactTel.Items(0)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Try
            ' This event also fires when RadioButton2 is unchecked, which falls through to sorting
            ' by Naam. Only the sort changes here; the filter is rebuilt only on the next edit of
            ' Serch_Tx.
            If RadioButton2.Checked And RadioButton2.Text = "البريد الالكتروني" Then
                FormBS.Sort = "Naam2"
            ElseIf RadioButton2.Checked And RadioButton2.Text = "المحمول" Then
                FormBS.Sort = "Mobil"
            Else
                FormBS.Sort = "Naam"
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
End Class
