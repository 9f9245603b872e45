Public Class MnReport

    Private Sub MnReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Class1.Mn1 is shared, so this reset reaches every other reader.
        Class1.Mn1 = ""
    End Sub
End Class
