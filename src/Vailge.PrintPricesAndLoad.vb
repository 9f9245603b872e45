Partial Public Class Vailge
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Query helper used by the delete handler to run its built statement through RunDml.
    ''' </summary>
    Private ReadOnly ClsQry As New ClssQyery
    Private Dml As String
    ''' <summary>
    ''' Msg starts as the Language.Text(130146) text and is then replaced by what RunDml returns, so
    ''' the comparison below sees the database result and not the preset value.
    ''' </summary>
    Private Msg As String
    ''' <summary>
    ''' Handles BDelt despite its name. It asks for confirmation with the property name, builds one
    ''' statement from resource text pieces and the current record's values, runs it, and removes
    ''' the row from the list only when the returned text matches the preset success text.
    ''' </summary>
    Private Sub BNw_Click(sender As Object, e As EventArgs) Handles BDelt.Click
        Try

            Msg = Language.Text(130146)
            ShowMessage(Language.Text(185922) & AqarNamATx.Text, False, True, My.Resources.DeleteIcon, Color.Red)
            ' Any result other than OK on the confirmation dialog leaves the record and the list
            ' untouched.
            If DialogMsg.DialogResult = DialogResult.OK Then
                ' The property ID goes in twice as raw text and once through ToInt, so an empty or
                ' non-numeric box gives 0 only in that last place. The login user, branch, current
                ' time, form caption, number, name and price follow.
                Dml = Language.Text(185980) & AqarIDTx.Text & Language.Text(275226) & AqarIDTx.Text & Language.Text(186156) & DataModule.LoginUserNo & Language.Text(130114) & BranchId & Language.Text(130114) & ToInt(AqarIDTx.Text, 0) & Language.Text(130120) & Now & Language.Text(130128) & Text & Language.Text(130128) & AqarNoTx.Text & Language.Text(129074) & AqarNamATx.Text & Language.Text(129074) & EgarPricTx.Text & Language.Text(180774)
                Msg = ClsQry.RunDml(Dml, False)
                ' Success is judged by text equality with the same resource text that Msg was
                ' preset to; any other returned text is shown to the user instead.
                If Msg = Language.Text(130146) Then
                    VailgeBindingSource.RemoveCurrent()
                    ' When removing the row empties the list, a new record is started so the form
                    ' is not left with nothing to show.
                    If VailgeBindingSource.Count = 0 Then BNew.PerformClick()
                Else
                    MsgBox(Msg, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Handles BPrnt despite its name. It assigns the shared ItemID, TypID and MalkID from the
    ''' current record before AlbumAll opens modally. Empty or non-numeric ID boxes become 0 through
    ''' ToInt.
    ''' </summary>
    Private Sub BShow2_Click(sender As Object, e As EventArgs) Handles BPrnt.Click
        Try
            ItemID = ToInt(AqarIDTx.Text, 0)
            TypID = Language.Text(3018)
            MalkID = ToInt(MalkIDTx.Text, 0)
            Dim fr As AlbumAll = New AlbumAll()
            fr.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub SomPricTx_Validated(sender As Object, e As EventArgs) Handles SomPricTx.Validated
        On Error Resume Next
        ' Reformats to two decimals when focus leaves the box, for example 12.5 shows as 12.50.
        ' Errors are ignored.
        SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
    End Sub

    Private Sub MalkNew_Click(sender As Object, e As EventArgs) Handles MalkNew.Click
        Try
            Dim fr As Malak = New Malak()
            fr.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub SomPricTx_TextChanged(sender As Object, e As EventArgs) Handles SomPricTx.TextChanged
        Try
            ' Reformats only while BSav is disabled, that is while browsing. While editing, typed
            ' text is left alone until Validated formats it.
            If BSav.Enabled Then Exit Sub
            SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
            Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    Private Sub BLoction_Click(sender As Object, e As EventArgs) Handles BLoction.Click
        SelectMapLocation(LoctionTx)
    End Sub

    Private Sub BLoction1_Click(sender As Object, e As EventArgs) Handles BLoction1.Click
        ' OpenMap receives the address box and both location combos together.
        OpenMap(AdresATx, CityCb, CountryCb)
    End Sub

    Private Sub CountryCb_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CountryCb.SelectionChangeCommitted
        Try
            ' The editor form is created on every committed choice but shown only for the entry
            ' whose value is -1.
            Dim frm As Countries = New Countries
            If CountryCb.SelectedValue = -1 Then
                frm.ShowDialog()
                ' The table is cleared before refilling so the reload replaces the country rows
                ' instead of adding to them.
                ZenmeRixDataSet.Countries.Rows.Clear()
                Me.OleDbDataAdapter2.Fill(Me.ZenmeRixDataSet.Countries)
                ' The new selection is read from the editor's list at its binding position, so it
                ' is whichever row was current when the editor closed.
                CountryCb.SelectedValue = frm.LstBx.Item(Language.Text(9600), frm.FormBS.Position).Value
            End If
            ' The image filter is applied on every committed choice, not only after the editor
            ' ran.
            Me.ImgFnBindingSource.Filter = Language.Text(179192) & CountryCb.SelectedValue & Language.Text(181456)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub CityCb_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CityCb.SelectionChangeCommitted
        Try
            Dim frm As Cities = New Cities
            If CityCb.SelectedValue = -1 Then
                ' The city editor is pre-filtered to the currently selected country before it
                ' opens. Exceptions in this handler are dropped without a message.
                frm.FormBS.Filter = Language.Text(181492) & CountryCb.SelectedValue
                frm.ShowDialog()
                ZenmeRixDataSet.Cities.Rows.Clear()
                Me.OleDbDataAdapter3.Fill(Me.ZenmeRixDataSet.Cities)
                CityCb.SelectedValue = frm.LstBx.Item(Language.Text(9600), frm.FormBS.Position).Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KhadmRoomCB_CheckedChanged(sender As Object, e As EventArgs) Handles KhadmRoomCB.CheckedChanged
        Try
            ' The caption follows the checked state using two resource texts. The three handlers
            ' below use the same pair.
            If KhadmRoomCB.Checked Then KhadmRoomCB.Text = Language.Text(184006) Else KhadmRoomCB.Text = Language.Text(183182)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BrkatSbahaCB_CheckedChanged(sender As Object, e As EventArgs) Handles BrkatSbahaCB.CheckedChanged
        Try
            If BrkatSbahaCB.Checked Then BrkatSbahaCB.Text = Language.Text(184006) Else BrkatSbahaCB.Text = Language.Text(183182)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub CarKrageCB_CheckedChanged(sender As Object, e As EventArgs) Handles CarKrageCB.CheckedChanged
        Try
            If CarKrageCB.Checked Then CarKrageCB.Text = Language.Text(184006) Else CarKrageCB.Text = Language.Text(183182)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub HadiqaCB_CheckedChanged(sender As Object, e As EventArgs) Handles HadiqaCB.CheckedChanged
        Try
            If HadiqaCB.Checked Then HadiqaCB.Text = Language.Text(184006) Else HadiqaCB.Text = Language.Text(183182)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub


    ''' <summary>
    ''' Reloads the record table. SetMainCount runs this inside WaitForm after storing a row count,
    ''' and Load calls it directly.
    ''' </summary>
    Private Sub FMap()
        ' Clearing first makes Fill replace the previous rows instead of adding to them.
        ZenmeRixDataSet.Vailge.Rows.Clear()
        OleDbDataAdapter1.SelectCommand.Connection = Conn
        ' The query is assembled from resource text, PrintSelect's output for this form's key, the
        ' login user and idvla.
        OleDbDataAdapter1.SelectCommand.CommandText = Language.Text(169264) & PrintSelect(Language.Text(3018)) & Language.Text(275338) & DataModule.LoginUserNo & idvla
        OleDbDataAdapter1.Fill(Me.ZenmeRixDataSet.Vailge)

    End Sub
    ''' <summary>
    ''' Loads countries and cities for the combos, disables the action buttons, loads the records,
    ''' enters browse mode, captions by the checkbox state, then either starts a new record on an
    ''' empty list or moves to the end.
    ''' </summary>
    Private Sub Vailge_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            OleDbDataAdapter2.SelectCommand.Connection = Conn
            OleDbDataAdapter3.SelectCommand.Connection = Conn
            OleDbDataAdapter3.SelectCommand.CommandText = Language.Text(181600)
            OleDbDataAdapter2.SelectCommand.CommandText = Language.Text(181868)
            Me.OleDbDataAdapter2.Fill(Me.ZenmeRixDataSet.Countries)
            Me.OleDbDataAdapter3.Fill(Me.ZenmeRixDataSet.Cities)
            ' These buttons are disabled before SetEditMode(True, False) runs below.
            BNew.Enabled = False
            BEdt.Enabled = False
            BDelt.Enabled = False
            BFind.Enabled = False
            Tnql.Enabled = False
            BPrnt.Enabled = False
            ViowRowLbl.Text = PrintValue(Language.Text(3018))
            FMap()
            SetEditMode(True, False)
            If MoagrahCB.Checked Then CheckNumAkod(True) Else CheckNumAkod(False)
            If VailgeBindingSource.Count = 0 Then
                BNew.PerformClick()
            Else
                ' Count is one past the last index, and the binding source clamps it to the last
                ' row. With 10 rows, 10 becomes 9.
                VailgeBindingSource.Position = VailgeBindingSource.Count
            End If
            TaxEgarLb.Text = Language.Text(186578) & VatPercent & Language.Text(186598)
            ' Net price is gross minus VAT, for example 115 minus 15 gives 100.00.
            EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarPricTx.Text) - ToDbl(VatTaxTx.Text), 2)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub EgarPricTx_TextChanged(sender As Object, e As EventArgs) Handles EgarPricTx.TextChanged
        Try
            ' While browsing, the gross price is reformatted and the net is recomputed. While
            ' editing, this does nothing, so the net box drives the other two.
            If Not BSav.Enabled Then
                EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarPricTx.Text) - ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub EgarPricTx_Validated(sender As Object, e As EventArgs) Handles EgarPricTx.Validated
        On Error Resume Next
        EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
    End Sub

    Private Sub EgarNoTaxTx_TextChanged(sender As Object, e As EventArgs) Handles EgarNoTaxTx.TextChanged
        Try
            ' While browsing, only this box is reformatted. While editing, VAT and gross are both
            ' derived from the net.
            If Not BSav.Enabled Then
                EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)
            Else
                ' VAT is net × VatPercent / 100, and gross is net plus VAT. For example, net 100
                ' at 15 gives VAT 15.00 and gross 115.00. Setting VatTaxTx runs its own handler,
                ' which recomputes the gross from the same two values.
                VatTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text * (VatPercent / 100)), 2)
                EgarPricTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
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
            If Not BSav.Enabled Then
                VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
            Else
                ' When VAT is edited directly, only the gross is recomputed, as net plus VAT. The
                ' net is not changed.
                EgarPricTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text) + ToDbl(VatTaxTx.Text), 2)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub VatTaxTx_Validated(sender As Object, e As EventArgs) Handles VatTaxTx.Validated
        On Error Resume Next
        ' Each of the three price boxes is reformatted to two decimals when focus leaves it, with
        ' errors ignored.
        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
    End Sub

End Class
