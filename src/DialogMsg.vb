''' <summary>
''' The program's message box. Module2.ShowMessage fills its text, picture, title and which buttons
''' show, then shows it; callers read DialogResult afterwards: OK, No or Cancel.
''' </summary>
Public Class DialogMsg

    Private Sub DialogMsg_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        OK_Button.Focus()
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub NO_Button_Click(sender As Object, e As EventArgs) Handles NO_Button.Click
        DialogResult = DialogResult.No
        Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub
End Class
