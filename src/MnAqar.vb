''' <summary>
''' A menu form whose buttons each open one property-category dialog. Each click handler creates a
''' new form instance, shows it modally so the menu waits until it closes, then disposes it, so
''' nothing from one opening carries over to the next. On load the form clears StateText and
''' disables each button whose permission key is missing from SettForm.SignAqar. A disabled button
''' cannot be clicked, so its handler is not reached from the menu.
''' </summary>
Public Class MnAqar
    Private Sub RB_Amaer_Click(sender As Object, e As EventArgs) Handles RB_Amaer.Click
        ' Every click builds a fresh instance rather than reusing one, so the dialog always starts
        ' from its own load logic.
        Dim Aimarats As New Amaer
        Aimarats.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so this explicit Dispose
        ' releases its window and controls once the dialog returns.
        Aimarats.Dispose()

    End Sub

    Private Sub RB_Vill_Click(sender As Object, e As EventArgs) Handles RB_Vill.Click
        Dim Villas As New Vailge
        Villas.ShowDialog()
        Villas.Dispose()

    End Sub

    Private Sub RB_Warsh_Click(sender As Object, e As EventArgs) Handles RB_Warsh.Click
        Dim Warsh As New Warsh
        Warsh.ShowDialog()
        Warsh.Dispose()
    End Sub

    Private Sub RB_Mstoda_Click(sender As Object, e As EventArgs) Handles RB_Mstoda.Click
        Dim Moste As New Mostodat
        Moste.ShowDialog()
        Moste.Dispose()
    End Sub

    Private Sub RB_Mathra_Click(sender As Object, e As EventArgs) Handles RB_Mathra.Click
        Dim Mathra As New Mathra
        Mathra.ShowDialog()
        Mathra.Dispose()
    End Sub

    Private Sub RB_Estrha_Click(sender As Object, e As EventArgs) Handles RB_Estrha.Click
        Dim Estrha As New Estrha
        Estrha.ShowDialog()
        Estrha.Dispose()
    End Sub

    Private Sub RB_Arady_Click(sender As Object, e As EventArgs) Handles RB_Arady.Click
        Dim Arady As New Arady
        Arady.ShowDialog()
        Arady.Dispose()
    End Sub

    Private Sub RB_Shaqq_Click(sender As Object, e As EventArgs) Handles RB_Shaqq.Click
        Dim Shaqqa As New Shaqaqe
        Shaqqa.ShowDialog()
        Shaqqa.Dispose()
    End Sub

    Private Sub RB_Graf_Click(sender As Object, e As EventArgs) Handles RB_Graf.Click
        ' The Graf button opens the Room form, so the button name and the form class differ here.
        Dim Grafat As New Room
        Grafat.ShowDialog()
        Grafat.Dispose()
    End Sub

    Private Sub RB_Mahlat_Click(sender As Object, e As EventArgs) Handles RB_Mahlat.Click
        Dim Mahal As New Mahal
        Mahal.ShowDialog()
        Mahal.Dispose()
    End Sub

    Private Sub RB_Markz_Click(sender As Object, e As EventArgs) Handles RB_Markz.Click
        Dim Markaz As New Mrakez
        Markaz.ShowDialog()
        Markaz.Dispose()
    End Sub

    Private Sub RB_Mard_Click(sender As Object, e As EventArgs) Handles RB_Mard.Click
        Dim Mard As New Mard
        Mard.ShowDialog()
        Mard.Dispose()
    End Sub
    Private Sub MnAqar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' StateText is reset to an empty string each time the menu loads, before the permission
        ' checks run.
        StateText = ""
        ' Each check only turns a button off and nothing in this class turns it back on. A button
        ' stays enabled only when its key is found in SettForm.SignAqar.
        If Not SettForm.SignAqar.Contains("MnAq_Amaer") Then
            RB_Amaer.Enabled = False
        End If
        If Not SettForm.SignAqar.Contains("MnAq_Arady") Then
            RB_Arady.Enabled = False
        End If
        If Not SettForm.SignAqar.Contains("MnAq_Estrha") Then
            RB_Estrha.Enabled = False
        End If
        If Not SettForm.SignAqar.Contains("MnAq_Mahlat") Then
            RB_Mahlat.Enabled = False
        End If
        If Not SettForm.SignAqar.Contains("MnAq_Mard") Then
            RB_Mard.Enabled = False
        End If
        If Not SettForm.SignAqar.Contains("MnAq_Mathra") Then
            RB_Mathra.Enabled = False
        End If
        If Not SettForm.SignAqar.Contains("MnAq_Mstoda") Then
            RB_Mstoda.Enabled = False
        End If
        ' The key spelling differs from the button name here ("Markaz" against RB_Markz), so
        ' renaming either one must keep this string in step.
        If Not SettForm.SignAqar.Contains("MnAq_Markaz") Then
            RB_Markz.Enabled = False
        End If
        If Not SettForm.SignAqar.Contains("MnAq_Graf") Then
            RB_Graf.Enabled = False
        End If
        If Not SettForm.SignAqar.Contains("MnAq_Shaqq") Then
            RB_Shaqq.Enabled = False
        End If
        ' The key is "MnAq_Villa" while the button is RB_Vill, so the string must be matched
        ' exactly, not derived from the control name.
        If Not SettForm.SignAqar.Contains("MnAq_Villa") Then
            RB_Vill.Enabled = False
        End If
        If Not SettForm.SignAqar.Contains("MnAq_Warsh") Then
            RB_Warsh.Enabled = False
        End If

    End Sub

 
End Class
