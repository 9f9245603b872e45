' Maps function keys to the form's buttons and deletes the current picture record. After
' confirmation, a delete statement is built from the item and type fields. Only when it returns
' the preset result string is the shown image released, the binding row removed and the file
' deleted; any other result or exception text is shown in a message box.
Imports System.IO

Partial Public Class Album
    Inherits System.Windows.Forms.Form

    Private ReadOnly Query As New ClssQyery
    Private ResultMessage As String
    Private DeletedPath As String
    Private CurrentPicturePath As String

    Private Sub Album_KeyDown(e As Object, n As KeyEventArgs) Handles MyBase.KeyDown
        ' Any error raised while a clicked button's handler runs is skipped, so a key press never
        ' throws.
        On Error Resume Next
        Select Case n.KeyCode
            Case Keys.F2
                BNew.PerformClick()

            Case Keys.F3
                BEdt.PerformClick()

            Case Keys.F5
                BSav.PerformClick()
            Case Keys.F8
                BDelt.PerformClick()
            Case Keys.F9
                LoadPic.PerformClick()
            Case Keys.Escape
                BExt.PerformClick()

            ' These keys are matched but do nothing.
            Case Keys.F4
            Case Keys.F6
            Case Keys.F7
        End Select
    End Sub

    Private Sub BDelt_Click(e As Object, n As EventArgs) Handles BDelt.Click
        Try
            ' Preset to the success string so a cancelled dialog shows no message in Finally.
            ResultMessage = StringStore.StringTable.Read(130146)
            ShowMessage(StringStore.StringTable.Read(392654), False, True, My.Resources.Warning16, Color.Red)
            If DialogMsg.DialogResult = System.Windows.Forms.DialogResult.OK Then
                ' The path is kept before the row is removed.
                DeletedPath = CurrentPicturePath
                ' Single quotes are doubled so the field text stays inside quoted literals.
                ResultMessage = Query.RunDml(StringStore.StringTable.Read(135298) + ItemIDTx.Text.Replace("'", "''") + StringStore.StringTable.Read(135366) + TypTx.Text.Replace("'", "''") + StringStore.StringTable.Read(133862), False)
                If ResultMessage = StringStore.StringTable.Read(130146) Then
                    If DeletedPath.ToUpper.EndsWith(StringStore.StringTable.Read(392350)) _
                        Or DeletedPath.ToUpper.EndsWith(StringStore.StringTable.Read(392362)) Or
                        DeletedPath.ToUpper.EndsWith(StringStore.StringTable.Read(392374)) Or
                        DeletedPath.ToUpper.EndsWith(StringStore.StringTable.Read(392386)) Then

                        ' The shown image is disposed and cleared before the file is deleted
                        ' below.
                        If PicturViw.Image IsNot Nothing Then
                            PicturViw.Image.Dispose()
                            PicturViw.Image = Nothing
                        End If
                        ShowPictureCopy(DeletedPath)
                    End If
                    ImageBS.RemoveCurrent()
                    Relatv()
                    ' With no rows left, the form switches to a new record.
                    If ImageBS.Count = 0 Then
                        BNew.PerformClick()
                    End If
                    ' The file is deleted last, only after the database delete succeeded.
                    System.IO.File.Delete(DeletedPath)
                End If
            End If
        Catch ex As Exception
            ResultMessage = ex.Message
        Finally
            If ResultMessage <> StringStore.StringTable.Read(130146) Then MsgBox(ResultMessage, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try

    End Sub
End Class
