Imports System.Data.SqlClient
Partial Public Class Amaer
    Inherits Form

    ''' <summary>
    ''' Query helper used for the duplicate check, the record-creation call and the final batch.
    ''' </summary>
    ReadOnly Row As New ClssQyery
    ''' <summary>
    ''' Compared with AqarNoTx, so the duplicate check runs only when the number differs from this
    ''' value.
    ''' </summary>
    Dim Aqar As String
    Dim Sql As String
    ''' <summary>
    ''' When the current name differs from this value and this value is longer than two characters,
    ''' the rename procedures are appended to the batch.
    ''' </summary>
    Dim OldAqarNam As String
    Dim Msg As String

    ''' <summary>
    ''' Validates the form, creates the record if it has no id, then builds one batch (update,
    ''' optional renames, optional units) and runs it once.
    ''' </summary>
    Private Sub BSav_Click(sender As Object, e As EventArgs) Handles BSav.Click
        Try
            Dim AqarCod As String = ""
            ' This is the success text that RunDml results are compared against at both checks
            ' below.
            Msg = K.Read(130146)

            StateFlag = False
            ' An unchecked date picker leaves DatTx empty, and that text is passed to the update
            ' both through FormatDate and as is.
            If DatDP.Checked Then
                DatTx.Text = DatDP.Value.ToString(DateFmt)
            Else
                DatTx.Text = ""
            End If
            ' Each check stops the save: the number must be non-blank, the owner id non-zero, the
            ' name at least four characters, and the number unused this year.
            If Trim(AqarNoTx.Text).Length < 1 Then
                ShowMessage(K.Read(184020), False, False, My.Resources.MsgInfo, Color.Blue)
                AqarNoTx.Focus()
                Exit Sub
            End If
            If ToInt(MalkIDTx.Text, 0) = 0 Then
                ShowMessage(K.Read(184064), False, False, My.Resources.MsgInfo, Color.Blue)
                MalkBros.PerformClick()
                Exit Sub
            End If

            If AqarNamATx.Text.Length < 4 Then
                ShowMessage(K.Read(184110), False, False, My.Resources.MsgInfo, Color.Blue)
                AqarNamATx.Focus()
                Exit Sub
            End If
            If AqarNoTx.Text <> Aqar Then
                ' Any id of 1 or more means the number is already taken in this year.
                If Not Row.IntFn("Select Top 1 [AqarID] From [Aqar] where [AqarNo]='" & SqlTxt(AqarNoTx.Text) & "' And [SakKerok]=" & WorkYear, False) < 1 Then
                    ShowMessage(K.Read(184250), False, False, My.Resources.MsgInfo, Color.Blue)
                    Exit Sub
                End If
            End If
            ' The id text is kept from before a new record gets one, so the unit step can tell
            ' that the record is new.
            AqarCod = AqarIDTx.Text
            If ToInt(AqarIDTx.Text, 0) < 1 Then
                ' A new record is created from year, owner and number, and its id is then read
                ' back by year and number.
                Msg = Row.RunDml("Exec COA_NEWAQAR  " & ToInt(WorkYear, 0) & "," & ToInt(MalkIDTx.Text, 0) & ",'" & SqlTxt(AqarNoTx.Text) & "'", False)
                If Msg <> K.Read(130146) Then
                    MsgBox(Msg, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
                    Exit Sub
                Else
                    AqarIDTx.Text = Row.IntFn("Select AqarID From Aqar Where  SakKerok=" & WorkYear & " And AqarNo='" & SqlTxt(AqarNoTx.Text) & "'", False)
                End If
            End If
            ' The procedure takes positional arguments, so the order of the values here must match
            ' it. Text goes through SqlTxt and numbers through ToDbl or ToInt.
            Sql = "Exec COA_Updata_Aqar " & ToInt(MalkIDTx.Text, 0) & "," & ToInt(WorkYear, 0) & "," & ToInt(BranchId, 0) & ",'" & SqlTxt(AqarNoTx.Text) & "','" & SqlTxt(AqarNamATx.Text) & "','" & SqlTxt(SakNoTx.Text) & "'," & FormatDate(DatTx.Text, "B") & ",'" & DatTx.Text & "'"
            Sql = Sql & ",N'" & SqlTxt(AqarStatCB.Text) & "',N'" & SqlTxt(WaghhCB.Text) & "'," & ToDbl(SomPricTx.Text) & "," & ToDbl(EgarPricTx.Text) & "," & ToDbl(VatTaxTx.Text) & "," & ToDbl(ShmalTolTx.Text) & "," & ToDbl(GnobTolTx.Text) & "," & ToDbl(ShrqTolTx.Text) & "," & ToDbl(GrbTolTx.Text) & "," & ToDbl(MesahTx.Text)
            Sql = Sql & ",N'" & SqlTxt(NotsTx.Text) & "',N'" & SqlTxt(AdresATx.Text) & "','',''," & ToInt(CountryCb.SelectedValue, 0) & "," & ToInt(CityCb.SelectedValue, 0) & ",N'" & SqlTxt(AqarAgeTx.Text) & "',N'" & SqlTxt(LoctionTx.Text) & "',N'" & SqlTxt(CarStopCB.Text) & "',N'" & SqlTxt(TashtebTypCB.Text) & "'," & BoolToInt(MasadCB.Checked) & "," & BoolToInt(TakeefCB.Checked) & "," & ToInt(ShaqaAddTx.Text, 0) & "," & ToInt(RomAddTx.Text, 0) & "," & ToInt(MahlAddTx.Text, 0) & "," & ToInt(TawbkAddTx.Text, 0) & ",N'" & SqlTxt(AqarGhrdTX.Text) & "'," & ToInt(AqarIDTx.Text, 0)
            ' Five rename procedures are appended, each given the old and the new name, in the
            ' same batch as the update.
            If OldAqarNam <> AqarNamATx.Text And OldAqarNam.Length > 2 Then Sql &= ";Exec COA_SET_Som_Aqar N'" & SqlTxt(OldAqarNam) & "',N'" & SqlTxt(AqarNamATx.Text) & "';Exec COA_SET_MalK_Aqar N'" & SqlTxt(OldAqarNam) & "',N'" & SqlTxt(AqarNamATx.Text) & "';Exec COA_SET_Aqar_Aqar N'" & SqlTxt(OldAqarNam) & "',N'" & SqlTxt(AqarNamATx.Text) & "';Exec COA_SET_Shk_Aqar N'" & SqlTxt(OldAqarNam) & "',N'" & SqlTxt(AqarNamATx.Text) & "';Exec COA_SET_Waheb N'" & SqlTxt(OldAqarNam) & "',N'" & SqlTxt(AqarNamATx.Text) & "'"


            ' Units are added only for a new record with a positive apartment, room or shop count.
            ' The confirmation text lists each count.
            If ToInt(AqarCod, 0) < 1 And (ToInt(ShaqaAddTx.Value, 0) > 0 Or ToInt(RomAddTx.Value, 0) > 0 Or ToInt(MahlAddTx.Value, 0) > 0) Then
                AqarCod = "DECLARE @SDate AS Date=GETDATE();"
                If ToInt(ShaqaAddTx.Value, 0) > 0 Then AqarCod &= vbCrLf & "--" & ToInt(ShaqaAddTx.Value, 0) & "  شقة"
                If ToInt(RomAddTx.Value, 0) > 0 Then AqarCod &= vbCrLf & "--" & ToInt(RomAddTx.Value, 0) & "  روم"
                If ToInt(MahlAddTx.Value, 0) > 0 Then AqarCod &= vbCrLf & "--" & ToInt(MahlAddTx.Value, 0) & "  محل"

                ShowMessage(AqarCod, False, True, My.Resources.MsgInfo, Color.Blue)
                If My.Forms.DialogMsg.DialogResult = DialogResult.OK Then
                    If ToInt(ShaqaAddTx.Value, 0) > 0 Then
                        ' One Coa_NewShkNO call is made per unit, numbered from 1 within its type.
                        ' For example, 3 apartments and 2 shops give numbers 1–3 and 1–2.
                        ' Declining the confirmation still saves the record without units.
                        For I = 1 To ToInt(ShaqaAddTx.Value, 0)
                            Sql &= vbCrLf & ";EXEC	Coa_NewShkNO   " & ToInt(AqarIDTx.Text, 0) & "," & ToInt(WorkYear, 0) & "," & ToInt(BranchId, 0) & "	,'" & I & "',N'شقة ',N'" & SqlTxt(AqarStatCB.Text) & "',N'" & SqlTxt(WaghhCB.Text) & "',N'" & SqlTxt(TashtebTypCB.Text) & "',0," & BoolToInt(TakeefCB.Checked) & "" & vbCrLf
                        Next
                    End If
                    If ToInt(RomAddTx.Value, 0) > 0 Then
                        For I = 1 To ToInt(RomAddTx.Value, 0)
                            Sql &= vbCrLf & ";EXEC	Coa_NewShkNO   " & ToInt(AqarIDTx.Text, 0) & "," & ToInt(WorkYear, 0) & "," & ToInt(BranchId, 0) & "	,'" & I & "',N'روم ',N'" & SqlTxt(AqarStatCB.Text) & "',N'" & SqlTxt(WaghhCB.Text) & "',N'" & SqlTxt(TashtebTypCB.Text) & "',0," & BoolToInt(TakeefCB.Checked) & "" & vbCrLf
                        Next
                    End If
                    If ToInt(MahlAddTx.Value, 0) > 0 Then
                        For I = 1 To ToInt(MahlAddTx.Value, 0)
                            Sql &= vbCrLf &
                            ";EXEC	Coa_NewShkNO   " & ToInt(AqarIDTx.Text, 0) & "," & ToInt(WorkYear, 0) & "," & ToInt(BranchId, 0) & "	,'" & I & "',N'محل ',N'" & SqlTxt(AqarStatCB.Text) & "',N'" & SqlTxt(WaghhCB.Text) & "',N'" & SqlTxt(TashtebTypCB.Text) & "',0," & BoolToInt(TakeefCB.Checked) & "" & vbCrLf
                        Next
                    End If
                End If
            End If

            ' The whole batch runs in one call, and success means the returned text equals the
            ' success message.
            Msg = Row.RunDml(Sql, False)
            If Msg = K.Read(130146) Then

                ' Edit mode is left before the binding edit is committed.
                SetEditMode(True, False)
                Mst_BindingSource.EndEdit()

            Else
                MsgBox(Msg, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Doubles single quotes so text can sit inside a quoted SQL literal; for example, it's becomes
    ''' it''s.
    ''' </summary>
    Private Shared Function SqlTxt(Value As String) As String
        Return Replace(Value, "'", "''")
    End Function

End Class
