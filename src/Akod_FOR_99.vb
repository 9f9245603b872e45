' Runs a form for entering and editing a record. New adds a row, proposes a number one higher than
' a queried one, and then either fills the property, owner and amounts from preset public fields
' or opens the property menu. The total, pre-tax and tax boxes recompute or reformat one another
' through their TextChanged handlers, depending on whether BSav is enabled, and their Validated
' handlers round them to two decimals. The two menu buttons darken while their menu is open, and
' the period menu items set a count and period type through SetPeriod.
Partial Public Class Akod
    Inherits Form

    ''' <summary>
    ''' Holds the record number as it was when editing began: Edit copies the current number and New
    ''' clears it to empty.
    ''' </summary>
    Dim OldAkdNo As String

    Private Sub BNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BNew.Click
        Try
            ' The query text wraps WorkYear between two looked-up strings. If anything in this
            ' handler throws, the catch leaves the number box at "1".
            Dim AkodNo As String = AkdQry.TxtFn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(186858) + CType(WorkYear, String) + AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(326094), False)
            ' The row is added before any box is filled, so the values set below go into the new
            ' row.
            AkodTableBindingSource.AddNew()
            AkdTypCB.SelectedIndex = 0
            ' EditMode stores the name of the button that started editing; BEdt stores its own
            ' name the same way.
            EditMode = BNew.Name
            Add_New.Text = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(134290)
            OldAkdNo = ""
            AkdNoTx.Focus()
            SetComponents(False, True)
            ' The proposed number keeps the last number's text and replaces only the part
            ' ExtractNumber picks out with that part plus one.
            AkdNoTx.Text = Replace(AkodNo, ExtractNumber(AkodNo), ToInt(ExtractNumber(AkodNo), 0) + 1)
            ' When PresetAkod is set, the property and owner come from the public fields the
            ' caller filled; otherwise the property picker opens instead.
            If PresetAkod Then
                ' The flag is cleared at once, so the preset values fill only this one new record.
                PresetAkod = False
                AqarIDTx.Text = ToInt(AqarIdAkod, 0)
                TypTx.Text = TypAkod
                AqarNoTx.Text = AqarNoAkod
                AqarNamATx.Text = AqarNamAkod
                AqarIdMultiTx.Text = AqarIdMultiAkod : MultiTx.Text = MultiAkod
                MalkIDTx.Text = ToInt(MalkIdAkod, 0)
                MalkNoTx.Text = MalkNoAkod : MalkNamATx.Text = MalkNamAkod
                ' The pre-tax amount is derived as total minus tax; for example, a total of 1150
                ' and tax of 150 give 1000.00.
                EgarNoTaxTx.Text = FormatNumber(PricEgarAkod - VatTaxAkod, 2) : VatTaxTx.Text = FormatNumber(VatTaxAkod, 2) : MonteTx.Text = FormatNumber(PricEgarAkod, 2)
            Else : AqarBros.PerformClick()
            End If
        Catch Ex As Exception : AkdNoTx.Text = CType(1, String)
        End Try
    End Sub

    Private Sub BEdt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BEdt.Click
        ' The number is captured before SetComponents changes the form, so OldAkdNo keeps the
        ' value from before editing.
        OldAkdNo = AkdNoTx.Text
        EditMode = BEdt.Name
        Add_New.Text = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(134414)
        SetComponents(False, True)
    End Sub

    Private Sub MonteTx_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MonteTx.TextChanged
        Try
            ' While BSav is disabled, the box is only reformatted; the pre-tax amount is still
            ' derived as total minus tax.
            If Not BSav.Enabled Then
                MonteTx.Text = FormatNumber(ToDbl(MonteTx.Text), 2)
                EgarNoTaxTx.Text = FormatNumber(ToDbl(MonteTx.Text) - ToDbl(VatTaxTx.Text), 2)
            End If
        Catch Ex As Exception
        End Try
    End Sub

    Private Sub MonteTx_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles MonteTx.Validated
        On Error Resume Next
        MonteTx.Text = FormatNumber(ToDbl(MonteTx.Text), 2)
    End Sub

    Private Sub EgarNoTaxTx_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles EgarNoTaxTx.TextChanged
        Try
            ' With BSav disabled, only reformatting happens; with it enabled, tax and total follow
            ' the typed pre-tax amount.
            If Not BSav.Enabled Then
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
            Else
                ' With VatPercent at 15 and a pre-tax amount of 1000, the tax becomes 150.00 and
                ' the total becomes 1150.00. Text that CType cannot convert throws, and the catch
                ' leaves tax and total unchanged.
                VatTaxTx.Text = FormatNumber(ToDbl(CType(EgarNoTaxTx.Text, Double) * (VatPercent / 100)), 2)
                MonteTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
            End If
        Catch Ex As Exception
        End Try
    End Sub

    Private Sub EgarNoTaxTx_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles EgarNoTaxTx.Validated
        On Error Resume Next
        EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
    End Sub

    Private Sub VatTaxTx_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles VatTaxTx.TextChanged
        Try
            If Not BSav.Enabled Then
                VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
            Else
                ' Typing a tax amount while BSav is enabled recomputes only the total, as pre-tax
                ' plus tax.
                MonteTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
            End If
        Catch Ex As Exception
        End Try
    End Sub

    Private Sub VatTaxTx_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles VatTaxTx.Validated
        On Error Resume Next
        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
    End Sub

    Private Sub BPirod_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BPirod.Click
        Try
            BPirod.BackColor = SystemColors.ControlDarkDark
            ' The menu opens at offset 28,24 from the button's corner; the button stays darkened
            ' until the menu's Closed handler restores it.
            ContextMenuStrip1.Show(BPirod, 28, 24)
        Catch Ex As Exception : MsgBox(Ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub ContextMenuStrip1_Closed(ByVal sender As Object, ByVal e As ToolStripDropDownClosedEventArgs) Handles ContextMenuStrip1.Closed
        ' Restores the color that BPirod_Click darkened, whichever way the menu was closed.
        BPirod.BackColor = HeaderColor
    End Sub

    Private Sub ContextMenuStrip2_Closed(ByVal sender As Object, ByVal e As ToolStripDropDownClosedEventArgs) Handles ContextMenuStrip2.Closed
        AqarBros.BackColor = HeaderColor
    End Sub

    Private Sub AqarBros_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AqarBros.Click
        Try
            AqarBros.BackColor = SystemColors.ControlDarkDark
            ContextMenuStrip2.Show(AqarBros, 28, 24)
        Catch Ex As Exception : MsgBox(Ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' periodType is an index into PirodTypCB: the DY items pass 0, WEK 1, MO 2 and YER 3, each
    ''' with its own count.
    ''' </summary>
    Private Sub SetPeriod(ByVal periodType As Integer, ByVal periodCount As Integer)
        PirodRqmTx.Value = periodCount : PirodTypCB.SelectedIndex = periodType
    End Sub

    Private Sub DY1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DY1.Click
        SetPeriod(0, 1)
    End Sub

    Private Sub DY2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DY2.Click
        SetPeriod(0, 2)
    End Sub

    Private Sub DY3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DY3.Click
        SetPeriod(0, 3)
    End Sub

    Private Sub WEK1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WEK1.Click
        SetPeriod(1, 1)
    End Sub

    Private Sub WEK2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WEK2.Click
        SetPeriod(1, 2)
    End Sub

    Private Sub WEK3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WEK3.Click
        SetPeriod(1, 3)
    End Sub

    Private Sub MO1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MO1.Click
        SetPeriod(2, 1)
    End Sub

    Private Sub MO2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MO2.Click
        SetPeriod(2, 2)
    End Sub

    Private Sub MO3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MO3.Click
        SetPeriod(2, 3)
    End Sub

    Private Sub MO4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MO4.Click
        SetPeriod(2, 4)
    End Sub

    Private Sub MO6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MO6.Click
        SetPeriod(2, 6)
    End Sub

    ''' <summary>
    ''' The YER1 item sets a count of 1 with period type 3.
    ''' </summary>
    Private Sub YER1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles YER1.Click
        SetPeriod(3, 1)
    End Sub
End Class
