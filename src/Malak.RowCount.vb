' Reloads the data at a chosen row count: each click handler of the size menu calls RefreshData
' with its item's fixed number and keeps no state of its own, so how that number limits the rows
' is left wholly to RefreshData.
Partial Public Class Malak
    Inherits Form

    ''' <summary>
    ''' Sizes run 1, 5, 10, 25, 50, 100, 500 and 1000; a new size needs its own item and a handler
    ''' passing that number.
    ''' </summary>
    Private Sub TSM1_Click(sender As Object, e As EventArgs) Handles TSM1.Click
        RefreshData(1)
    End Sub
    Private Sub TSM5_Click(sender As Object, e As EventArgs) Handles TSM5.Click
        RefreshData(5)
    End Sub
    Private Sub TSM10_Click(sender As Object, e As EventArgs) Handles TSM10.Click
        RefreshData(10)
    End Sub
    Private Sub TSM25_Click(sender As Object, e As EventArgs) Handles TSM25.Click
        RefreshData(25)
    End Sub
    Private Sub TSM50_Click(sender As Object, e As EventArgs) Handles TSM50.Click
        RefreshData(50)
    End Sub
    Private Sub TSM100_Click(sender As Object, e As EventArgs) Handles TSM100.Click
        RefreshData(100)
    End Sub
    Private Sub TSM500_Click(sender As Object, e As EventArgs) Handles TSM500.Click
        RefreshData(500)
    End Sub
    Private Sub TSM1000_Click(sender As Object, e As EventArgs) Handles TSM1000.Click
        RefreshData(1000)
    End Sub
    Private Sub TolBtn_RefreshItems(sender As Object, e As EventArgs) Handles TolBtn.RefreshItems

    End Sub

    ''' <summary>
    ''' The All item passes 0 rather than a record count, so RefreshData must keep treating 0 as its
    ''' own case.
    ''' </summary>
    Private Sub TSMAll_Click(sender As Object, e As EventArgs) Handles TSMAll.Click
        RefreshData(0)
    End Sub
End Class
