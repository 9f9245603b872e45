Imports System.Data.OleDb
Imports System.Security
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices.Marshal
Imports VB = Microsoft.VisualBasic
Partial Public Class Motakhrat
    Inherits System.Windows.Forms.Form

    Private ReadOnly Sqldb As New ClssQyery
    Private ReadOnly WithSimbl As String
    Private Mysql As String
    Private Rtrn As String
    Private Sub ExtBtn(ByVal e As Object, ByVal n As System.EventArgs) Handles BExt.Click
        Try
            ' When BExt shows the caption compared here, the pending edit is cancelled and
            ' BtnChk(True, False) returns the form to browse mode. The form closes only if no rows
            ' are left. With any other caption the form closes directly.
            If BExt.Text = vbNewLine & "         الغاء" Then
                Me.MotakhratBindingSource.CancelEdit()
                BtnChk(True, False)
                If Me.MotakhratBindingSource.Count = 0 Then
                    Me.Close()
                End If
            Else
                Me.Close()
            End If
            ' Hiding the payment panel also hides SheqPanl through NaqdyPanl_VisibleChanged. That
            ' in turn shrinks the form through SheqPanl_VisibleChanged.
            NaqdyPanl.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try

    End Sub
    Private Sub VbsBtn(ByVal e As Object, ByVal n As System.EventArgs) Handles BSav.Click
        Try
            ' Rtrn starts as the success text so that the final check passes when no user insert
            ' is needed. RunDml must return this exact text for any step to count as successful.
            Rtrn = "Record(s) Updated"
            ' These checks and field copies apply only on the payment path, while NaqdyPanl is
            ' shown. Plain edits skip to the amount check.
            If NaqdyPanl.Visible = True Then
                DatTx.Text = DatDP.Value.ToString(DateFmt)
                ' An empty voucher number stops the save and puts focus back on the box.
                If SandNoTx.Text.Length < 1 Then
                    ShowMessage("من فضلك أدخل رقم السند", False, False, My.Resources.Info, Color.Blue)
                    SandNoTx.Focus()
                    Exit Sub
                End If
                ' Unless the number equals WithSimbl, it must not already exist in Motakhrat for
                ' the current WorkYear. Single quotes are doubled so that the number stays inside
                ' the SQL string literal.
                If SandNoTx.Text <> WithSimbl Then
                    Dim RcMotakhrat As Integer = Sqldb.IntFn("SELECT COUNT(*) FROM Motakhrat" & _
                                                             " WHERE SandNo='" & SandNoTx.Text.Replace("'", "''") & _
                                                             "' AND CmpID=" & WorkYear, False)
                    If RcMotakhrat >= 1 Then
                        ShowMessage("رقم السند مكرر من فضلك ادخل رقم اخر", False, False, My.Resources.Info, Color.Blue)
                        Exit Sub
                    End If
                End If
                ' A cash payment clears the bank, the cheque number and the cheque date, so none
                ' of them reach the insert.
                If PayWayCB.Text = "كاش" Then
                    BankTx.Text = ""
                    SheqNoTx.Text = ""
                    SheqDatDP.Checked = False
                End If
                ' The cheque date text follows the picker's check box. An unchecked picker stores
                ' an empty date.
                If SheqDatDP.Checked = True Then
                    SheqDatTx.Text = SheqDatDP.Value.ToString(DateFmt)
                Else
                    SheqDatTx.Text = ""
                End If
            End If
            ' An amount that ToDbl reads as 0 stops the save on both paths.
            If ToDbl(MountTx.Text) = 0 Then
                ShowMessage("يجب ادخال مبلغ أكبر من الصفر", False, False, My.Resources.Info, Color.Blue)
                MountTx.Focus()
                Exit Sub
            End If
            DatSandTx.Text = DatSand.Value.ToString(DateFmt)
            'ادخال بيانات المتخدم
            If ToInt(IDTx.Text, 0) < 1 Then
                ' An IDTx below 1 means no user row exists yet. The row is inserted, and the new
                ' ID is then read back into IDTx. The ID is read before the insert's result is
                ' checked.
                Rtrn = Sqldb.RunDml(MtklmBIDStr & WorkYear & GetFildVluStr, False)
                IDTx.Text = Sqldb.IntFn(IdStrt & WorkYear, False)
                If Rtrn <> "Record(s) Updated" Then
                    MsgBox(Rtrn, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
                    Exit Sub
                End If
            End If
            ' The payment path builds one INSERT from the shared fragments and appends HstryFild
            ' with IDTx. Every text value has its quotes doubled, and the dates go through
            ' FormatDate. After the statement runs, the current row is removed from the binding
            ' source.
            If NaqdyPanl.Visible = True Then
                Mysql = NaqdyHdrStr & WorkYear & _
                TblCol6Val & DataModule.LoginUserNo & _
                BogrFild & SandNoTx.Text.Replace("'", "''") & TblValMid & FormatDate(DatTx.Text, DateFmt) & _
                BogrFild & DatTx.Text & BogrFld & _
                AmelNamATX.Text.Replace("'", "''") & TblValMid & ToInt(AmelIDTx.Text, 0) & _
                TblCol6Val & ToInt(AqarIDTx.Text, 0) & _
                TblCol6Val & ToInt(MalkIDTx.Text, 0) & _
                BogrFild & PayWayCB.Text.Replace("'", "''") & BogrFld & _
                SheqNoTx.Text.Replace("'", "''") & BogrFld & BankTx.Text.Replace("'", "''") & TblValMid & _
                FormatDate(SheqDatTx.Text, DateFmt) & TblColUpdt & SheqDatTx.Text & TblValMid & _
                ToDbl(MountTx.Text) & BogrFild & MoqablTx.Text.Replace("'", "''") & BogrFld & _
                TypTx.Text.Replace("'", "''") & AqarNoFild & AqarNoTX.Text.Replace("'", "''") & AqarNoFild & _
                AqarNamATX.Text.Replace("'", "''") & AqarNoFild & AqarIdMultiLb.Text & TblEndFld
                Mysql += HstryFild & IDTx.Text
                Rtrn = Sqldb.RunDml(Mysql, False)
                MotakhratBindingSource.RemoveCurrent()
            Else
                ' The edit path updates the existing row found by IDTx. Its columns mirror the
                ' insert, without the voucher and payment-way fields.
                Mysql = UpdtFldHdr & WorkYear & _
                UpdtUsrFld & DataModule.LoginUserNo & _
                UpdtDatSandFld & FormatDate(DatSandTx.Text, DateFmt) & _
                UpdtDatSandTxFld & DatSandTx.Text & UpdtAmelFld & _
                ToInt(AmelIDTx.Text, 0) & UpdtAqarFld & ToInt(AqarIDTx.Text, 0) & _
                UpdtAqarNoFld & AqarNoTX.Text.Replace("'", "''") & UpdtAqarNamFld & _
                AqarNamATX.Text.Replace("'", "''") & UpdtAqarMultiFld & AqarIdMultiLb.Text & _
                UpdtMalkFld & ToInt(MalkIDTx.Text, 0) & _
                UpdtSheqNoFld & SheqNoTx.Text.Replace("'", "''") & UpdtBankFld & _
                BankTx.Text.Replace("'", "''") & UpdtSheqDatFld & _
                FormatDate(SheqDatTx.Text, DateFmt) & UpdtSheqDatTxFld & SheqDatTx.Text & UpdtMountFld & _
                ToDbl(MountTx.Text) & UpdtMoqablFld & MoqablTx.Text.Replace("'", "''") & UpdtTypFld & _
                TypTx.Text.Replace("'", "''") & UpdtWhereFld & ToInt(IDTx.Text, 0)
                Rtrn = Sqldb.RunDml(Mysql, False)
            End If

            ' On success the form returns to browse mode, commits the edit and hides the payment
            ' panel. On failure the message is shown and the form stays in edit mode, so the user
            ' can correct the input.
            If Rtrn = "Record(s) Updated" Then
                BtnChk(True, False)
                MotakhratBindingSource.EndEdit()
                NaqdyPanl.Visible = False
            Else
                MsgBox(Rtrn, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub
    Private Sub DeltBtn(ByVal e As Object, ByVal n As System.EventArgs) Handles BDelt.Click
        Try
            ' The preset success text keeps the Finally block silent when the dialog is dismissed
            ' without OK or No.
            Rtrn = "Record(s) Updated"
            ShowMessage("هل تريد حذف العقار", True, True, My.Resources.Warning, Color.Red)
            ' OK deletes the row and writes a history row with the IDs, property texts, current
            ' date and amount. No deletes without history. Any other result does nothing.
            Select Case DialogMsg.DialogResult
                Case DialogResult.OK
                    Mysql = DeltSndStr & IDTx.Text
                    Mysql += DeltHstryFld & _
                    ToInt(WorkYear, 0) & _
                    DeltColFld & ToInt(DataModule.LoginUserNo, 0) & DeltColFld & _
                    ToInt(AqarIDTx.Text, 0) & DeltColFld & _
                    ToInt(MalkIDTx.Text, 0) & DeltColFld & _
                    ToInt(AmelIDTx.Text, 0) & _
                    TblColUpdt & AqarNoTX.Text.Replace("'", "''") & AqarNoFild & _
                    AqarNamATX.Text.Replace("'", "''") & AqarNoFild & AqarIdMultiLb.Text & _
                    DeltDatFld & FormatDate(Now, DateFmt) & TblColUpdt & Now.ToString(DateFmt) & _
                    DeltDatFld & ToDbl(MountTx.Text) & BogrFild & MoqablTx.Text.Replace("'", "''") & _
                    AqarNoFild & TypTx.Text.Replace("'", "''") & TblEndFld
                    Rtrn = Sqldb.RunDml(Mysql, False)
                    ' Exit Sub still runs the Finally block, so a failed delete reports Rtrn there
                    ' and keeps the row in the list.
                    If Rtrn <> "Record(s) Updated" Then Exit Sub
                    MotakhratBindingSource.RemoveCurrent()
                Case DialogResult.No
                    Mysql = DeltSndStr & IDTx.Text
                    Rtrn = Sqldb.RunDml(Mysql, False)
                    If Rtrn <> "Record(s) Updated" Then Exit Sub
                    MotakhratBindingSource.RemoveCurrent()
            End Select
        Catch ex As Exception
            ' Storing the exception text in Rtrn lets the Finally block show the error as its
            ' single message.
            Rtrn = ex.Message
        Finally
            If Rtrn <> "Record(s) Updated" Then
                MsgBox(Rtrn, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
            End If
        End Try
    End Sub
    Private Sub FndBtn(ByVal e As Object, ByVal n As System.EventArgs) Handles BFind.Click
        Try
            ' The search caption runs SearchFilterSource. Any other caption means a filter is
            ' active and clears it. Resetting Filter raises ListChanged, and Tnql_TextChanged then
            ' restores BFind's caption and colour.
            If BFind.Text = vbNewLine & "    بحث" Then
                SearchFilterSource(FndFltrStr, FndDs4Fild, MotakhratBindingSource, FndSelStr, "SELECT * FROM MWNMZ", "ORDER BY WZifIDNo", False, False, False)
            Else
                MotakhratBindingSource.Filter = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub
    Private Sub PrntMotakhrat(ByVal e As Object, ByVal n As System.EventArgs) Handles BPrnt.Click
        Try
            ' The command text is rebuilt on each print with the Gregorian and Hijri dates of the
            ' moment and the WorkYear. Errors go to ShowReportError instead of a message box.
            FrmRepV.ComTA.SelectCommand.CommandText = DaliloStr & Now.ToString(DateFmt) & SelDatDalWth & ToHijri(Now, DateFmt) & WthAnd & WorkYear
            Dim Sandat As String = TitlSndStr & WorkYear
            ShowReport(RprtMotakhratNam, 0, GetWhereStr, RprtMotakhratTitl, Sandat, FrmRepV.AqareDS.Motakhrat, ChckCMBO, True, "", Nothing)
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub
End Class
