' Each row-count menu item calls ViowPdf with its fixed number, and the All item passes 0; two
' radio buttons only show a fixed message; and a status combo change calls FldsEptyAkod, but only
' while BSav is enabled.
Partial Public Class Mahal
    Inherits System.Windows.Forms.Form

    Private Sub TSM10_Click(sender As Object, e As EventArgs) Handles TSM10.Click
        ViowPdf(10)
    End Sub

    Private Sub TSM25_Click(sender As Object, e As EventArgs) Handles TSM25.Click
        ViowPdf(25)
    End Sub

    Private Sub TSM50_Click(sender As Object, e As EventArgs) Handles TSM50.Click
        ViowPdf(50)
    End Sub

    Private Sub TSM100_Click(sender As Object, e As EventArgs) Handles TSM100.Click
        ViowPdf(100)
    End Sub

    Private Sub TSM500_Click(sender As Object, e As EventArgs) Handles TSM500.Click
        ViowPdf(500)
    End Sub

    Private Sub TSM1000_Click(sender As Object, e As EventArgs) Handles TSM1000.Click
        ViowPdf(1000)
    End Sub

    Private Sub TSMAll_Click(sender As Object, e As EventArgs) Handles TSMAll.Click
        ' Unlike the other items, All hands ViowPdf zero rather than a positive count.
        ViowPdf(0)
    End Sub

    Private Sub RB_Mstagry_Click(sender As Object, e As EventArgs) Handles RB_Mstagry.Click
        ' Only a message is shown; no form state changes.
        MessageBox.Show("این قسمت در ورژن 2024 فعال می شود")
    End Sub

    Private Sub RB_Mosafat_Click(sender As Object, e As EventArgs) Handles RB_Mosafat.Click
        MessageBox.Show("این قسمت در ورژن 2024 فعال می شود")
    End Sub

    Private Sub AqarStatCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AqarStatCB.SelectedIndexChanged
        ' Skipped while BSav is disabled, so a status change then leaves the fields untouched;
        ' MoagrahCB's checked state is passed through.
        If BSav.Enabled Then FldsEptyAkod(MoagrahCB.Checked)
    End Sub
End Class
