Imports System.Data.SqlClient
Partial Public Class Amaer
    Inherits Form

    ReadOnly Row As ClssQyery
    Dim Aqar As String
    Dim Sql As String
    Dim OldAqarNam As String
    Dim Msg As String

    Private Sub BSav_Click(sender As Object, e As EventArgs) Handles BSav.Click
        Try
            Dim AqarCod As String = ""
            Msg = K.Read(130146)

            ClssProg.SEPSelect = False
            If DatDP.Checked Then
                DatTx.Text = DatDP.Value.ToString(ClssProg.DTFor)
            Else
                DatTx.Text = ""
            End If
            If Trim(AqarNoTx.Text).Length < 1 Then
                ClssProg.ShowMsg(K.Read(184020), False, False, ReadImage, Color.Blue)
                AqarNoTx.Focus()
                Exit Sub
            End If
            If ClssProg.ToInt(MalkIDTx.Text, 0) = 0 Then
                ClssProg.ShowMsg(K.Read(184064), False, False, ReadImage, Color.Blue)
                MalkBros.PerformClick()
                Exit Sub
            End If

            If AqarNamATx.Text.Length < 4 Then
                ClssProg.ShowMsg(K.Read(184110), False, False, ReadImage, Color.Blue)
                AqarNamATx.Focus()
                Exit Sub
            End If
            If AqarNoTx.Text <> Aqar Then
                If Not Row.IntFn("Select Top 1 [AqarID] From [Aqar] where [AqarNo]='" & SqlTxt(AqarNoTx.Text) & "' And [SakKerok]=" & ClssProg.SakKerokID, False) < 1 Then
                    ClssProg.ShowMsg(K.Read(184250), False, False, ReadImage, Color.Blue)
                    Exit Sub
                End If
            End If
            AqarCod = AqarIDTx.Text
            If ClssProg.ToInt(AqarIDTx.Text, 0) < 1 Then
                Msg = Row.RunDml("Exec COA_NEWAQAR  " & ClssProg.ToInt(ClssProg.SakKerokID, 0) & "," & ClssProg.ToInt(MalkIDTx.Text, 0) & ",'" & SqlTxt(AqarNoTx.Text) & "'", False)
                If Msg <> K.Read(130146) Then
                    Exit Sub
                Else
                    AqarIDTx.Text = Row.IntFn("Select AqarID From Aqar Where  SakKerok=" & ClssProg.SakKerokID & " And AqarNo='" & SqlTxt(AqarNoTx.Text) & "'", False)
                End If
            End If
            Sql = "Exec COA_Updata_Aqar " & ClssProg.ToInt(MalkIDTx.Text, 0) & "," & ClssProg.ToInt(ClssProg.SakKerokID, 0) & "," & ClssProg.ToInt(ClssProg.BranchID, 0) & ",'" & SqlTxt(AqarNoTx.Text) & "','" & SqlTxt(AqarNamATx.Text) & "','" & SqlTxt(SakNoTx.Text) & "'," & ClssProg.ConvDate(DatTx.Text, "B") & ",'" & DatTx.Text & "'"
            Sql = Sql & ",N'" & SqlTxt(AqarStatCB.Text) & "',N'" & SqlTxt(WaghhCB.Text) & "'," & ClssProg.ToDec(SomPricTx.Text) & "," & ClssProg.ToDec(EgarPricTx.Text) & "," & ClssProg.ToDec(VatTaxTx.Text) & "," & ClssProg.ToDec(ShmalTolTx.Text) & "," & ClssProg.ToDec(GnobTolTx.Text) & "," & ClssProg.ToDec(ShrqTolTx.Text) & "," & ClssProg.ToDec(GrbTolTx.Text) & "," & ClssProg.ToDec(MesahTx.Text)
            Sql = Sql & ",N'" & SqlTxt(NotsTx.Text) & "',N'" & SqlTxt(AdresATx.Text) & "','',''," & ClssProg.ToInt(CountryCb.SelectedValue, 0) & "," & ClssProg.ToInt(CityCb.SelectedValue, 0) & ",N'" & SqlTxt(AqarAgeTx.Text) & "',N'" & SqlTxt(LoctionTx.Text) & "',N'" & SqlTxt(CarStopCB.Text) & "',N'" & SqlTxt(TashtebTypCB.Text) & "'," & ClssProg.BoolToBit(MasadCB.Checked) & "," & ClssProg.BoolToBit(TakeefCB.Checked) & "," & ClssProg.ToInt(ShaqaAddTx.Text, 0) & "," & ClssProg.ToInt(RomAddTx.Text, 0) & "," & ClssProg.ToInt(MahlAddTx.Text, 0) & "," & ClssProg.ToInt(TawbkAddTx.Text, 0) & ",N'" & SqlTxt(AqarGhrdTX.Text) & "'," & ClssProg.ToInt(AqarIDTx.Text, 0)
            If OldAqarNam <> AqarNamATx.Text And OldAqarNam.Length > 2 Then Sql &= ";Exec COA_SET_Som_Aqar N'" & SqlTxt(OldAqarNam) & "',N'" & SqlTxt(AqarNamATx.Text) & "';Exec COA_SET_MalK_Aqar N'" & SqlTxt(OldAqarNam) & "',N'" & SqlTxt(AqarNamATx.Text) & "';Exec COA_SET_Aqar_Aqar N'" & SqlTxt(OldAqarNam) & "',N'" & SqlTxt(AqarNamATx.Text) & "';Exec COA_SET_Shk_Aqar N'" & SqlTxt(OldAqarNam) & "',N'" & SqlTxt(AqarNamATx.Text) & "';Exec COA_SET_Waheb N'" & SqlTxt(OldAqarNam) & "',N'" & SqlTxt(AqarNamATx.Text) & "'"


            If ClssProg.ToInt(AqarCod, 0) < 1 And (ClssProg.ToInt(ShaqaAddTx.Value, 0) > 0 Or ClssProg.ToInt(RomAddTx.Value, 0) > 0 Or ClssProg.ToInt(MahlAddTx.Value, 0) > 0) Then
                AqarCod = "DECLARE @SDate AS Date=GETDATE();"
                If ClssProg.ToInt(ShaqaAddTx.Value, 0) > 0 Then AqarCod &= vbCrLf & "--" & ClssProg.ToInt(ShaqaAddTx.Value, 0) & "  شقة"
                If ClssProg.ToInt(RomAddTx.Value, 0) > 0 Then AqarCod &= vbCrLf & "--" & ClssProg.ToInt(RomAddTx.Value, 0) & "  روم"
                If ClssProg.ToInt(MahlAddTx.Value, 0) > 0 Then AqarCod &= vbCrLf & "--" & ClssProg.ToInt(MahlAddTx.Value, 0) & "  محل"

                ClssProg.ShowMsg(AqarCod, False, True, ReadImage, Color.Blue)
                If My.Forms.DialogMsg.DialogResult = DialogResult.OK Then
                    If ClssProg.ToInt(ShaqaAddTx.Value, 0) > 0 Then
                        For I = 1 To ClssProg.ToInt(ShaqaAddTx.Value, 0)
                            Sql &= vbCrLf & ";EXEC	Coa_NewShkNO   " & ClssProg.ToInt(AqarIDTx.Text, 0) & "," & ClssProg.ToInt(ClssProg.SakKerokID, 0) & "," & ClssProg.ToInt(ClssProg.BranchID, 0) & "	,'" & I & "',N'شقة ',N'" & SqlTxt(AqarStatCB.Text) & "',N'" & SqlTxt(WaghhCB.Text) & "',N'" & SqlTxt(TashtebTypCB.Text) & "',0," & ClssProg.BoolToBit(TakeefCB.Checked) & "" & vbCrLf
                        Next
                    End If
                    If ClssProg.ToInt(RomAddTx.Value, 0) > 0 Then
                        For I = 1 To ClssProg.ToInt(RomAddTx.Value, 0)
                            Sql &= vbCrLf & ";EXEC	Coa_NewShkNO   " & ClssProg.ToInt(AqarIDTx.Text, 0) & "," & ClssProg.ToInt(ClssProg.SakKerokID, 0) & "," & ClssProg.ToInt(ClssProg.BranchID, 0) & "	,'" & I & "',N'روم ',N'" & SqlTxt(AqarStatCB.Text) & "',N'" & SqlTxt(WaghhCB.Text) & "',N'" & SqlTxt(TashtebTypCB.Text) & "',0," & ClssProg.BoolToBit(TakeefCB.Checked) & "" & vbCrLf
                        Next
                    End If
                    If ClssProg.ToInt(MahlAddTx.Value, 0) > 0 Then
                        For I = 1 To ClssProg.ToInt(MahlAddTx.Value, 0)
                            Sql &= vbCrLf &
                            ";EXEC	Coa_NewShkNO   " & ClssProg.ToInt(AqarIDTx.Text, 0) & "," & ClssProg.ToInt(ClssProg.SakKerokID, 0) & "," & ClssProg.ToInt(ClssProg.BranchID, 0) & "	,'" & I & "',N'محل ',N'" & SqlTxt(AqarStatCB.Text) & "',N'" & SqlTxt(WaghhCB.Text) & "',N'" & SqlTxt(TashtebTypCB.Text) & "',0," & ClssProg.BoolToBit(TakeefCB.Checked) & "" & vbCrLf
                        Next
                    End If
                End If
            End If

            Msg = Row.RunDml(Sql, False)
            If Msg = K.Read(130146) Then

                MainView(True, False)
                Me.AqarBindingSource.EndEdit()

            Else
                MsgBox(Msg, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Shared Function SqlTxt(Value As String) As String
        Return Replace(Value, "'", "''")
    End Function

End Class
