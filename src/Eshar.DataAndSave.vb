Partial Public Class Eshar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The code reads Rows(0) of SqlStr.Tbl right after each RunQuery call on this shared query
    ''' helper, so each such read belongs to the query just before it.
    ''' </summary>
    Private ReadOnly SqlStr As New ClssQyery
    ''' <summary>
    ''' Holds the notice number as it was when editing began: empty for a new record and the current
    ''' EsharNoTx text for an edit. BSav_Click compares against it to skip the duplicate check when
    ''' the number is unchanged.
    ''' </summary>
    Private H_Rep As String
    ''' <summary>
    ''' Filled from EsharMon by IsrtDataVal and used as the amount in the discount text.
    ''' </summary>
    Private EsharVal As Double
    Private myPrice As Double
    Private SqlTxt As String
    ''' <summary>
    ''' Holds the text returned by RunDml. Saving treats only the exact text "Record(s) Updated" as
    ''' success.
    ''' </summary>
    Private PRoveNam As String

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside an N'...' literal, so a'b becomes a''b.
    ''' </summary>
    Private Function SqlTx(ByVal Tx As String) As String
        Return Replace(Tx, "'", "''")
    End Function

    ''' <summary>
    ''' Fills the contract, tenant, owner and property fields only when CustBros returned OK and
    ''' exactly one view row has SelectedCustId. With zero or several rows the fields keep their
    ''' values. ModoaTx is cleared so the description is written by hand.
    ''' </summary>
    Private Sub IsrtDataDB()
        Try

            If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                If SqlStr.IntFn("select count(*)   from  AqarEsharView  Where EsharNo=" & SelectedCustId, False) = 1 Then
                    SqlStr.RunQuery("select * from AqarEsharView   Where EsharNo=" & SelectedCustId, False)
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
    ''' <summary>
    ''' Fills the same fields as IsrtDataDB but also writes the description from the chosen notice
    ''' type, so a type must be picked first.
    ''' </summary>
    Private Sub IsrtDataVal()
        Try
            If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                If EsharTypCb.Text = "" Then
                    ShowMessage("عفوا يجب اختيار نوع الاشعار اولا ", False, False, My.Resources.MsgInfo, Color.Blue)
                    EsharTypCb.Focus()
                    Exit Sub
                End If
                ' With no matching row a message is shown, and on OK IsrtDataDB runs, which counts
                ' the rows again before filling anything.
                If SqlStr.IntFn("select count(*)   from  AqarEsharView  Where (EsharNo=" & SelectedCustId & ")", False) < 1 Then
                    ShowMessage("عفوا رقم العقار غير موجود ", False, False, My.Resources.MsgInfo, Color.Black)
                    If DialogMsg.DialogResult = Windows.Forms.DialogResult.OK Then IsrtDataDB()
                    Exit Sub
                End If

                ' Several matching rows are allowed here, and only the first is used.
                SqlStr.RunQuery("select * from AqarEsharView Where (EsharNo=" & SelectedCustId & ")", False)


                ' These Double fields take the column text by implicit conversion. A null column
                ' gives an empty string, which fails to convert and reaches the Catch.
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


                ' Only the discount type builds a full sentence from the loaded row. The increase
                ' type gets a placeholder, the last two types clear the text, and any other type
                ' leaves it as it was.
                If EsharTypCb.Text = "خصم" Then
                    ModoaTx.Text = "خصم شهري لعقار رقم " & AqarNoTX.Text & " بمبلغ " & FormatNumber(EsharVal, 2) & " " & NumToWords(ToInt(EsharVal, 0)) & " قيمة مقابل شقة رقم " & AqarNamATX.Text & " وعقد ايجار رقم " & SqlStr.Tbl.Rows(0).Item("Ekd_Ref").ToString & " عن " & SqlStr.Tbl.Rows(0).Item("Ekd_period").ToString & " " & " فاتورة رقم (" & AkdNoTx.Text & ")"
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

    ''' <summary>
    ''' Row limit of the list: the last n notices that the rows menu saved under key, or all of them.
    ''' </summary>
    Private Function WhrFn(key As String) As String
        ' PrintValue(key) gives the stored limit. With 50 the filter is the 50 highest IDs in the
        ' whole view, which GetData then narrows to the branch, so it can return fewer than 50. A
        ' value of 0 or non-numeric text gives "1=1", meaning every row.
        Dim n As Integer = ToInt(PrintValue(key), 0)
        Return If(n > 0, "ID IN (SELECT TOP " & n & " ID FROM AqarEsharView ORDER BY ID DESC)", "1=1")
    End Function

    Private Sub GetData()

        ' Clearing first stops a reload from appending the same rows again.
        ZenmeRixDataSet.Eshar.Rows.Clear()
        OleDbDataAdapter1.SelectCommand.Connection = Conn
        OleDbDataAdapter1.SelectCommand.CommandText = "select *  from AqarEsharView where " & WhrFn("Eshar") & " And FraID=" & BranchId
        OleDbDataAdapter1.Fill(ZenmeRixDataSet.Eshar)
    End Sub

    Private Sub Eshar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            TolBtn.Renderer = New ToolStripProfessionalRenderer(New ControlDarkCls)
            ' Every permission button starts disabled because SetControlsState only enables the
            ' buttons whose code the user holds and leaves the others as they are.
            BNew.Enabled = False : BEdt.Enabled = False : BDelt.Enabled = False : BFind.Enabled = False : Tnql.Enabled = False : BPrnt.Enabled = False
            ViowRowLbl.Text = PrintValue("Eshar")
            GetData()
            SetControlsState(True, False)
            ' An empty list goes straight into a new record.
            If EshaBindingSource.Count = 0 Then BNew.PerformClick()

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BNew.Click
        Try

            Dim sxCust As String
            ' The current highest number for the branch is read before AddNew so the next number
            ' can be derived from it.
            sxCust = SqlStr.TxtFn("select max(EsharNo) from AqarEsharView where (FraID=" & BranchId & ")", False)

            EshaBindingSource.AddNew()
            DatDP.Value = Today
            EsharTypCb.Text = "خصم"

            H_Rep = ""
            EsharNoTx.Focus()

            SetControlsState(False, True)
            ' Set after SetControlsState, which blanks Add_New.Text.
            Add_New.Text = "NW"
            ' Replaces the first occurrence of the text that ExtractNumber returns with that value
            ' plus one, keeping the rest of the number. Any failure, for instance with no earlier
            ' notice, lands in the Catch, which uses 1.
            EsharNoTx.Text = Replace(sxCust, ExtractNumber(sxCust), ToInt(ExtractNumber(sxCust), 0) + 1, 1, -1, vbBinaryCompare)

        Catch ex As Exception
            EsharNoTx.Text = 1
        End Try
    End Sub
    ''' <summary>
    ''' Runs on every list change as well, so the button shows "تجاهل" whenever a filter is applied
    ''' and "بحث" once it is removed.
    ''' </summary>
    Private Sub Btn_Find_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BFind.VisibleChanged, EshaBindingSource.ListChanged

        Try
            If EshaBindingSource.Filter = "" Then
                BFind.Text = "بحث"
                BFind.BackColor = HeaderColor
            Else
                BFind.Text = "تجاهل"
                BFind.BackColor = SystemColors.ControlDarkDark
            End If
        Catch : End Try
    End Sub

    Private Sub BEdt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BEdt.Click
        Try
            ' Remembering the current number lets a save under the same number skip the duplicate
            ' check.
            H_Rep = EsharNoTx.Text
            SetControlsState(False, True)
            Add_New.Text = "MO"
            ' The picker is ticked only when the shown date text parses as a date.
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
            ' The picker value is copied into DatTx before validation. The update later writes it
            ' twice, reformatted as yyyy/MM/dd in Dat and as the raw text in Date.
            DatTx.Text = DatDP.Value.ToString(DateFmt)

            If EsharNoTx.Text.Length < 1 Then
                ShowMessage("عفوا يجب ادخال رقم الاشعار اولا ", False, False, My.Resources.MsgInfo, Color.Blue)
                EsharNoTx.Focus()
                Exit Sub
            End If

            If EsharTypCb.Text = "" Then
                ShowMessage("عفوا يجب تحديد نوع الاشعار اولا ", False, False, My.Resources.MsgInfo, Color.Blue)
                Botn_Bros1.PerformClick()
                Exit Sub
            End If

            If ToInt(AmelIDTx.Text, 0) = 0 Then
                ShowMessage("عفوا يجب تحديد العميل اولا ", False, False, My.Resources.MsgInfo, Color.Blue)
                EsharNoTx.Focus()
                Exit Sub
            End If

            ' For a new record H_Rep is empty, so any entered number is checked against the
            ' branch.
            If EsharNoTx.Text <> H_Rep Then
                If SqlStr.IntFn("select count(*)   from  AqarEsharView  Where (EsharNo=N'" & SqlTx(EsharNoTx.Text) & "') And FraID=" & BranchId, False) >= 1 Then
                    ShowMessage("عفوا رقم الاشعار موجود مسبقا ", False, False, My.Resources.MsgInfo, Color.Blue)
                    Exit Sub
                End If
            End If

            ' Without an ID, a stub row holding only branch, year and number is inserted, and its
            ' ID is read back as the highest ID with that branch and number. If that insert does
            ' not report success, the save stops here.
            If ToInt(EsharIDTx.Text, 0) < 1 Then
                PRoveNam = SqlStr.RunDml("insert into AqarEsharView (FraID,YearID,EsharNo) Values (" & ToInt(BranchId, 0) & "," & ToInt(WorkYear, 0) & ",N'" & SqlTx(EsharNoTx.Text) & "')", False)
                If PRoveNam <> "Record(s) Updated" Then Exit Sub
                EsharIDTx.Text = SqlStr.IntFn("select max(ID) from AqarEsharView where FraID=" & BranchId & " And EsharNo=N'" & SqlTx(EsharNoTx.Text) & "'", False)
            End If

            ' Every field is then written by ID. If this update fails after the insert, EsharIDTx
            ' already holds the new ID, so the next save updates that row instead of inserting
            ' another.
            SqlTxt = "update AqarEsharView set FraID=" & BranchId & _
                     ",YearID=" & WorkYear & _
                     ",EsharNo=N'" & SqlTx(EsharNoTx.Text) & _
                     "',EsharTyp=N'" & SqlTx(EsharTypCb.Text) & _
                     "',Dat=N'" & Format(CDate(DatTx.Text), "yyyy/MM/dd") & _
                     "',Date=N'" & DatTx.Text & _
                     "',Amel=" & ToInt(AmelIDTx.Text, 0) & _
                     ",Aqar=" & ToInt(AqarIDTx.Text, 0) & _
                     ",AqarNo=N'" & SqlTx(AqarNoTX.Text) & _
                     "',AqarNam=N'" & SqlTx(AqarNamATX.Text) & _
                     "',Malk=" & ToInt(MalkIDTx.Text, 0) & _
                     ",ModdaTx=N'" & SqlTx(ModoaTx.Text) & _
                     "',Ekd_NO=N'" & SqlTx(AkdNoTx.Text) & _
                     "',Ekd_Typ=N'" & SqlTx(TypTx.Text) & _
                     "' Where ID=" & ToInt(EsharIDTx.Text, 0)
            ' Success returns to browsing and commits the binding edit. Any other result shows the
            ' returned text and stays in edit mode.
            PRoveNam = SqlStr.RunDml(SqlTxt, False)
            If PRoveNam = "Record(s) Updated" Then
                SetControlsState(True, False)
                EshaBindingSource.EndEdit()
            Else
                MsgBox(PRoveNam, vbInformation + vbMsgBoxRight, MainAqar.Text)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
End Class
