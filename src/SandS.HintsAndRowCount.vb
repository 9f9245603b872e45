Partial Class SandS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only an OK result from the browse dialog copies the chosen id and name into the form, so
    ''' cancelling leaves both boxes unchanged.
    ''' </summary>
    Private Sub BSyana_Click(sender As Object, e As EventArgs) Handles BSyana.Click
        Try
            ShowBrowse("Name,ICODE", "*", "")
            If CustBros.DialogResult = DialogResult.OK Then
                MoassaIDTx.Text = SelectedCustId
                NamTx.Text = CustBros.BrosNam.Text
            End If
        Catch ex As Exception
            ' Errors are shown in a right-aligned message box titled with the main form's caption
            ' instead of being raised.
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub ComisionTx_MouseHover(sender As Object, e As EventArgs) Handles ComisionTx.MouseHover
        On Error Resume Next
        ToolTip1.SetToolTip(ComisionTx, "النسبة بالمائة")
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only where attached with AddHandler.
    ''' </summary>
    Private Sub AqarKodLabel_MouseHover(sender As Object, e As EventArgs)
        On Error Resume Next
        ToolTip1.SetToolTip(CType(sender, Label), CType(sender, Label).Text)
    End Sub

    Private Sub TSMAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMAll.Click
        SetShownRows(0)
    End Sub
End Class
