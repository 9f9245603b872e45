Imports System.Data.OleDb
Imports System.Security
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices.Marshal
Imports VB = Microsoft.VisualBasic
Partial Public Class Motakhrat
    Inherits System.Windows.Forms.Form

    Private ReadOnly Sqldb As ClssQyery
    Private ReadOnly WithSimbl As String
    Private Mysql As String
    Private Rtrn As String
    Private Sub ExtBtn(ByVal e As Object, ByVal n As System.EventArgs) Handles BExt.Click
        Try
            If BExt.Text = vbNewLine & "         الغاء" Then
                Me.MotakhratBS.CancelEdit()
                IsClosedFrm(True, False)
                If Me.MotakhratBS.Count = 0 Then
                    Me.Close()
                End If
            Else
                Me.Close()
            End If
            NaqdyPanl.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try

    End Sub
    Private Sub VbsBtn(ByVal e As Object, ByVal n As System.EventArgs) Handles BSav.Click
        Try
            Rtrn = "تم"
            If NaqdyPanl.Visible = True Then
                DatTx.Text = DatDP.Value.ToString(srtDattim)
                If SandNoTx.Text.Length < 1 Then
                    MsgShw("من فضلك أدخل رقم السند", False, False, My.Resources.Info, Color.Blue)
                    SandNoTx.Focus()
                    Exit Sub
                End If
                If SandNoTx.Text <> WithSimbl Then
                    Dim RcMotakhrat As Integer = Sqldb.IntFn("SELECT COUNT(*) FROM Motakhrat" & _
                                                             " WHERE SandNo='" & SandNoTx.Text.Replace("'", "''") & _
                                                             "' AND CmpID=" & CmpID, False)
                    If RcMotakhrat >= 1 Then
                        MsgShw("رقم السند مكرر من فضلك ادخل رقم اخر", False, False, My.Resources.Info, Color.Blue)
                        Exit Sub
                    End If
                End If
                If PayWayCB.Text = "نقدي" Then
                    BankTx.Text = ""
                    SheqNoTx.Text = ""
                    SheqDatDP.Checked = False
                End If
                If SheqDatDP.Checked = True Then
                    SheqDatTx.Text = SheqDatDP.Value.ToString(srtDattim)
                Else
                    SheqDatTx.Text = ""
                End If
            End If
            If MountTx.Text.cnvDbl = 0 Then
                MsgShw("يجب ادخال مبلغ أكبر من الصفر", False, False, My.Resources.Info, Color.Blue)
                MountTx.Focus()
                Exit Sub
            End If
            DatSandTx.Text = DatSand.Value.ToString(srtDattim)
            'ادخال بيانات المتخدم
            If IsNul(IDTx.Text, 0) < 1 Then
                Rtrn = Sqldb.RunDml(MtklmBIDStr & CmpID & GetFildVluStr, False)
                IDTx.Text = Sqldb.IntFn(IdStrt & CmpID, False)
                If Rtrn <> "تم" Then
                    MsgBox(Rtrn, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
                    Exit Sub
                End If
            End If
            If NaqdyPanl.Visible = True Then
                Mysql = NaqdyHdrStr & CmpID & _
                TblCol6Val & VduName & _
                BogrFild & SandNoTx.Text.Replace("'", "''") & TblValMid & DatTx.Text.CnvDatStr(DatFrmtStr) & _
                BogrFild & DatTx.Text & BogrFld & _
                AmelNamATX.Text.Replace("'", "''") & TblValMid & IsNul(AmelIDTx.Text, 0) & _
                TblCol6Val & IsNul(AqarIDTx.Text, 0) & _
                TblCol6Val & IsNul(MalkIDTx.Text, 0) & _
                BogrFild & PayWayCB.Text.Replace("'", "''") & BogrFld & _
                SheqNoTx.Text.Replace("'", "''") & BogrFld & BankTx.Text.Replace("'", "''") & TblValMid & _
                SheqDatTx.Text.CnvDatStr(DatFrmtStr) & TblColUpdt & SheqDatTx.Text & TblValMid & _
                MountTx.Text.cnvDbl & BogrFild & MoqablTx.Text.Replace("'", "''") & BogrFld & _
                TypTx.Text.Replace("'", "''") & AqarNoFild & AqarNoTX.Text.Replace("'", "''") & AqarNoFild & _
                AqarNamATX.Text.Replace("'", "''") & AqarNoFild & AqarIdMultiLb.Text & TblEndFld
                Mysql += HstryFild & IDTx.Text
                Rtrn = Sqldb.RunDml(Mysql, False)
                MotakhratBS.RemoveCurrent()
            Else
                Mysql = UpdtFldHdr & CmpID & _
                UpdtUsrFld & VduName & _
                UpdtDatSandFld & DatSandTx.Text.CnvDatStr(DatFrmtStr) & _
                UpdtDatSandTxFld & DatSandTx.Text & UpdtAmelFld & _
                IsNul(AmelIDTx.Text, 0) & UpdtAqarFld & IsNul(AqarIDTx.Text, 0) & _
                UpdtAqarNoFld & AqarNoTX.Text.Replace("'", "''") & UpdtAqarNamFld & _
                AqarNamATX.Text.Replace("'", "''") & UpdtAqarMultiFld & AqarIdMultiLb.Text & _
                UpdtMalkFld & IsNul(MalkIDTx.Text, 0) & _
                UpdtSheqNoFld & SheqNoTx.Text.Replace("'", "''") & UpdtBankFld & _
                BankTx.Text.Replace("'", "''") & UpdtSheqDatFld & _
                SheqDatTx.Text.CnvDatStr(DatFrmtStr) & UpdtSheqDatTxFld & SheqDatTx.Text & UpdtMountFld & _
                MountTx.Text.cnvDbl & UpdtMoqablFld & MoqablTx.Text.Replace("'", "''") & UpdtTypFld & _
                TypTx.Text.Replace("'", "''") & UpdtWhereFld & IsNul(IDTx.Text, 0)
                Rtrn = Sqldb.RunDml(Mysql, False)
            End If

            If Rtrn = "تم" Then
                IsClosedFrm(True, False)
                MotakhratBS.EndEdit()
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
            Rtrn = "تم"
            MsgShw("هل تريد حذف العقار", True, True, My.Resources.Warning, Color.Red)
            Select Case DialogMsg.DialogResult
                Case DialogResult.OK
                    Mysql = DeltSndStr & IDTx.Text
                    Mysql += DeltHstryFld & _
                    IsNul(CmpID, 0) & _
                    DeltColFld & IsNul(VduName, 0) & DeltColFld & _
                    IsNul(AqarIDTx.Text, 0) & DeltColFld & _
                    IsNul(MalkIDTx.Text, 0) & DeltColFld & _
                    IsNul(AmelIDTx.Text, 0) & _
                    TblColUpdt & AqarNoTX.Text.Replace("'", "''") & AqarNoFild & _
                    AqarNamATX.Text.Replace("'", "''") & AqarNoFild & AqarIdMultiLb.Text & _
                    DeltDatFld & CnvDatStr(Now, DatFrmtStr) & TblColUpdt & Now.ToString(srtDattim) & _
                    DeltDatFld & MountTx.Text.cnvDbl & BogrFild & MoqablTx.Text.Replace("'", "''") & _
                    AqarNoFild & TypTx.Text.Replace("'", "''") & TblEndFld
                    Rtrn = Sqldb.RunDml(Mysql, False)
                    If Rtrn <> "تم" Then Exit Sub
                    MotakhratBS.RemoveCurrent()
                Case DialogResult.No
                    Mysql = DeltSndStr & IDTx.Text
                    Rtrn = Sqldb.RunDml(Mysql, False)
                    If Rtrn <> "تم" Then Exit Sub
                    MotakhratBS.RemoveCurrent()
            End Select
        Catch ex As Exception
            Rtrn = ex.Message
        Finally
            If Rtrn <> "تم" Then
                MsgBox(Rtrn, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
            End If
        End Try
    End Sub
    Private Sub FndBtn(ByVal e As Object, ByVal n As System.EventArgs) Handles BFind.Click
        Try
            If BFind.Text = vbNewLine & "    بحث" Then
                FindBoxTx(FndFltrStr, FndDs4Fild, MotakhratBS, FndSelStr, "SELECT * FROM MWNMZ", "ORDER BY WZifIDNo", False, False, False)
            Else
                MotakhratBS.Filter = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub
    Private Sub PrntMotakhrat(ByVal e As Object, ByVal n As System.EventArgs) Handles BPrnt.Click
        Try
            FrmRepV.Daliln.SelectCommand.CommandText = DaliloStr & Now.ToString(srtDattim) & SelDatDalWth & TrnsDatSelct(Now, srtDattim) & WthAnd & CmpID
            Dim Sandat As String = TitlSndStr & CmpID
            MoshtrkFunc(RprtMotakhratNam, 0, GetWhereStr, RprtMotakhratTitl, Sandat, FrmRepV.RprtDS.Motakhrat, ChckCMBO, True, "", Nothing)
        Catch ex As Exception
            RetriveData(ex.Message)
        End Try
    End Sub
End Class
