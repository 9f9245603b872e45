''' <summary>
''' The account statement that MnThsel's BasAcc works out for an owner or a tenant: balance, debit,
''' credit, discount, net and the notes, from the statement fields in Module2.
''' </summary>
Public Class StatMent
    Private Sub StatMent_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' BasAcc shows this control before it works the figures out, so they are read once it is done.
        BeginInvoke(New MethodInvoker(AddressOf ShowFigures))
    End Sub

    Private Sub ShowFigures()
        StatTitl.Text = MalkNameVal & " " & AqarNameVal
        BalanceTx.Text = BalanceStr
        DebitTx.Text = Trim(DebitLbl & " " & DebitStr)
        CreditTx.Text = Trim(CreditLbl & " " & CreditStr)
        DiscountTx.Text = DiscountLbl
        NetTx.Text = NetStr
        NotesTx.Text = Trim(Note1Str & vbCrLf & Note2Str & vbCrLf & Note3Str)
    End Sub
End Class
