Partial Public Class Motakhrat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each size item hands its own number to the same routine, so a new size needs only a new
    ''' handler.
    ''' </summary>
    Private Sub TSM10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM10.Click
        JVHIL99dvBM(10)
    End Sub

    Private Sub TSM25_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM25.Click
        JVHIL99dvBM(25)
    End Sub

    Private Sub TSM50_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM50.Click
        JVHIL99dvBM(50)
    End Sub

    Private Sub TSM100_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM100.Click
        JVHIL99dvBM(100)
    End Sub

    Private Sub TSM500_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM500.Click
        JVHIL99dvBM(500)
    End Sub

    Private Sub TSM1000_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM1000.Click
        JVHIL99dvBM(1000)
    End Sub

    Private Sub TSMAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSMAll.Click
        ' The All item passes 0 instead of a count, so 0 must stay different from every size
        ' the other items pass.
        JVHIL99dvBM(0)
    End Sub

End Class
