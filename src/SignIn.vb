Imports System.Data.OleDb

''' <summary>
''' Sign-in against the users table Usrs, whose Passw holds the MD5 text UsersPro saves (GMD5). A
''' match returns OK and records the user in DataModule, the permissions in SettForm.SignAqar and
''' the name in MainAqar's status bar. Opened again while a user is signed in it is the lock
''' screen: it opens only for a valid user, and Cancel there ends the program.
''' </summary>
Public Class SignIn
    Private Locking As Boolean

    Private Sub SignIn_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Locking = DataModule.LoginUserNo <> 0
        UserNamTx.Text = DataModule.LoginUser
        PassWrdTx.Text = ""
        MsgLbl.Text = ""
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Try
            Dim users As New DataTable
            Using adapter As New OleDbDataAdapter(New OleDbCommand("SELECT UserID, UsrNam, Passw, PermissionTx, NoActive FROM Usrs WHERE UsrNam = ?", Conn))
                adapter.SelectCommand.Parameters.AddWithValue("UsrNam", Trim(UserNamTx.Text))
                adapter.Fill(users)
            End Using
            For Each user As DataRow In users.Rows
                Dim inactive As Boolean = Not IsDBNull(user("NoActive")) AndAlso CBool(user("NoActive"))
                If Not inactive AndAlso String.Equals(Trim(user("Passw").ToString), GMD5(PassWrdTx.Text, ""), StringComparison.OrdinalIgnoreCase) Then
                    DataModule.LoginUserNo = CInt(user("UserID"))
                    DataModule.LoginUser = user("UsrNam").ToString
                    SettForm.SignAqar = user("PermissionTx").ToString
                    MainAqar.UsrNamTx.Text = DataModule.LoginUser
                    DialogResult = DialogResult.OK
                    Close()
                    Return
                End If
            Next
            MsgLbl.Text = "اسم المستخدم او كلمة المرور غير صحيحة"
            PassWrdTx.Focus()
            PassWrdTx.SelectAll()
        Catch ex As OleDbException
            MsgLbl.Text = ex.Message
        End Try
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        If Locking Then
            Application.Exit()
        Else
            DialogResult = DialogResult.Cancel
            Close()
        End If
    End Sub
End Class
