''' <summary>
''' The map page that MainAqar's MapGogl button opens in the working area: a browser on the same map
''' Module2.OpenMap starts from.
''' </summary>
Public Class MapsWB
    Inherits UserControl
    Private ReadOnly Browser As New WebBrowser With {.Dock = DockStyle.Fill, .ScriptErrorsSuppressed = True}

    Public Sub New()
        Controls.Add(Browser)
    End Sub

    Private Sub MapsWB_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Browser.Navigate("https://www.google.com.kw/maps/@29.319043,47.940899,15z?hl=ar")
    End Sub
End Class
