' Part of the Motakhrat form in which each of seven menu items' Click handlers calls ShowRows with
' one fixed argument (10, 25, 50, 100, 500, 1000, or 0), sharing no state and needing no call
' order.
Partial Public Class Motakhrat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handlers differ only in the literal they pass, so adding a size means a new menu item
    ''' plus a matching handler.
    ''' </summary>
    Private Sub TSM10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM10.Click
        ShowRows(10)
    End Sub

    Private Sub TSM25_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM25.Click
        ShowRows(25)
    End Sub

    Private Sub TSM50_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM50.Click
        ShowRows(50)
    End Sub

    Private Sub TSM100_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM100.Click
        ShowRows(100)
    End Sub

    Private Sub TSM500_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM500.Click
        ShowRows(500)
    End Sub

    Private Sub TSM1000_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM1000.Click
        ShowRows(1000)
    End Sub

    Private Sub TSMAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSMAll.Click
        ' TSMAll is the only item that passes 0 rather than a positive count, so its result
        ' depends on how ShowRows treats zero.
        ShowRows(0)
    End Sub

End Class
