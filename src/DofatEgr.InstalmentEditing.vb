' Edits a contract's instalment rows in DofatTbleDGV through an edit panel, then turns the grid
' into one batch of SQL text. OkBut_Click checks the panel fields and writes them into the current
' row. It then moves the binding source to the first row with a zero instalment number, adding a
' record when none is left, and places the panel beside that row. DeltBut_Click removes a row and
' queues its DELETE in Errr. SaveDofat starts its batch from Errr, appends an UPDATE or INSERT for
' each row it keeps, runs it through BlkData and leaves the outcome in Mysql.
Partial Public Class DofatEgr
    Inherits Form

    Private ReadOnly BlkData As New ClssQyery
    ''' <summary>
    ''' Holds what SaveDofat produced: the RunDml result, or the exception message when building or
    ''' running the batch failed.
    ''' </summary>
    Dim Mysql As String
    ''' <summary>
    ''' Collects DELETE statements from DeltBut_Click, so nothing reaches the database on delete.
    ''' SaveDofat puts this text at the head of its batch.
    ''' </summary>
    Dim Errr As String
    Dim ALLCom As String
    Private Sub OkBut_Click(sender As Object, e As EventArgs) Handles OkBut.Click
        Try
            ' ToInt falls back to 0, so empty and non-numeric text are both rejected here.
            If ToInt(DofatNoTx.Text, 0) = 0 Then
                ShowMessage("رقم الدفعة لازم يكون رقم غير صفري", False, False, My.Resources.MsgInfo, Color.Blue)
                DofatNoTx.Focus()
                Return
            End If
            ' DateDiff("d", a, b) is b minus a in days. A start date five days after the end date
            ' gives 5 and is refused. The check only applies when AkdTyplb shows the
            ' payment-invoice type.
            If DateDiff("d", DatToP.Value, DatMnP.Value) > 0 And AkdTyplb.Text = "فاتورة دفع" Then
                ShowMessage("لا يمكن اختيار تاريخ نهايه التقسيط بعد 31-03-2022 ", False, False, My.Resources.MsgInfo, Color.Blue)
                Return
            End If

            ' For that contract type, the first grid row must start on the same day as
            ' StartEgarTx.
            If DofatTbleDGV.CurrentRow.Index = 0 And AkdTyplb.Text = "فاتورة دفع" And DateDiff("d", DatMnP.Value, StartEgarTx.Value) <> 0 Then
                ShowMessage("من مصادره فاتورة القسط الاساسيه 2022-03-31 لازم يكون تاريخها", False, False, My.Resources.MsgInfo, Color.Blue)
                Return

            End If


            ' The total is checked, but focus goes to the net amount because the total is derived
            ' from it.
            If ToInt(MonteTxDof.Text, 0) = 0 Then
                ShowMessage("المبلغ لازم يكون رقم غير صفري", False, False, My.Resources.MsgInfo, Color.Blue)
                MontNonVatTx.Focus()
                Return
            End If

            Dim i As Integer = DofatTbleDGV.CurrentRow.Index
            DofatTbleDGV.Item("DofatNo", i).Value = ToDbl(DofatNoTx.Text)
            DofatTbleDGV.Item("DatMnTx", i).Value = Format(DatMnP.Value, DateFmt)
            DofatTbleDGV.Item("DatToTx", i).Value = Format(DatToP.Value, DateFmt)
            DofatTbleDGV.Item("MontNonVat", i).Value = ToDbl(MontNonVatTx.Text)
            DofatTbleDGV.Item("VatTax", i).Value = ToDbl(VatTaxDofTx.Text)
            DofatTbleDGV.Item("Monte", i).Value = ToDbl(MonteTxDof.Text)
            DofatTbleDGV.Item("Wsf", i).Value = WsfTx.Text
            Dim i2 As Integer = 0


            ' Counts the leading rows whose DofatNo is non-zero and stops at the first zero. With
            ' numbers 1, 2, 0, i2 ends at 2, the row the panel moves to next.
            For Each row As DataGridViewRow In DofatTbleDGV.Rows
                If Not row.IsNewRow Then
                    If ToInt(DofatTbleDGV.Item("DofatNo", i2).Value.ToString, 0) = 0 Then Exit For
                    i2 = i2 + 1
                End If
            Next
            DofatTbleBS.Position = i2
            ' When every counted row is filled, i2 equals RowCount - 1. For example, 3 filled rows
            ' and a RowCount of 4 give i2 = 3, and a blank record is added to edit next.
            If i2 = DofatTbleDGV.RowCount - 1 Then
                DofatTbleBS.AddNew()
            End If
            ' The panel only moves while its top sits at least 56 pixels above the grid's bottom
            ' edge. It then drops 28 pixels per row, so i2 = 2 puts it at grid top + 84.
            If PanelEdt.Location.Y <= DofatTbleDGV.Size.Height + DofatTbleDGV.Location.Y - 56 Then
                PanelEdt.Location = New Point(25, DofatTbleDGV.Location.Y + (28 * (i2 + 1)))
            End If
            CalcDofatSums()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub
    Private Sub MontNonVatTx_TextChanged(sender As Object, e As EventArgs) Handles MontNonVatTx.TextChanged
        Try
            ' VAT is the net amount times VatPercent / 100. A net of 1000 at 15 gives 150.00 and a
            ' total of 1150.00. If CDbl fails on bad text, the empty Catch leaves both fields
            ' unchanged.
            VatTaxDofTx.Text = FormatNumber(ToDbl(CDbl(MontNonVatTx.Text) * (VatPercent / 100)), 2)
            MonteTxDof.Text = FormatNumber(ToDbl(MontNonVatTx.Text) + ToDbl(VatTaxDofTx.Text), 2)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub MontNonVatTx_Validated(sender As Object, e As EventArgs) Handles MontNonVatTx.Validated
        On Error Resume Next
        ' Reformatting to two decimals raises TextChanged again, so VAT and total are recomputed
        ' from the rounded value.
        MontNonVatTx.Text = FormatNumber(ToDbl(MontNonVatTx.Text), 2)
    End Sub
    Private Sub VatTaxDofTx_TextChanged(sender As Object, e As EventArgs) Handles VatTaxDofTx.TextChanged
        Try
            ' A hand-edited VAT changes the total but leaves the net amount as it is.
            MonteTxDof.Text = FormatNumber(ToDbl(MontNonVatTx.Text) + ToDbl(VatTaxDofTx.Text), 2)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub VatTaxDofTx_Validated(sender As Object, e As EventArgs) Handles VatTaxDofTx.Validated
        On Error Resume Next
        VatTaxDofTx.Text = FormatNumber(ToDbl(VatTaxDofTx.Text), 2)
    End Sub
    Private Sub VatTaxTx_TextChanged(sender As Object, e As EventArgs) Handles VatTaxTx.TextChanged
        On Error Resume Next
        ' Contract-level net is the total minus its VAT: 1150 - 150 gives 1000.00.
        EgarNoTaxTx.Text = FormatNumber(ToDbl(MonteTx.Text) - ToDbl(VatTaxTx.Text), 2)
    End Sub

    Private Sub DeltBut_Click(sender As Object, e As EventArgs) Handles DeltBut.Click
        Try
            ' A TblID of 0 or non-numeric text marks a row that was never stored, so it is only
            ' taken out of the grid.
            Dim IDNumber As Integer = ToInt(DofatTbleBS.Current("TblID").ToString(), 0)
            If IDNumber > 0 Then
                Errr &= " DELETE FROM [dbo].[Dofat]  WHERE رقم_المعرف=" & IDNumber
            End If
            DofatTbleBS.RemoveCurrent()
            If PanelEdt.Location.Y <= DofatTbleDGV.Size.Height + DofatTbleDGV.Location.Y - 56 Then
                ' Puts the panel back under whichever row became current after the removal.
                PanelEdt.Location = New Point(25, DofatTbleDGV.Location.Y + (28 * (DofatTbleDGV.CurrentRow.Index + 1)))
            End If
            CalcDofatSums()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)

        End Try
    End Sub
    Private Sub SaveDofat()
        Dim Q As String
        Dim MnP As String
        Dim ToP As String = Nothing
        Dim M As String
        Dim VatP As String
        Dim N3 As String
        Dim i As Integer
        Try
            ' Preset to a fixed marker, then replaced by the RunDml result or by an error message.
            Mysql = "/*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*/"
            ALLCom = Errr
            i = 0
            For Each row As DataGridViewRow In DofatTbleDGV.Rows
                If Not row.IsNewRow Then
                    ' Rows whose Msdd value is True are left out of the batch entirely.
                    If DofatTbleDGV.Item("Msdd", i).Value = False Then
                        Q = DofatTbleDGV.Item("DofatNo", i).Value.ToString
                        MnP = DofatTbleDGV.Item("DatMnTx", i).Value.ToString
                        ' ToP is only filled for the payment-invoice type. For other types it
                        ' stays Nothing for every row.
                        If AkdTyplb.Text = "فاتورة دفع" Then ToP = DofatTbleDGV.Item("DatToTx", i).Value.ToString
                        N3 = DofatTbleDGV.Item("Wsf", i).Value.ToString
                        M = DofatTbleDGV.Item("Monte", i).Value.ToString
                        VatP = DofatTbleDGV.Item("VatTax", i).Value.ToString

                        ' A positive TblID means an UPDATE on that id. Zero or non-numeric text
                        ' produces an INSERT with the same fields.
                        Dim DID As Integer = ToInt(DofatTbleDGV.Item("TblID", i).Value.ToString, 0)
                        If DID > 0 Then
                            ' Each date goes in twice: FormatDate output unquoted in one column,
                            ' and the raw grid text as an N'' literal with doubled apostrophes in
                            ' another.
                            ALLCom &= " UPDATE [dbo].[Dofat] SET رقم_العقد = " & ToInt(DofatIDTx.Text, 0) &
                                ", رقم_الدفعه = " & ToInt(Q, 0) &
                                ", بداية_الدفعه = " & FormatDate(MnP, "yyyy-MM-dd") &
                                ", نهايه_الدفعه = " & FormatDate(ToP, "yyyy-MM-dd") &
                                ", تاريخ_بداية_الدفعه = N'" & Replace(MnP, "'", "''") &
                                "', تاريخ_نهايه_الدفعه = N'" & Replace(ToP, "'", "''") &
                                "', قيمه_الضريبه_القيمه_المضافه = " & ToDbl(M) &
                                ", نسبه_الضريبه_القيمه_المضافه = " & ToDbl(VatP) &
                                ", ملاحظات = N'" & Replace(N3, "'", "''") &
                                "' WHERE رقم_المعرف = " & DID
                        Else
                            ALLCom &= " INSERT INTO Dofat (رقم_العقد ,رقم_الدفعه ,بداية_الدفعه ,نهايه_الدفعه ,تاريخ_بداية_الدفعه ,تاريخ_نهايه_الدفعه ,قيمه_الضريبه_القيمه_المضافه ,نسبه_الضريبه_القيمه_المضافه ,ملاحظات) VALUES (" & ToInt(DofatIDTx.Text, 0) &
                                "," & ToInt(Q, 0) &
                                "," & FormatDate(MnP, "yyyy-MM-dd") &
                                "," & FormatDate(ToP, "yyyy-MM-dd") &
                                ",N'" & Replace(MnP, "'", "''") &
                                "',N'" & Replace(ToP, "'", "''") &
                                "'," & ToDbl(M) &
                                "," & ToDbl(VatP) &
                                ",N'" & Replace(N3, "'", "''") &
                                "')"
                        End If
                    End If
                    ' i only advances on real data rows, so it stays equal to the current row's
                    ' index.
                    i = i + 1
                End If
            Next
            ' Deletes, updates and inserts go to the database in a single RunDml call.
            Mysql = BlkData.RunDml(ALLCom, False)

        Catch ex2 As Exception
            ' The error is stored rather than shown, so callers must read Mysql to learn the
            ' outcome.
            Mysql = ex2.Message

        End Try
    End Sub

    Private Sub AkdTyplb_TextChanged(sender As Object, e As EventArgs) Handles AkdTyplb.TextChanged
        On Error Resume Next
        ' The payment-invoice type shows the end-date column and picker and hides the description.
        ' Any other text does the reverse.
        If AkdTyplb.Text = "فاتورة دفع" Then
            DofatTbleDGV.Columns("DatToTx").Visible = True
            DatToP.Visible = True
            DofatTbleDGV.Columns("Wsf").Visible = False
            WsfTx.Visible = False
        Else
            DofatTbleDGV.Columns("DatToTx").Visible = False
            DatToP.Visible = False
            DofatTbleDGV.Columns("Wsf").Visible = True
            WsfTx.Visible = True
        End If
    End Sub
    Private Sub DofatTbleDGV_CellMouseUp(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DofatTbleDGV.CellMouseUp
        Try
            ' The context menu only opens on a left click while BSav is disabled, on a data row in
            ' columns 1 to 6.
            If e.Button = System.Windows.Forms.MouseButtons.Left And BSav.Enabled = False Then
                If e.RowIndex >= 0 And e.ColumnIndex > 0 And e.ColumnIndex < 7 Then
                    ' SadadF is hidden for rows already flagged in Msdd.
                    If DofatTbleDGV.Item("Msdd", e.RowIndex).Value = True Then SadadF.Visible = False Else SadadF.Visible = True
                    CM_Sadad.Show(DofatTbleDGV, e.Location)
                    CM_Sadad.Show(Cursor.Position)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub
    Private Sub Bill_Click(sender As Object, e As EventArgs) Handles Bill.Click
        Try
            ' BillNo is read from the current record and becomes 0 when it is not numeric.
            PrintSelectedReceipts(DofatTbleDGV, AqarNamATx.Text, AkdNoTx.Text, ToInt(CStr(DofatTbleBS.Current("BillNo")), 0), MalkNamATx.Text, False)
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try

    End Sub
End Class
