
' Keeps a pre-tax amount field, a VAT field and a total field formatted to two decimals. While
' BSav is enabled, VAT is derived from VatPercent and the total is their sum. Writing VAT here
' also fires its own TextChanged handler, which recomputes the total.
Partial Public Class SandK
    Inherits System.Windows.Forms.Form

    Private Sub MountTx_Validated(sender As Object, e As EventArgs) Handles MountTx.Validated
        On Error Resume Next
        MountTx.Text = FormatNumber(ToDbl(MountTx.Text), 2)
    End Sub

    Private Sub EgarNoTaxTx_TextChanged(sender As Object, e As EventArgs) Handles EgarNoTaxTx.TextChanged
        Try
            ' With BSav disabled the text is only reformatted. Otherwise VAT and the total are
            ' recomputed.
            If BSav.Enabled = False Then
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
            Else
                ' For 1000 at a VatPercent of 15 this gives 150.00. Unparsable text makes CDbl
                ' throw, and the empty Catch leaves both fields unchanged.
                VatTaxTx.Text = FormatNumber(ToDbl(CStr(CDbl(EgarNoTaxTx.Text) * (VatPercent / 100))), 2)
                MountTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EgarNoTaxTx_Validated(sender As Object, e As EventArgs) Handles EgarNoTaxTx.Validated
        On Error Resume Next
        EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
    End Sub

    Private Sub VatTaxTx_TextChanged(sender As Object, e As EventArgs) Handles VatTaxTx.TextChanged
        Try
            If BSav.Enabled = False Then
                VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
            Else
                MountTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub VatTaxTx_Validated(sender As Object, e As EventArgs) Handles VatTaxTx.Validated
        On Error Resume Next
        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
    End Sub

End Class
