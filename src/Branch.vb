''' <summary>
''' Maintains branch records: rows with EditFlg 0 are filled into AqareDS.Branch through FormTA and
''' shown through FormBS, and the New and Edit buttons unlock the fields through SetButtonsType.
''' Save builds literal SQL and runs it through FormDo.RunDml, where the returned text "Record(s)
''' Updated" is the only success signal. Deleting sets EditFlg to 2 and removes the branch id from
''' the HopDo list in Hop_Rd, and inserting appends the id there. WorkStatu carries the branch
''' number from the moment editing starts, so Save can tell whether the number changed, and function
''' keys trigger the buttons.
''' </summary>
Public Class Branch

    Private ReadOnly FormDo As New ClssQyery

    ''' <summary>
    ''' Branch number when editing began, or 0 in new mode, so saving checks for duplicates only
    ''' when the number differs; editing branch 5 and keeping 5 skips the check, and changing it to
    ''' 7 runs it.
    ''' </summary>
    Private WorkStatu As Integer = 0
    Private SavSQL As String
    ''' <summary>
    ''' Holds the RunDml result; each Finally block shows it whenever it is not the success text.
    ''' </summary>
    Private errTxt As String
    Private HisSQL As String

    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a '...' SQL literal, for example O'Neil
    ''' becomes O''Neil.
    ''' </summary>
    Private Function SqlTxt(ByVal Value As String) As String
        Return Replace(Value, "'", "''")
    End Function

    ''' <summary>
    ''' VBtn True means browse mode: permitted command buttons are on, fields are read-only and the
    ''' date text is shown. SBtn True enables Save and the date picker; callers pass 1/0, which
    ''' convert to Boolean.
    ''' </summary>
    Private Sub SetButtonsType(ByVal VBtn As Boolean, ByVal SBtn As Boolean)
        Try
            If Not SettForm.SignAqar.Contains("BackClose") Then
                Me.Close()
            End If
            If SettForm.SignAqar.Contains("New") Then BNew.Enabled = VBtn
            If SettForm.SignAqar.Contains("Edit") Then BEdt.Enabled = VBtn
            If SettForm.SignAqar.Contains("Delete") Then BDelt.Enabled = VBtn
            If SettForm.SignAqar.Contains("Find") Then
                BFind.Enabled = VBtn
                Tnql.Enabled = VBtn
            End If
            BSav.Enabled = SBtn
            BrnchNoTx.ReadOnly = VBtn
            NamARTX.ReadOnly = VBtn
            PersonATX.ReadOnly = VBtn
            PhoneTx.ReadOnly = VBtn
            FaxTx.ReadOnly = VBtn
            AdressATx.ReadOnly = VBtn
            Add_New.Text = ""

            DatDP.Enabled = SBtn
            DatTx.Visible = VBtn
            ' BExt_Click compares the caption chosen here to decide between cancelling an edit and
            ' closing the form.
            If BSav.Enabled = True Then

                BExt.Text = "خروج"
            Else
                BExt.Text = "إغلاق المستند"
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            Me.Close()
        End Try
    End Sub
    Private Sub FormF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Clearing first means Fill starts from an empty table each time the form loads.
            AqareDS.Branch.Rows.Clear()
            FormTA.SelectCommand.Connection = Conn
            FormTA.SelectCommand.CommandText = "SELECT * FROM Branch Where EditFlg = 0 Order by Brnch_No ASC"
            ' Everything is disabled first so that SetButtonsType re-enables only the buttons
            ' whose names appear in SignAqar.
            BNew.Enabled = False
            BEdt.Enabled = False
            BDelt.Enabled = False
            BFind.Enabled = False
            Tnql.Enabled = False

            SetButtonsType(1, 0)


            FormTA.Fill(AqareDS.Branch)
            ' An empty table sends the form straight into new-record mode.
            If FormBS.Count = 0 Then
                BNew.PerformClick()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BNew.Click


        Try
            ' Zero marks an insert, so any typed number gets the duplicate check on save.
            WorkStatu = 0

            SetButtonsType(0, 1)
            FormBS.AddNew()
            Add_New.Text = "جديد"

            ' The proposed number is the highest stored number plus one, taken over rows of every
            ' EditFlg; a maximum of 12 gives 13.
            BrnchNoTx.Text = FormDo.IntFn("SELECT Max(Brnch_No) As Total FROM Branch", False) + 1
            HisSQL = FormDo.TxtFn("Select * from Branch Where Brnch_No=0", False)


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub BEdt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BEdt.Click
        Try
            ' Remembers the number being edited, with ToInt falling back to 0.
            WorkStatu = ToInt(BrnchNoTx.Text, 0)
            SetButtonsType(0, 1)
            Add_New.Text = "تعديل"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BSav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSav.Click
        Try
            errTxt = "Record(s) Updated"
            If ToInt(BrnchNoTx.Text, 0) = 0 Then

                ShowMessage("برجاء التأكد من ادخال الكود", False, False, My.Resources.Resources.iconError, Color.Blue)
                BrnchNoTx.Focus()
                Exit Sub
            End If
            ' The trimmed name needs at least 4 characters; " Ali " trims to 3 and is rejected.
            If Len(Trim(NamARTX.Text)) < 4 Then
                ShowMessage("برجاء التأكد من ادخال اسم رئيس الفرع", False, False, My.Resources.Resources.iconError, Color.Blue)
                NamARTX.Focus()
                Exit Sub
            End If
            ' On a collision the box gets a fresh maximum plus one and saving continues with that
            ' number, because there is no Exit Sub here. For example, typing an existing 4 when
            ' the maximum is 9 saves as 10.
            If ToInt(BrnchNoTx.Text, 0) <> WorkStatu Then
                If FormDo.IntFn("Select Count(*) as Total from Branch Where EditFlg=0 and Brnch_No=" & ToInt(BrnchNoTx.Text, 0), False) >= 1 Then
                    ShowMessage("تم اضافة هذا الكود من قبل برجاء ادخال كود غير موجود ", False, False, My.Resources.Resources.iconError, Color.Blue)
                    BrnchNoTx.Text = FormDo.IntFn("SELECT Max(Brnch_No) As Total FROM Branch", False) + 1
                End If
            End If

            ' Insert versus update is chosen by the Add_New caption set in BEdt_Click, not by
            ' WorkStatu.
            If Add_New.Text = "تعديل" Then
                ' FormatDate's result goes into the SQL without surrounding quotes, while the raw
                ' date text is also stored quoted in DatTx.
                SavSQL = "Update Branch Set Brnch_No=" & ToInt(BrnchNoTx.Text, 0) & ",Emp_Dat=" & FormatDate(DatTx.Text) & ",DatTx='" & SqlTxt(DatTx.Text) & "',Brnch_BosNam='" & SqlTxt(NamARTX.Text) & "',Emp_Nam='" & SqlTxt(PersonATX.Text) & "',Brnch_Phon='" & SqlTxt(PhoneTx.Text) & "',Brnch_Fax='" & SqlTxt(FaxTx.Text) & "',Brnch_Adres='" & SqlTxt(AdressATx.Text) & "' Where Branch_ID=" & ToInt(IDTx.Text, 0)
                errTxt = FormDo.RunDml(SavSQL, False)
                ' When the edited row is the branch in BranchId, the main window's branch caption
                ' follows the new name.
                If IDTx.Text = BranchId Then
                    MainAqar.BrnchTx.Text = NamARTX.Text
                End If
                If errTxt <> "Record(s) Updated" Then Exit Sub
            Else

                SavSQL = "Insert Into Branch(Brnch_BosNam,Brnch_No,Emp_Dat,DatTx,Emp_Nam,Brnch_Phon,Brnch_Fax,Brnch_Adres) Values('" & SqlTxt(NamARTX.Text) & "'," & ToInt(BrnchNoTx.Text, 0) & "," & FormatDate(DatTx.Text) & ",'" & SqlTxt(DatTx.Text) & "','" & SqlTxt(PersonATX.Text) & "','" & SqlTxt(PhoneTx.Text) & "','" & SqlTxt(FaxTx.Text) & "','" & SqlTxt(AdressATx.Text) & "')"
                errTxt = FormDo.RunDml(SavSQL, False)
                If errTxt <> "Record(s) Updated" Then Exit Sub
                ' The new id is read back as the largest Branch_ID carrying the saved number.
                IDTx.Text = FormDo.IntFn("Select Max(Branch_ID) as Total from Branch Where Brnch_No=" & ToInt(BrnchNoTx.Text, 0), False)
                HisSQL = FormDo.TxtFn("Select HopDo from Hop_Rd Where HopTabl='Branch'", False)

                ' HopDo holds tokens of the form 'id, so "'3," plus id 9 becomes "'3,'9,".
                ' BDelt_Click removes the same token.
                HisSQL = HisSQL + "'" & IDTx.Text & ","
                errTxt = FormDo.RunDml("Update Hop_Rd set HopDo='" & SqlTxt(HisSQL) & "' Where HopTabl='Branch'", False)

                If errTxt <> "Record(s) Updated" Then Exit Sub
            End If
            ' Browse mode returns only after every statement succeeded, and EndEdit then commits
            ' the bound row.
            SetButtonsType(1, 0)
            FormBS.EndEdit()
        Catch ex As Exception
            ' Finally also runs after each Exit Sub, so a failed RunDml text is shown once;
            ' validation exits leave the success text and show nothing more.
            errTxt = ex.Message
        Finally
            If errTxt <> "Record(s) Updated" Then
                MsgBox(errTxt, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If
        End Try
    End Sub

    Private Sub BExt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BExt.Click
        Try
            If BExt.Text = "خروج" Then
                ' Discards the pending new or edited row, and the form closes if no rows remain.
                FormBS.CancelEdit()
                SetButtonsType(1, 0)
                If FormBS.Count = 0 Then Me.Close()

            Else
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub BDelt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BDelt.Click
        Try
            errTxt = "Record(s) Updated"

            ShowMessage("هل تريد حذف هذا المستند " & Chr(13) & "برجاء التأكد لأنه سيتم فقد جميع البيانات المرتبطة به", False, True, My.Resources.Resources.iconAskDelete, Color.Red)
            If DialogMsg.DialogResult = Windows.Forms.DialogResult.OK Then
                HisSQL = FormDo.TxtFn("Select HopDo from Hop_Rd Where HopTabl='Branch'", False)
                ' Removes every occurrence of the token with a binary compare. The leading quote
                ' keeps id 3 from matching inside "'13,", so "'3,'13," loses only "'3,".
                Dim HisSQL_New As String = Replace(HisSQL, "'" & IDTx.Text & ",", "", 1, -1, CompareMethod.Binary)
                errTxt = FormDo.RunDml("Update Hop_Rd set HopDo='" & SqlTxt(HisSQL_New) & "' Where HopTabl='Branch'", False)

                If errTxt <> "Record(s) Updated" Then Exit Sub

                ' The row is marked with EditFlg 2 rather than removed; loading shows only EditFlg
                ' 0, and the browse list excludes 2.
                errTxt = FormDo.RunDml("Update Branch Set EditFlg=2 Where Branch_ID=" & ToInt(IDTx.Text, 0), False)
                If errTxt <> "Record(s) Updated" Then Exit Sub
                ' Drops the row from the bound list, and new-record mode starts if the list
                ' becomes empty.
                FormBS.RemoveCurrent()
                If FormBS.Count = 0 Then
                    BNew.PerformClick()
                End If
            End If

        Catch ex As Exception
            errTxt = ex.Message
        Finally
            If errTxt <> "Record(s) Updated" Then MsgBox(errTxt, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BFind.Click

        Try
            ' The browse dialog's selection comes back through SelectedCustId and is located by
            ' Branch_ID in the bound list.
            ShowBrowse("SELECT Brnch_No,Brnch_BosNam,Emp_Nam,Branch_ID FROM Branch Where EditFlg <> 2 Order By Brnch_No ASC ", "[Branch_ID]", "مكونات الفرع")
            If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                Dim CurrentRow As Integer = FormBS.Find("Branch_ID", SelectedCustId)

                FormBS.Position = CurrentRow
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub Branch_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' Errors from shortcut clicks, such as a disabled button's handler failing, are ignored.
        On Error Resume Next

        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter is swallowed and turned into Tab to move between fields.
                e.SuppressKeyPress = True
                SendKeys.Send("{Tab}")
            Case Keys.F2
                BNew.PerformClick()
            Case Keys.F3
                BEdt.PerformClick()
            Case Keys.F5
                BSav.PerformClick()
            Case Keys.F7
                BFind.PerformClick()
            Case Keys.F8
                BDelt.PerformClick()
            Case Keys.Escape
                BExt.PerformClick()
            ' Left moves next, Right moves previous, Up goes to the last record and Down goes to
            ' the first.
            Case Keys.Left
                MovNxt.PerformClick()
            Case Keys.Up
                MovLast.PerformClick()
            Case Keys.Right
                Movprv.PerformClick()
            Case Keys.Down
                MovFrst.PerformClick()
        End Select
    End Sub
    Private Sub Branch_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress

        On Error Resume Next

        ' Filters typed characters by the focused box: the number accepts digits only, while phone
        ' and fax also accept a comma.
        Select Case Me.ActiveControl.Name
            Case "BrnchNoTx"
                DigitsOnly(e, "")
            Case "PhoneTx", "FaxTx"
                DigitsOnly(e, ",")
        End Select
    End Sub

End Class
