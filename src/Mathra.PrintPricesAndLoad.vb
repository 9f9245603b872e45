Partial Public Class Mathra
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Query helper that BDelt_Click uses to run its statement.
    ''' </summary>
    Private ReadOnly Qry As New ClssQyery
    Dim SqlTxt As String
    Dim Rslt As String

    ''' <summary>
    ''' Shows a warning with the record name and exits on any result but OK. Success here is the
    ''' literal text "Record(s) Updated" from RunDml, not a localized value. On success the current
    ''' row leaves the bound list, and an empty list starts a new record through BNew.
    ''' </summary>
    Private Sub BDelt_Click(sender As Object, e As EventArgs) Handles BDelt.Click
        Try
            Rslt = ""
            ShowMessage("" & AqarNamATx.Text, False, True, My.Resources.Warning, Color.Red)
            If My.Forms.DialogMsg.DialogResult <> DialogResult.OK Then
                Exit Sub
            Else
                SqlTxt = vbCrLf & " INSERT INTO Mathra" & vbCrLf & "               ( MathraID ,[MalkaID] , [DateIn] , [Remark] , [AqarID] , " & vbCrLf & "                  Hsabnumber, PriceEgr, TaxEgr, PriceEgrNoTax ) " & vbCrLf & "      VALUES (" & AqarIDTx.Text & "" & AqarIDTx.Text & " , " & DataModule.LoginUserNo & "," & BranchId & "," & ToInt(AqarIDTx.Text, 0) & "  ,  " & vbCrLf & "                '" & Now & "','" & Me.Text & "','" & AqarNoTx.Text & "','" & AqarNamATx.Text & "','" & EgarPricTx.Text & "')  "
                Rslt = Qry.RunDml(SqlTxt, False)
                If Rslt = "Record(s) Updated" Then

                    AqarElecDataSetBindingSource.RemoveCurrent()
                    If AqarElecDataSetBindingSource.Count = 0 Then
                        BNew.PerformClick()
                    End If
                Else
                    ' A failure shows the RunDml text and keeps the row in the list.
                    MsgBox(Rslt, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
                    Exit Sub
                End If


            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' ItemID, TypID and MalkID are assigned before the album form opens modally. A non-numeric id
    ''' box gives 0 through ToInt's default.
    ''' </summary>
    Private Sub BPrnt_Click(sender As Object, e As EventArgs) Handles BPrnt.Click
        Try
            ItemID = ToInt(AqarIDTx.Text, 0)
            TypID = ""
            MalkID = ToInt(MalkIDTx.Text, 0)
            Dim frm As New AlbumAll
            frm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
            Exit Sub
        End Try

    End Sub


    ''' <summary>
    ''' Reformats the price to two decimals when focus leaves the box. On Error Resume Next leaves
    ''' the text as it was if that fails.
    ''' </summary>
    Private Sub SomPricTx_Validated(sender As Object, e As EventArgs) Handles SomPricTx.Validated
        On Error Resume Next
        SomPricTx.Text = FormatNumber(ToInt(SomPricTx.Text), 2)

    End Sub

    Private Sub MalkNew_Click(sender As Object, e As EventArgs) Handles MalkNew.Click
        Try
            Dim frm As New Malak
            frm.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Reformats only in view mode, while BSav is disabled, so text typed during editing is not
    ''' rewritten as it is entered. Errors are ignored without a message.
    ''' </summary>
    Private Sub SomPricTx_TextChanged(sender As Object, e As EventArgs) Handles SomPricTx.TextChanged
        Try
            If Not BSav.Enabled Then
                SomPricTx.Text = FormatNumber(ToInt(SomPricTx.Text), 2)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BLoction_Click(sender As Object, e As EventArgs) Handles BLoction.Click
        SelectMapLocation(LoctionTx)

    End Sub

    Private Sub BLoction1_Click(sender As Object, e As EventArgs) Handles BLoction1.Click
        OpenMap(AdresATx, CityCb, CountryCb)

    End Sub

    ''' <summary>
    ''' The value -1 is the entry that opens the Countries dialog. After the dialog closes, the
    ''' countries table is cleared and refilled, because Fill adds rows, and the combo takes the
    ''' value at the dialog's current position. The city list is then filtered to the selected
    ''' country, whichever branch ran.
    ''' </summary>
    Private Sub CountryCb_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CountryCb.SelectionChangeCommitted
        Try
            Dim frm As New Countries
            If CountryCb.SelectedValue = -1 Then
                frm.ShowDialog()
                AqarElecDataSet.Countries.Rows.Clear()
                OleDbDataAdapter15.Fill(AqarElecDataSet.Countries)
                CountryCb.SelectedValue = frm.LstBx("", frm.FormBS.Position).Value

            End If

            GheratListBindingSource.Filter = "CountryID=" & CountryCb.SelectedValue & ""
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' The Then branch is empty, so only -1 does anything. In that case the Cities dialog opens
    ''' filtered to the current country, the cities table is reloaded, and the combo takes the
    ''' dialog's current value. Errors end the handler with no message.
    ''' </summary>
    Private Sub CityCb_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CityCb.SelectionChangeCommitted
        Try
            Dim FrmCity As New Cities
            If Not CityCb.SelectedValue = -1 Then
            Else
                FrmCity.FormBS.Filter = "CountryID=" & CountryCb.SelectedValue
                FrmCity.ShowDialog()
                AqarElecDataSet.Cities.Rows.Clear()
                OleDbDataAdapter16.Fill(AqarElecDataSet.Cities)
                CityCb.SelectedValue = FrmCity.LstBx("", FrmCity.FormBS.Position).Value
            End If

        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' The caption follows Checked, so it also updates when binding loads a record. AsfltCB,
    ''' MoashyRoomCB and MstodaCB below repeat this pattern.
    ''' </summary>
    Private Sub MaaBearCB_CheckedChanged(sender As Object, e As EventArgs) Handles MaaBearCB.CheckedChanged
        Try
            If MaaBearCB.Checked = True Then
                MaaBearCB.Text = "نعم"
            Else
                MaaBearCB.Text = "لا"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
            Exit Sub
        End Try


    End Sub

    Private Sub AsfltCB_CheckedChanged(sender As Object, e As EventArgs) Handles AsfltCB.CheckedChanged
        Try
            If AsfltCB.Checked = True Then
                AsfltCB.Text = "نعم"
            Else
                AsfltCB.Text = "لا"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
            Exit Sub
        End Try


    End Sub

    Private Sub MoashyRoomCB_CheckedChanged(sender As Object, e As EventArgs) Handles MoashyRoomCB.CheckedChanged
        Try
            If MoashyRoomCB.Checked = True Then
                MoashyRoomCB.Text = "نعم"
            Else
                MoashyRoomCB.Text = "لا"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
            Exit Sub
        End Try


    End Sub

    Private Sub MstodaCB_CheckedChanged(sender As Object, e As EventArgs) Handles MstodaCB.CheckedChanged
        Try
            If MstodaCB.Checked = True Then
                MstodaCB.Text = "نعم"
            Else
                MstodaCB.Text = "لا"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
            Exit Sub
        End Try

    End Sub


    ''' <summary>
    ''' Reloads the main table using a command built from PrintSelect, the login user number and
    ''' idmathra. It runs directly from Mathra_Load, and from OdoRSaf through WaitForm after the row
    ''' count is written to AppIni.
    ''' </summary>
    Private Sub FillMathra()

        ' Fill appends rows, so clearing first keeps an earlier load's rows out of the table.
        AqarElecDataSet.Mathra.Rows.Clear()

        OleDbDataAdapter14.SelectCommand.Connection = Conn

        OleDbDataAdapter14.SelectCommand.CommandText = "" & PrintSelect("") & "" & DataModule.LoginUserNo & idmathra

        OleDbDataAdapter14.Fill(AqarElecDataSet.Mathra)

    End Sub

    Private Sub Mathra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            OleDbDataAdapter15.SelectCommand.Connection = Conn

            OleDbDataAdapter16.SelectCommand.Connection = Conn

            OleDbDataAdapter16.SelectCommand.CommandText = ""

            OleDbDataAdapter15.SelectCommand.CommandText = ""

            OleDbDataAdapter15.Fill(AqarElecDataSet.Countries)

            OleDbDataAdapter16.Fill(AqarElecDataSet.Cities)

            ' All six buttons start disabled. SetAllowences below turns each one back on only when
            ' its permission code is present, so without that code the button stays off.
            BNew.Enabled = False
            BEdt.Enabled = False
            BDelt.Enabled = False
            BFind.Enabled = False
            Tnql.Enabled = False
            BPrnt.Enabled = False


            ViowRowLbl.Text = PrintValue("")

            FillMathra()

            ' View mode turns BSav off. The price TextChanged handlers below use that to choose
            ' between reformatting and recomputing.
            SetAllowences(True, False)

            ' The labels are set to match the loaded checkbox state.
            If MoagrahCB.Checked Then
                ChangeCase(True)
            Else
                ChangeCase(False)
            End If


            ' An empty table starts a new record at once.
            If AqarElecDataSetBindingSource.Count = 0 Then
                BNew.PerformClick()
            Else
                AqarElecDataSetBindingSource.Position = AqarElecDataSetBindingSource.Count
            End If

            TaxEgarLb.Text = "%" & VatPercent & " نسبة الضريبة"
            ' The net price is the price minus the tax; for example, 1150 minus 150 gives
            ' 1,000.00.
            EgarNoTaxTx.Text = FormatNumber(ToInt(EgarPricTx.Text) - ToInt(VatTaxTx.Text), 2)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' In view mode the price is reformatted and the net price recomputed from it. In edit mode
    ''' this handler does nothing, so the net and tax handlers below can write the price without
    ''' this one recomputing from it.
    ''' </summary>
    Private Sub EgarPricTx_TextChanged(sender As Object, e As EventArgs) Handles EgarPricTx.TextChanged
        Try
            If Not BSav.Enabled Then
                EgarPricTx.Text = FormatNumber(ToInt(EgarPricTx.Text), 2)
                EgarNoTaxTx.Text = FormatNumber(ToInt(EgarPricTx.Text) - ToInt(VatTaxTx.Text), 2)

            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Leaving the box reformats it to two decimals, and any error is skipped. The other two
    ''' Validated handlers below do the same for their boxes.
    ''' </summary>
    Private Sub EgarPricTx_Validated(sender As Object, e As EventArgs) Handles EgarPricTx.Validated
        On Error Resume Next
        EgarPricTx.Text = FormatNumber(ToInt(EgarPricTx.Text), 2)

    End Sub

    ''' <summary>
    ''' In edit mode the net price drives the others: tax = net * VatPercent / 100, then price = net
    ''' + tax. With net 1000 and VatPercent 15, tax is 150 and the price is 1150. Setting VatTaxTx
    ''' raises its own handler, which also recomputes the price. A CDbl failure, such as on empty
    ''' text, is swallowed and leaves the tax and price as they were.
    ''' </summary>
    Private Sub EgarNoTaxTx_TextChanged(sender As Object, e As EventArgs) Handles EgarNoTaxTx.TextChanged
        Try
            If Not BSav.Enabled Then
                EgarNoTaxTx.Text = FormatNumber(ToInt(EgarNoTaxTx.Text), 2)
            Else
                VatTaxTx.Text = FormatNumber(ToInt(CStr(CDbl(EgarNoTaxTx.Text) * (VatPercent / 100))), 2)
                EgarPricTx.Text = FormatNumber(ToInt(EgarNoTaxTx.Text) + ToInt(VatTaxTx.Text), 2)

            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub EgarNoTaxTx_Validated(sender As Object, e As EventArgs) Handles EgarNoTaxTx.Validated
        On Error Resume Next
        EgarNoTaxTx.Text = FormatNumber(ToInt(EgarNoTaxTx.Text), 2)

    End Sub

    ''' <summary>
    ''' Editing the tax in edit mode changes only the price, to net plus tax. The net price stays as
    ''' entered.
    ''' </summary>
    Private Sub VatTaxTx_TextChanged(sender As Object, e As EventArgs) Handles VatTaxTx.TextChanged
        Try
            If Not BSav.Enabled Then
                VatTaxTx.Text = FormatNumber(ToInt(VatTaxTx.Text), 2)
            Else
                EgarPricTx.Text = FormatNumber(ToInt(EgarNoTaxTx.Text) + ToInt(VatTaxTx.Text), 2)
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub VatTaxTx_Validated(sender As Object, e As EventArgs) Handles VatTaxTx.Validated
        On Error Resume Next
        VatTaxTx.Text = FormatNumber(ToInt(VatTaxTx.Text), 2)

    End Sub

End Class
