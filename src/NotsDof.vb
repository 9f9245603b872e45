''' <summary>
''' Saves the note text for the record whose id is in dofid by running UpdateDofNotes through
''' RunDml, then closes the dialog. The caller must set dofid before the button is clicked.
''' </summary>
Public Class NotsDof
    Dim KktFH, SqlText As String
    Public dofid As Integer
    ReadOnly CommQ As New ClssQyery
    Private Sub ButInsrt_Click(e As Object, n As EventArgs) Handles ButInsrt.Click
        Try
            ' Single quotes are doubled so the note stays one SQL string literal. dofid is
            ' appended as a bare number.
            SqlText = "EXEC [UpdateDofNotes] '" & NoteTx.Text.Replace("'", "''") & "'," & dofid
            KktFH = CommQ.RunDml(SqlText, False)
        Catch ex As Exception
            ' The exception text takes the place of RunDml's reply, so Finally reports it like any
            ' other failure.
            KktFH = ex.Message
        Finally
            ' "Record(s) Updated" means success. Otherwise the message shows and the dialog closes
            ' without OK.
            If KktFH = "Record(s) Updated" Then
                DialogResult = DialogResult.OK
                Close()
            Else
                MsgBox(KktFH, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
                Close()
            End If
        End Try
    End Sub
End Class
