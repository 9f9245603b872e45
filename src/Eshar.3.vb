Partial Public Class Eshar
    Inherits System.Windows.Forms.Form

    Private ReadOnly SqlStr As ClssQyery
    Private H_Rep As String
    Private EsharVal As Double
    Private myPrice As Double
    Private SqlTxt As String
    Private PRoveNam As String

    Private Function SqlTx(ByVal Tx As String) As String
        Return Replace(Tx, "'", "''")
    End Function

    Private Sub IsrtDataDB()
        Try

            If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                If SqlStr.IntFn("select count(*)   from  AqarEsharView  Where EsharNo=" & BrosVal, False) = 1 Then
                    SqlStr.RunQuery("select * from AqarEsharView   Where EsharNo=" & BrosVal, False)
                    AkdNoTx.Text = SqlStr.Tbl.Rows(0).Item("Ekd_No").ToString
                    AmelIDTx.Text = SqlStr.Tbl.Rows(0).Item("Amel").ToString
                    AmelNoTX.Text = SqlStr.Tbl.Rows(0).Item("Amel_No").ToString
                    AmelNamATX.Text = SqlStr.Tbl.Rows(0).Item("AmelNam").ToString
                    MalkIDTx.Text = SqlStr.Tbl.Rows(0).Item("Malk").ToString
                    MalkNoTX.Text = SqlStr.Tbl.Rows(0).Item("Malk_No").ToString
                    MalkNamATX.Text = SqlStr.Tbl.Rows(0).Item("MalkNam").ToString
                    AqarIDTx.Text = SqlStr.Tbl.Rows(0).Item("Aqar").ToString
                    AqarNoTX.Text = SqlStr.Tbl.Rows(0).Item("Aqar_No").ToString
                    AqarNamATX.Text = SqlStr.Tbl.Rows(0).Item("AqarNam").ToString
                    TypTx.Text = SqlStr.Tbl.Rows(0).Item("Eshar_Typ").ToString
                    ModoaTx.Text = ""
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub IsrtDataVal()
        Try
            If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                If EsharTypCb.Text = "" Then
                    ShowMsgInf("عفوا يجب اختيار نوع الاشعار اولا ", False, False, GetMsgFrm(), Color.Blue)
                    EsharTypCb.Focus()
                    Exit Sub
                End If
                If SqlStr.IntFn("select count(*)   from  AqarEsharView  Where (EsharNo=" & BrosVal & ")", False) < 1 Then
                    ShowMsgInf("عفوا رقم العقار غير موجود ", False, False, GetMsgFrm(), Color.Black)
                    If DialogMsg.DialogResult = Windows.Forms.DialogResult.OK Then IsrtDataDB()
                    Exit Sub
                End If

                SqlStr.RunQuery("select * from AqarEsharView Where (EsharNo=" & BrosVal & ")", False)


                myPrice = SqlStr.Tbl.Rows(0).Item("Aqar_Earn").ToString
                EsharVal = SqlStr.Tbl.Rows(0).Item("EsharMon").ToString

                AkdNoTx.Text = SqlStr.Tbl.Rows(0).Item("Ekd_No").ToString
                TypTx.Text = SqlStr.Tbl.Rows(0).Item("Eshar_Typ").ToString
                AmelIDTx.Text = SqlStr.Tbl.Rows(0).Item("Amel").ToString
                AmelNoTX.Text = SqlStr.Tbl.Rows(0).Item("Amel_No").ToString
                AmelNamATX.Text = SqlStr.Tbl.Rows(0).Item("AmelNam").ToString

                MalkIDTx.Text = SqlStr.Tbl.Rows(0).Item("Malk").ToString
                MalkNoTX.Text = SqlStr.Tbl.Rows(0).Item("Malk_No").ToString
                MalkNamATX.Text = SqlStr.Tbl.Rows(0).Item("MalkNam").ToString
                AqarIDTx.Text = SqlStr.Tbl.Rows(0).Item("Aqar").ToString
                AqarNoTX.Text = SqlStr.Tbl.Rows(0).Item("Aqar_No").ToString
                AqarNamATX.Text = SqlStr.Tbl.Rows(0).Item("AqarNam").ToString


                If EsharTypCb.Text = "خصم" Then
                    ModoaTx.Text = "خصم شهري لعقار رقم " & myPrice & " بمبلغ " & FormatNumber(EsharVal, 2) & " " & Ge7aThmni48(HAlp(EsharVal, 0)) & " قيمة مقابل شقة رقم " & AqarNamATX.Text & " وعقد ايجار رقم " & SqlStr.Tbl.Rows(0).Item("Ekd_Ref").ToString & " عن " & SqlStr.Tbl.Rows(0).Item("Ekd_period").ToString & " " & " فاتورة رقم (" & AkdNoTx.Text & ")"
                ElseIf EsharTypCb.Text = "زيادة" Then
                    ModoaTx.Text = "زيادة ..............."
                ElseIf EsharTypCb.Text = "تغير تكاليف" Then
                    ModoaTx.Text = ""
                ElseIf EsharTypCb.Text = "غير ذلك" Then
                    ModoaTx.Text = ""
                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub GetData()

        DSetBindingSource.Eshar.Rows.Clear()
        DadpBindingSource.SelectCommand.Connection = myCnn
        DadpBindingSource.SelectCommand.CommandText = "select *  from AqarEsharView where " & WhrFn("Eshar") & " And FraID=" & FraID
        DadpBindingSource.Fill(DSetBindingSource.Eshar)
    End Sub

    Private Sub Eshar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try

            BarTool.Renderer = New ToolStripProfessionalRenderer(New ControlDarkCls)
            BNew.Enabled = False : BEdt.Enabled = False : BDelt.Enabled = False : BFind.Enabled = False : Tnql.Enabled = False : BPrnt.Enabled = False
            ViowRowLbl.Text = RowLblFn("Eshar")
            GetData()
            EndButn(True, False)
            If EsharBS.Count = 0 Then BNew.PerformClick()

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BNew.Click
        Try

            Dim sxCust As String
            sxCust = SqlStr.TxtFn("select max(EsharNo) from AqarEsharView where (FraID=" & FraID & ")", False)

            EsharBS.AddNew()
            DatDP.Value = Today
            EsharTypCb.Text = "خصم"

            Add_New.Text = "NW"
            H_Rep = ""
            EsharNoTx.Focus()

            EndButn(False, True)
            EsharNoTx.Text = Replace(sxCust, GetNum(sxCust), HAlp(GetNum(sxCust), 0) + 1, 1, -1, vbBinaryCompare)

        Catch ex As Exception
            EsharNoTx.Text = 1
        End Try
    End Sub
    Private Sub Btn_Find_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            If EsharBS.Filter = "" Then
                BFind.Text = "بحث"
                BFind.BackColor = NormClr
            Else
                BFind.Text = "تجاهل"
                BFind.BackColor = ActvClr
            End If
        Catch : End Try
    End Sub

    Private Sub BEdt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BEdt.Click
        Try
            H_Rep = EsharNoTx.Text
            EndButn(False, True)
            Add_New.Text = "MO"
            If IsDate(DatTx.Text) Then
                DatDP.Checked = True
            Else
                DatDP.Checked = False
            End If


        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BSav_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BSav.Click
        Try
            PRoveNam = "SaveCust"
            DatTx.Text = DatDP.Value.ToString(ConstShKl)

            If EsharNoTx.Text.Length < 1 Then
                ShowMsgInf("عفوا يجب ادخال رقم الاشعار اولا ", False, False, GetMsgFrm(), Color.Blue)
                EsharNoTx.Focus()
                Exit Sub
            End If

            If EsharTypCb.Text = "" Then
                ShowMsgInf("عفوا يجب تحديد نوع الاشعار اولا ", False, False, GetMsgFrm(), Color.Blue)
                Botn_Bros1.PerformClick()
                Exit Sub
            End If

            If HAlp(AmelIDTx.Text, 0) = 0 Then
                ShowMsgInf("عفوا يجب تحديد العميل اولا ", False, False, GetMsgFrm(), Color.Blue)
                EsharNoTx.Focus()
                Exit Sub
            End If

            If EsharNoTx.Text <> H_Rep Then
                If SqlStr.IntFn("select count(*)   from  AqarEsharView  Where (EsharNo=N'" & SqlTx(EsharNoTx.Text) & "') And FraID=" & FraID, False) >= 1 Then
                    ShowMsgInf("عفوا رقم الاشعار موجود مسبقا ", False, False, GetMsgFrm(), Color.Blue)
                    Exit Sub
                End If
            End If

            If HAlp(EsharIDTx.Text, 0) < 1 Then
                PRoveNam = SqlStr.RunDml("insert into AqarEsharView (FraID,YearID,EsharNo) Values (" & HAlp(FraID, 0) & "," & HAlp(YearID, 0) & ",N'" & SqlTx(EsharNoTx.Text) & "')", False)
                If PRoveNam <> "SaveCust" Then Exit Sub
                EsharIDTx.Text = SqlStr.IntFn("select max(ID) from AqarEsharView where FraID=" & FraID & " And EsharNo=N'" & SqlTx(EsharNoTx.Text) & "'", False)
            End If

            SqlTxt = "update AqarEsharView set FraID=" & FraID & _
                     ",YearID=" & YearID & _
                     ",EsharNo=N'" & SqlTx(EsharNoTx.Text) & _
                     "',EsharTyp=N'" & SqlTx(EsharTypCb.Text) & _
                     "',Dat=N'" & DatFn(DatTx.Text, "yyyy/MM/dd") & _
                     "',Date=N'" & DatTx.Text & _
                     "',Amel=" & HAlp(AmelIDTx.Text, 0) & _
                     ",Aqar=" & HAlp(AqarIDTx.Text, 0) & _
                     ",AqarNo=N'" & SqlTx(AqarNoTX.Text) & _
                     "',AqarNam=N'" & SqlTx(AqarNamATX.Text) & _
                     "',Malk=" & HAlp(MalkIDTx.Text, 0) & _
                     ",ModdaTx=N'" & SqlTx(ModoaTx.Text) & _
                     "',Ekd_NO=N'" & SqlTx(AkdNoTx.Text) & _
                     "',Ekd_Typ=N'" & SqlTx(TypTx.Text) & _
                     "' Where ID=" & HAlp(EsharIDTx.Text, 0)
            PRoveNam = SqlStr.RunDml(SqlTxt, False)
            If PRoveNam = "SaveCust" Then
                EndButn(True, False)
                EsharBS.EndEdit()
            Else
                MsgBox(PRoveNam, vbInformation + vbMsgBoxRight, MainAqar.Text)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
End Class
