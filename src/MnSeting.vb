''' <summary>
''' Settings menu form where each button opens the screen for one administrative area, mostly as a
''' modal dialog that is created on each click and disposed once it closes. On load, a button is
''' disabled when its permission key is not found in SettForm.SignAqar, so the click handlers assume
''' that check has already run.
''' </summary>
Public Class MnSeting

    Private Sub RB_FileMang_Click(sender As Object, e As EventArgs) Handles RB_FileMang.Click

        Dim Fmg As New FileMang
        ' The same FileMang form also serves the backup button, which differs only in the PagDeflt
        ' value assigned before ShowDialog.
        Fmg.PagDeflt = Fmg.PagCreat
        Fmg.ShowDialog()
        Fmg.Dispose()

    End Sub

    Private Sub RB_Users_Click(sender As Object, e As EventArgs) Handles RB_Users.Click

        Dim Fmg As New UsersPro
        Fmg.ShowDialog()
        Fmg.Dispose()

    End Sub

    Private Sub RB_Backup_Click(sender As Object, e As EventArgs) Handles RB_Backup.Click

        Dim Fmg As New FileMang
        Fmg.PagDeflt = Fmg.PagBackub
        Fmg.ShowDialog()
        Fmg.Dispose()

    End Sub

    Private Sub RB_Brnch_Click(sender As Object, e As EventArgs) Handles RB_Brnch.Click

        Dim Fmg As New Branch
        Fmg.ShowDialog()
        Fmg.Dispose()

    End Sub

    Private Sub RB_SysOP_Click(sender As Object, e As EventArgs) Handles RB_SysOP.Click

        Dim Syms As New OptionSys
        Syms.ShowDialog()
        Syms.Dispose()
    End Sub

    Private Sub RB_Sms_Click(sender As Object, e As EventArgs) Handles RB_Sms.Click
        APPSMS.ShowDialog()
    End Sub

    Private Sub RB_Emil_Click(sender As Object, e As EventArgs) Handles RB_Emil.Click

        ' AppEmil is shown first, and then the stored login and decrypted password are read from
        ' the EmailLogg section of AppIni.
        ShowControl(New AppEmil)
        Dim Chck1 As String = AppIni.GetString("EmailLogg", "EmailLogg", "")
        Dim Chck2 As String = Decrypt(AppIni.GetString("EmailLogg", "EmailPassw", ""), "")

        ' The wizard opens only when both values are short: an empty login and password opens it,
        ' but a seven-character login skips it even if the password is empty.
        If Chck1.Length < 7 And Chck2.Length < 4 Then
            Dim Emil As New WizrdEmail
            Emil.ShowDialog()
        End If
    End Sub

    Private Sub RB_Map_Click(sender As Object, e As EventArgs) Handles RB_Map.Click

        ' Reuses MainAqar's MapGogl button, so the map behaviour lives in that handler.
        MainAqar.MapGogl.PerformClick()

    End Sub

    Private Sub RB_Akd_Click(sender As Object, e As EventArgs) Handles RB_Akd.Click

        Dim Syms As New Akod
        Syms.ShowDialog()
        Syms.Dispose()

    End Sub

    Private Sub MnSeting_Load(sender As Object, e As EventArgs) Handles Me.Load

        StateText = ""
        ' String.Contains matches substrings, so a key counts as granted wherever its text appears
        ' inside SignAqar.
        If Not SettForm.SignAqar.Contains("SysOP") Then

            RB_SysOP.Enabled = False

        End If
        If Not SettForm.SignAqar.Contains("UserPro") Then
            RB_Users.Enabled = False
        End If
        If Not SettForm.SignAqar.Contains("Branchs") Then

            RB_Brnch.Enabled = False

        End If
        ' A single "FileMang" key gates both file management and backup.
        If Not SettForm.SignAqar.Contains("FileMang") Then
            RB_FileMang.Enabled = False
            RB_Backup.Enabled = False
        End If
        If Not SettForm.SignAqar.Contains("Sms") Then
            RB_Sms.Enabled = False
        End If

        If Not SettForm.SignAqar.Contains("MapsSho") Then
            RB_Map.Enabled = False
        End If

        If Not SettForm.SignAqar.Contains("EmailApp") Then
            RB_Emil.Enabled = False
        End If

        If Not SettForm.SignAqar.Contains("Akd") Then
            RB_Akd.Enabled = False
        End If

        If Not SettForm.SignAqar.Contains("ImportExl") Then
            RB_Import.Enabled = False
        End If

    End Sub

    Private Sub RB_Import_Click(sender As Object, e As EventArgs) Handles RB_Import.Click

        ' Import is shown through ShowControl like the email screen, not as a modal dialog.
        ShowControl(New Import_Exl)

    End Sub

    ''' <summary>
    ''' Countries and Cities have no permission check in Load, so these buttons stay enabled.
    ''' </summary>
    Private Sub ButC_Click(sender As Object, e As EventArgs) Handles ButC.Click
        Try
            Dim Frm As New Countries
            Frm.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ButY_Click(sender As Object, e As EventArgs) Handles ButY.Click
        Try
            Dim Frm As New Cities
            Frm.ShowDialog()

        Catch ex As Exception

        End Try

    End Sub

End Class
