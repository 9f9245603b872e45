' Two buttons open the same browse dialog and copy the picked name into their own text box: Bros2
' fills MalkTx and Bros3 fills AmelTx. Both pass identical arguments to ShowBrowse. They then read
' CustBros's DialogResult and BrosNam, so they rely on that dialog's state still being readable
' after ShowBrowse returns.
Partial Public Class Mydany
    Inherits System.Windows.Forms.Form

    Private Sub Bros2_Click(e As Object, n As EventArgs) Handles Bros2.Click
        Try
            ShowBrowse(RamariaSheet.Text & RClass.BtnName, My.Resources.HlpCd1111, My.Resources.TitHlpcd1111)
            ' Only an OK result changes the text box; any other result keeps its current text.
            If My.Forms.CustBros.DialogResult = DialogResult.OK Then
                MalkTx.Text = My.Forms.CustBros.BrosNam.Text

            End If
        Catch ex As Exception
            ' Any exception is shown as a right-aligned information box, with the main form's
            ' caption as its title.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub
    Private Sub Bros3_Click(e As Object, n As EventArgs) Handles Bros3.Click
        Try
            ShowBrowse(RamariaSheet.Text & RClass.BtnName, My.Resources.HlpCd1111, My.Resources.TitHlpcd1111)
            If My.Forms.CustBros.DialogResult = DialogResult.OK Then
                AmelTx.Text = My.Forms.CustBros.BrosNam.Text
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub
End Class
