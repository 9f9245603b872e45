''' <summary>
''' Acts as a menu form whose buttons each open another screen. Most handlers create a fresh form,
''' show it modally so the menu waits until it closes, then dispose it. The listing buttons instead
''' set the shared FormTitle and hand a new AqarOfer to ShowControl, so that value must be in place
''' first. On load, the shared StateText is cleared and buttons are disabled according to keys
''' looked up in SettForm.SignAqar.
''' </summary>
Public Class MnHom

    Private Sub RB_Malak_Click(sender As Object, e As EventArgs) Handles RB_Malak.Click
        ' A form closed after ShowDialog is hidden rather than disposed, so Dispose runs once
        ' ShowDialog returns; every click builds a new instance, so no state carries over between
        ' openings.
        Dim frm As New Malak
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    Private Sub RB_SandKabd_Click(sender As Object, e As EventArgs) Handles RB_SandKabd.Click
        Dim frm As New SandK
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    Private Sub RB_SandSarf_Click(sender As Object, e As EventArgs) Handles RB_SandSarf.Click
        ' The check reads the default SandS instance: if that one is showing, it is brought to the
        ' front and no second window opens. Otherwise a new instance, separate from the default
        ' one, is shown modally and then disposed.
        If SandS.Visible = True Then
            SandS.Activate()
        Else
            Dim frm As New SandS
            frm.ShowDialog()
            frm.Dispose()
        End If
    End Sub
    Private Sub RB_Mstagren_Click(sender As Object, e As EventArgs) Handles RB_Mstagren.Click
        Dim frm As New Customers
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    Private Sub RB_Eshare_Click(sender As Object, e As EventArgs) Handles RB_Eshare.Click
        Dim frm As New Eshar
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    Private Sub RB_EgaratOkhra_Click(sender As Object, e As EventArgs) Handles RB_EgaratOkhra.Click
        Dim frm As New Motakhrat
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    Private Sub RB_GhatSarf_Click(sender As Object, e As EventArgs) Handles RB_GhatSarf.Click
        Dim frm As New Syana
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub RB_KhadmatOkhra_Click(sender As Object, e As EventArgs) Handles RB_KhadmatOkhra.Click
        Dim frm As New ServcFil
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    Private Sub RB_AqaratRrent_Click(sender As Object, e As EventArgs) Handles RB_AqaratRrent.Click
        ' FormTitle is assigned before the new AqarOfer is created and passed to ShowControl. The
        ' three listing buttons differ only in this value ("Ag", "Ber", "Int").
        FormTitle = "Ag"
        ' Display and disposal of the new AqarOfer are left to ShowControl; nothing here calls
        ' ShowDialog or Dispose on it.
        Call ShowControl(New AqarOfer)
    End Sub
    Private Sub RB_AqaratSales_Click(sender As Object, e As EventArgs) Handles RB_AqaratSales.Click
        FormTitle = "Ber"
        Call ShowControl(New AqarOfer)
    End Sub
    Private Sub RB_Aqaratinvist_Click(sender As Object, e As EventArgs) Handles RB_Aqaratinvist.Click
        FormTitle = "Int"
        Call ShowControl(New AqarOfer)
    End Sub

    Private Sub RB_TsgelTalbat_Click(sender As Object, e As EventArgs) Handles RB_TsgelTalbat.Click
        Dim frm As New ReqAqar
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    Private Sub RB_Mokhatat_Click(sender As Object, e As EventArgs) Handles RB_Mokhatat.Click
        Dim frm As New Mkhatat
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub MnHom_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' StateText is reset to an empty value each time this menu loads, before any button is
        ' used.
        StateText = ""

        ' A button stays enabled only when SettForm.SignAqar contains its key, written exactly as shown.
        ' The three listing buttons and Button1 have no check here, so they are always enabled.
        If Not SettForm.SignAqar.Contains("Malak") Then
            RB_Malak.Enabled = False
        End If
        If Not SettForm.SignAqar.Contains("Customers") Then
            RB_Mstagren.Enabled = False
        End If
        If Not SettForm.SignAqar.Contains("SandK") Then
            RB_SandKabd.Enabled = False
        End If
        ' RB_SandSarf is gated by the key "Sandr".
        If Not SettForm.SignAqar.Contains("Sandr") Then
            RB_SandSarf.Enabled = False
        End If
        If Not SettForm.SignAqar.Contains("ReqAqar") Then
            RB_TsgelTalbat.Enabled = False
        End If
        If Not SettForm.SignAqar.Contains("OhOk") Then
            RB_KhadmatOkhra.Enabled = False
        End If
        If Not SettForm.SignAqar.Contains("Eshar") Then
            RB_Eshare.Enabled = False
        End If
        If Not SettForm.SignAqar.Contains("EOkh") Then
            RB_EgaratOkhra.Enabled = False
        End If
        If Not SettForm.SignAqar.Contains("Syana") Then
            RB_GhatSarf.Enabled = False
        End If
        If Not SettForm.SignAqar.Contains("Mkhatat") Then
            RB_Mokhatat.Enabled = False
        End If
        If Not SettForm.SignAqar.Contains("Akod") Then
            ' Load only ever disables buttons; nothing in this class sets Enabled back to True, so
            ' a disabled button stays off while the menu is open.
            RB_Akd.Enabled = False
        End If
    End Sub

    Private Sub RB_Akd_Click(sender As Object, e As EventArgs) Handles RB_Akd.Click
        ' Same create, show modally, dispose sequence as the other dialog buttons, gated by the
        ' "Akod" key.
        Dim frm As New Akod
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Opens Mydany with the same modal sequence.
        Dim frm As New Mydany
        frm.ShowDialog()
        frm.Dispose()
    End Sub

End Class
