' Lets the user choose how many records the form shows, save that choice to the app settings and
' reload the data while a modal wait dialog runs. Every size menu item goes through SortNo8. After
' the reload, SortNo8 refreshes a label and moves the binding to the last record. Two report
' buttons print from this form. A status combo change refreshes the contract caption.
Partial Public Class Arady
    Inherits System.Windows.Forms.Form

    Private Sub AkdNoTx_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles AkdNoTx.LinkClicked
        ' The link does nothing while its text is empty; otherwise it acts as a click on AqdEgar.
        If AkdNoTx.Text.Length > 0 Then AqdEgar.PerformClick()
    End Sub


    Sub SortNo8(x As Integer)
        Try

            ' The count is saved to the settings before the reload, so LoadAradyData can read the
            ' new value.
            AppIni.WriteString(SqlString(171472), SqlString(272), CStr(ToInt(CStr(x), 0)))

            ' ShowDialog blocks until LoadAradyData finishes, so the label update and MoveLast see
            ' the reloaded data; Using disposes the wait form afterwards.
            Using frm2 = New WaitForm(AddressOf LoadAradyData)
                frm2.ShowDialog(Me)
            End Using
            ViowRowLbl.Text = PrintValue(SqlString(272))

            AradyBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TSM1_Click(sender As Object, e As EventArgs) Handles TSM1.Click
        SortNo8(1)
    End Sub

    Private Sub TSM5_Click(sender As Object, e As EventArgs) Handles TSM5.Click
        SortNo8(5)
    End Sub

    Private Sub TSM10_Click(sender As Object, e As EventArgs) Handles TSM10.Click
        SortNo8(10)
    End Sub

    Private Sub TSM25_Click(sender As Object, e As EventArgs) Handles TSM25.Click
        SortNo8(25)
    End Sub

    Private Sub TSM50_Click(sender As Object, e As EventArgs) Handles TSM50.Click
        SortNo8(50)
    End Sub

    Private Sub TSM100_Click(sender As Object, e As EventArgs) Handles TSM100.Click
        SortNo8(100)
    End Sub

    Private Sub TSM500_Click(sender As Object, e As EventArgs) Handles TSM500.Click
        SortNo8(500)
    End Sub

    Private Sub TSM1000_Click(sender As Object, e As EventArgs) Handles TSM1000.Click
        SortNo8(1000)
    End Sub

    Private Sub TSMAll_Click(sender As Object, e As EventArgs) Handles TSMAll.Click
        ' The All item passes 0 rather than a row count.
        SortNo8(0)
    End Sub

    Private Sub RB_Mstagry_Click(sender As Object, e As EventArgs) Handles RB_Mstagry.Click

        PrintCustomerBills(SqlString(176804), SqlString(272))
    End Sub

    Private Sub RB_Mosafat_Click(sender As Object, e As EventArgs) Handles RB_Mosafat.Click
        Try
            ' The query text is set before ShowReport and joins today's date in DateFmt form, its
            ' Hijri form and WorkYear.
            FrmRepV.ComTA.SelectCommand.CommandText = SqlString(140308) + Now.ToString(DateFmt) + SqlString(140366) + ToHijri(Now, DateFmt) + SqlString(187024) + CStr(WorkYear)

            Dim MSTAGR As String = SqlString(187160) + CStr(WorkYear)

            ShowReport(SqlString(187788), CStr(0), SqlString(272), SqlString(187820), MSTAGR, FrmRepV.AqareDS.Arady,
                                            SqlString(141010), True, "", Nothing)

        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub

    Private Sub AqarStatCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AqarStatCB.SelectedIndexChanged
        ' The caption is refreshed only while the save button is enabled.
        If (BSav.Enabled) Then
            SetAqdCaption(MoagrahCB.Checked)

        End If
    End Sub

End Class
