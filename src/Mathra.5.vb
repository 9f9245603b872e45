Partial Public Class Mathra
    Inherits System.Windows.Forms.Form

    Private ReadOnly Qry As ClssQyery
    Dim SqlTxt As String
    Dim Rslt As String

    Private Sub BDelt_Click(sender As Object, e As EventArgs) Handles BDelt.Click
        Try
            Rslt = ""
            CmnFn.MsgNot("" & AqarNamATx.Text, False, True, My.Resources.Warning, Color.Red)
            If My.Forms.DialogMsg.DialogResult <> DialogResult.OK Then
                Exit Sub
            Else
                SqlTxt = vbCrLf & " INSERT INTO Mathra" & vbCrLf & "               ( MathraID ,[MalkaID] , [DateIn] , [Remark] , [AqarID] , " & vbCrLf & "                  Hsabnumber, PriceEgr, TaxEgr, PriceEgrNoTax ) " & vbCrLf & "      VALUES (" & AqarIDTx.Text & "" & AqarIDTx.Text & " , " & UsrID & "," & BrnID & "," & ValDef(AqarIDTx.Text, 0) & "  ,  " & vbCrLf & "                '" & Now & "','" & Me.Text & "','" & AqarNoTx.Text & "','" & AqarNamATx.Text & "','" & EgarPricTx.Text & "')  "
                Rslt = Qry.RunDml(SqlTxt, False)
                If Rslt = "" Then

                    BndSrc.RemoveCurrent()
                    If BndSrc.Count = 0 Then
                        BNew.PerformClick()
                    End If
                Else
                    MsgBox(Rslt, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
                    Exit Sub
                End If


            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
            Exit Sub
        End Try
    End Sub

    Private Sub BPrnt_Click(sender As Object, e As EventArgs) Handles BPrnt.Click
        Try
            hsabLast = ValDef(AqarIDTx.Text, 0)
            HsabyalIDTx = ""
            MalakIDTx = ValDef(MalkIDTx.Text, 0)
            Dim frm As New AlbumAll
            frm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
            Exit Sub
        End Try

    End Sub


    Private Sub SomPricTx_Validated(sender As Object, e As EventArgs) Handles SomPricTx.Validated
        On Error Resume Next
        SomPricTx.Text = FormatNumber(TxtNum(SomPricTx.Text), 2)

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

    Private Sub SomPricTx_TextChanged(sender As Object, e As EventArgs) Handles SomPricTx.TextChanged
        Try
            If Not BSav.Enabled Then
                SomPricTx.Text = FormatNumber(TxtNum(SomPricTx.Text), 2)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BLoction_Click(sender As Object, e As EventArgs) Handles BLoction.Click
        OpenLoction(LoctionTx)

    End Sub

    Private Sub BLoction1_Click(sender As Object, e As EventArgs) Handles BLoction1.Click
        ToClipBrd(AdresATx, CityCb, CountryCb)

    End Sub

    Private Sub CountryCb_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CountryCb.SelectionChangeCommitted
        Try
            Dim frm As New Countries
            If CountryCb.SelectedValue = -1 Then
                frm.ShowDialog()
                ds.Countries.Rows.Clear()
                CountriesTA.Fill(ds.Countries)
                CountryCb.SelectedValue = frm.LstBx("", frm.BndSrc.Position).Value

            End If

            Shrh.Filter = "CountryID=" & CountryCb.SelectedValue & ""
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
            Exit Sub
        End Try
    End Sub

    Private Sub CityCb_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CityCb.SelectionChangeCommitted
        Try
            Dim FrmCity As New Cities
            If Not CityCb.SelectedValue = -1 Then
            Else
                FrmCity.BndSrc.Filter = "CountryID=" & CountryCb.SelectedValue
                FrmCity.ShowDialog()
                ds.Cities.Rows.Clear()
                CitiesTA.Fill(ds.Cities)
                CityCb.SelectedValue = FrmCity.LstBx("", FrmCity.BndSrc.Position).Value
            End If

        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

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


    Private Sub FillMathra()

        ds.Mathra.Rows.Clear()

        MathraAqarTA.SelectCommand.Connection = Cnn

        MathraAqarTA.SelectCommand.CommandText = "" & SqlFltr("") & "" & UsrID & idmathra

        MathraAqarTA.Fill(ds.Mathra)

    End Sub

    Private Sub Mathra_Load(sender As Object, e As EventArgs)
        Try
            CountriesTA.SelectCommand.Connection = Cnn

            CitiesTA.SelectCommand.Connection = Cnn

            CitiesTA.SelectCommand.CommandText = ""

            CountriesTA.SelectCommand.CommandText = ""

            CountriesTA.Fill(ds.Countries)

            CitiesTA.Fill(ds.Cities)

            BNew.Enabled = False
            BEdt.Enabled = False
            BDelt.Enabled = False
            BFind.Enabled = False
            Tnql.Enabled = False
            BPrnt.Enabled = False


            ViowRowLbl.Text = RowsTxt("")

            FillMathra()

            pnldesing(True, False)

            If MoagrahCB.Checked Then
                MoagrahFn(True)
            Else
                MoagrahFn(False)
            End If


            If BndSrc.Count = 0 Then
                BNew.PerformClick()
            Else
                BndSrc.Position = BndSrc.Count
            End If

            TaxEgarLb.Text = "%" & VatRate & " نسبة الضريبة"
            EgarNoTaxTx.Text = FormatNumber(TxtNum(EgarPricTx.Text) - TxtNum(VatTaxTx.Text), 2)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
            Exit Sub
        End Try
    End Sub

    Private Sub EgarPricTx_TextChanged(sender As Object, e As EventArgs) Handles EgarPricTx.TextChanged
        Try
            If Not BSav.Enabled Then
                EgarPricTx.Text = FormatNumber(TxtNum(EgarPricTx.Text), 2)
                EgarNoTaxTx.Text = FormatNumber(TxtNum(EgarPricTx.Text) - TxtNum(VatTaxTx.Text), 2)

            End If
        Catch ex As Exception

        End Try


    End Sub

    Private Sub EgarPricTx_Validated(sender As Object, e As EventArgs) Handles EgarPricTx.Validated
        On Error Resume Next
        EgarPricTx.Text = FormatNumber(TxtNum(EgarPricTx.Text), 2)

    End Sub

    Private Sub EgarNoTaxTx_TextChanged(sender As Object, e As EventArgs) Handles EgarNoTaxTx.TextChanged
        Try
            If Not BSav.Enabled Then
                EgarNoTaxTx.Text = FormatNumber(TxtNum(EgarNoTaxTx.Text), 2)
            Else
                VatTaxTx.Text = FormatNumber(TxtNum(CStr(CDbl(EgarNoTaxTx.Text) * (VatRate / 100))), 2)
                EgarPricTx.Text = FormatNumber(TxtNum(EgarNoTaxTx.Text) + TxtNum(VatTaxTx.Text), 2)

            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub EgarNoTaxTx_Validated(sender As Object, e As EventArgs) Handles EgarNoTaxTx.Validated
        On Error Resume Next
        EgarNoTaxTx.Text = FormatNumber(TxtNum(EgarNoTaxTx.Text), 2)

    End Sub

    Private Sub VatTaxTx_TextChanged(sender As Object, e As EventArgs) Handles VatTaxTx.TextChanged
        Try
            If Not BSav.Enabled Then
                VatTaxTx.Text = FormatNumber(TxtNum(VatTaxTx.Text), 2)
            Else
                EgarPricTx.Text = FormatNumber(TxtNum(EgarNoTaxTx.Text) + TxtNum(VatTaxTx.Text), 2)
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub VatTaxTx_Validated(sender As Object, e As EventArgs) Handles VatTaxTx.Validated
        On Error Resume Next
        VatTaxTx.Text = FormatNumber(TxtNum(VatTaxTx.Text), 2)

    End Sub

End Class
