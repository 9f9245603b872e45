
' Edit, save, search and keyboard handling for a form bound to KismAqarTblBindingSource, whose
' records go to the Estrha table. BEdt_Click starts an edit and records the current code and name
' in oldAqarNo and oldAqarName. BSav_Click later compares against those values to decide whether
' to run the duplicate-code check and whether to rename matching rows in related tables. Saving a
' record with no id first inserts a minimal row and reads back its id, then writes every field
' with one update built from the form controls. MalkBros_Click and BFind_Click both read their
' selection from the CustBros form after ShowBrowse returns.
Partial Public Class Estrha
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the scalar lookups (IntFn) and write batches (RunDml) that BSav_Click sends; a
    ''' successful RunDml returns the text "Record(s) Updated".
    ''' </summary>
    Private ReadOnly query As New ClssQyery

    ''' <summary>
    ''' oldAqarNo and oldAqarName hold the values captured at edit start; sqlCmd and saveResult
    ''' carry the save batch and its outcome between steps of BSav_Click.
    ''' </summary>
    Dim oldAqarNo$, sqlCmd$, saveResult$, oldAqarName$


    ''' <summary>
    ''' Copies the chosen customer's id, number and name into the owner fields only when the
    ''' CustBros dialog closed with OK; any other result leaves them unchanged.
    ''' </summary>
    Private Sub MalkBros_Click(e As Object, n As EventArgs) Handles MalkBros.Click
        Try
            ShowBrowse("اختيار عميل رئيسي لايجار للكود  " & WorkYear, "MalkBros_cntxtmnu23", "CustMalkItm")
            If My.Forms.CustBros.DialogResult = System.Windows.Forms.DialogResult.OK Then
                MalkIDTx.Text = SelectedCustId
                MalkNoTx.Text = My.Forms.CustBros.BrosNo.Text
                MalkNamATx.Text = My.Forms.CustBros.BrosNam.Text

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Captures the code and name before the user changes them, so a later save can tell what was
    ''' edited.
    ''' </summary>
    Private Sub BEdt_Click(e As Object, n As EventArgs) Handles BEdt.Click
        Try
            oldAqarNo = AqarNoTx.Text
            oldAqarName = AqarNamATx.Text
            SetNavigator(False, True)
            Add_New.Text = "حفظ جديد"
            AqdEgar.Enabled = False
            If MoagrahCB.Checked Then MalkBros.Enabled = False
            ' Mirrors whether DatTx holds a date into the picker's checked state, because
            ' BSav_Click overwrites DatTx from the picker and would blank an existing date if the
            ' picker stayed unchecked.
            If IsDate(DatTx.Text) Then DatDP.Checked = True Else DatDP.Checked = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Switches the checkbox caption between two labels to match its checked state; the saved value
    ''' comes from Checked, not the caption.
    ''' </summary>
    Private Sub TasrehCB_CheckedChanged(e As Object, n As EventArgs) Handles TasrehCB.CheckedChanged
        Try
            If TasrehCB.Checked Then
                TasrehCB.Text = "تصريح بالاقامة"
            Else
                TasrehCB.Text = "عقد ايجار"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' When the button shows the cancel caption, it discards the pending binding edit instead of
    ''' closing, and closes only if no records remain to show.
    ''' </summary>
    Private Sub BExt_Click(e As Object, n As EventArgs) Handles BExt.Click
        Try


            If BExt.Text = "ملغى" Then
                KismAqarTblBindingSource.CancelEdit()
                SetNavigator(True, False)
                If KismAqarTblBindingSource.Count = 0 Then Close()
            Else
                Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub Estrha_KeyDown(e As Object, n As KeyEventArgs) Handles Me.KeyDown
        ' Any error raised by the clicks below is ignored, so a disabled or failing button does
        ' not interrupt typing.
        On Error Resume Next
        Select Case n.KeyCode
            Case Keys.Enter
                ' Suppressing Enter and sending Tab makes Enter move focus to the next control;
                ' the other keys trigger the matching toolbar or navigation button.
                n.SuppressKeyPress = True
                SendKeys.Send("{TAB}")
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
            Case Keys.F9
                BPrnt.PerformClick()
            Case Keys.Escape
                BExt.PerformClick()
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

    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a quoted SQL literal, e.g. O'Neil becomes
    ''' O''Neil; Nothing becomes an empty string.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    Private Sub BSav_Click(e As Object, n As EventArgs) Handles BSav.Click
        Try
            saveResult = "فشل الحفظ"
            ' The picker is the source of the date: checked writes its value in DateFmt to DatTx,
            ' unchecked stores an empty date text.
            If DatDP.Checked Then DatTx.Text = DatDP.Value.ToString(DateFmt) Else DatTx.Text = ""
            If Trim(AqarNoTx.Text).Length < 1 Then
                ShowMessage("لم يتم ادخال كود للعقار عند كتابة الكود يتم الحفظ", False, False, My.Resources.MsgInfo, Color.Blue)
                AqarNoTx.Focus()
                Exit Sub
            End If
            If ToInt(MalkIDTx.Text, 0) = 0 Then
                ShowMessage("لم يتم اختيار مالك العقار التأجير  لهذا العقار", False, False, My.Resources.MsgInfo, Color.Blue)
                MalkBros.PerformClick()
                Exit Sub
            End If
            If AqarNamATx.Text.Length < 4 Then
                ShowMessage("لم يتم ادخال اسم للعقار", False, False, My.Resources.MsgInfo, Color.Blue)
                AqarNamATx.Focus()
                Exit Sub
            End If
            ' The duplicate lookup against the Aqar table for the current Type_id runs only when
            ' the code differs from the one captured in BEdt_Click.
            If AqarNoTx.Text <> oldAqarNo Then
                If Not (query.IntFn("select Aqar_ID from Aqar where Aqar_No='" & SqlText(AqarNoTx.Text) & "' and  Type_id=" & WorkYear, False) < 1) Then
                    ShowMessage("يوجد عقار اخر له نفس هذا الكود", False, False, My.Resources.MsgInfo, Color.Blue)
                    Exit Sub
                End If
            End If
            ' An id below 1 marks a new record: a row with only Type_Id, Malk and Aqar_No is
            ' inserted first, and the full update below fills in the rest.
            If ToInt(AqarIDTx.Text, 0) < 1 Then
                saveResult = query.RunDml("Insert into  Estrha( Type_Id, Malk, Aqar_No )  Values (" & ToInt(WorkYear, 0) & _
                "," & ToInt(MalkIDTx.Text, 0) & ",'" & SqlText(AqarNoTx.Text) & "')", False)
                ' If the insert did not report success, the method returns before the update,
                ' leaving saveResult with the RunDml text.
                If saveResult <> "Record(s) Updated" Then Exit Sub

                ' The new id is read back as the highest Estrha_Id for this Type_Id and code, and
                ' the update's Where clause then uses it.
                AqarIDTx.Text = query.IntFn("select max(Estrha_Id) from Estrha where Type_Id=" & WorkYear & " and Aqar_No='" & SqlText(AqarNoTx.Text) & "'", False)
            End If
            ' Numeric fields pass through ToDbl or ToInt and checkboxes through BoolToInt; text
            ' fields pass through SqlText before being placed in quotes.
            sqlCmd = "update Estrha set Type_Id=" & ToInt(WorkYear, 0) & ",Malk=" & ToInt(MalkIDTx.Text, 0) & ", " & _
            "BranchID=" & ToInt(BranchId, 0) & ", " & _
            "Aqar_No='" & SqlText(AqarNoTx.Text) & "', Aqar='" & SqlText(AqarNamATx.Text) & "', Sakn='" & SqlText(SakNoTx.Text) & "', Estrha_Dat=" & FormatDate(DatTx.Text, "yyyy/MM/dd") & ",Dat_txt='" & SqlText(DatTx.Text) & "'," & _
            "Aqar_Stat='" & SqlText(AqarStatCB.Text) & "',Waghh='" & SqlText(WaghhCB.Text) & "',Tashteb_Typ='" & SqlText(TashtebTypCB.Text) & "',Aqar_Age='" & SqlText(AqarAgeTx.Text) & "'," & _
            "Som_Pric='" & ToDbl(SomPricTx.Text) & "',Egar_Pric='" & ToDbl(EgarPricTx.Text) & "',Vat_Tax='" & ToDbl(VatTaxTx.Text) & "',Shmal_Tol='" & ToDbl(ShmalTolTx.Text) & "'," & _
            "Gnob_Tol='" & ToDbl(GnobTolTx.Text) & "',Shrq_Tol='" & ToDbl(ShrqTolTx.Text) & "',Grb_Tol='" & ToDbl(GrbTolTx.Text) & "',Mesah='" & ToDbl(MesahTx.Text) & "'," & _
            "Nom_Add=" & ToInt(NomAddTx.Text, 0) & ",Mdakhl_Add=" & ToInt(MdakhlAddTx.Text, 0) & ",Matabkh_Add=" & ToInt(MatabkhAddTx.Text, 0) & ",Hamamat_Add=" & ToInt(HamamatAddTx.Text, 0) & "," & _
            "Estrha_Typ='" & SqlText(EstrhaTypCB.Text) & "',Brkat_Sbaha='" & BoolToInt(BrkatSbahaCB.Checked) & "',Tasreh='" & BoolToInt(TasrehCB.Checked) & "',Mlab='" & BoolToInt(MlabCB.Checked) & "',Hadiqa='" & BoolToInt(HadiqaCB.Checked) & "'," & _
            "Eqamah='" & SqlText(DeptmanTx.Text) & "',Eqamah_Des='" & SqlText(DeptWmanTx.Text) & "',Loction='" & SqlText(LoctionTx.Text) & "',Nots='" & SqlText(NotsTx.Text) & "',Adres='" & SqlText(AdresATx.Text) & "'," & _
            "Country_Id=" & ToInt(CountryCb.SelectedValue, 0) & ",City_Id=" & ToInt(CityCb.SelectedValue, 0) & ",Agar='" & SqlText(AqarGhrdTX.Text) & "' Where Estrha_Id=" & ToInt(AqarIDTx.Text, 0)
            ' When the name changed and the old name is longer than two characters, rows in five
            ' related tables whose Sakn equals the old name are renamed, appended to the same
            ' batch so one RunDml call sends them all.
            If oldAqarName <> AqarNamATx.Text And oldAqarName.Length > 2 Then
                sqlCmd &= " update Estrha_Dat set Sakn='" & SqlText(AqarNamATx.Text) & "' where Sakn='" & SqlText(oldAqarName) & "'"
                sqlCmd &= " update Estrha_Tbnd set Sakn='" & SqlText(AqarNamATx.Text) & "' where Sakn='" & SqlText(oldAqarName) & "'"
                sqlCmd &= " update Estrha_Drag set Sakn='" & SqlText(AqarNamATx.Text) & "' where Sakn='" & SqlText(oldAqarName) & "'"
                sqlCmd &= " update Estrha_Adwat set Sakn='" & SqlText(AqarNamATx.Text) & "' where Sakn='" & SqlText(oldAqarName) & "'"
                sqlCmd &= " update Estrha_Alama set Sakn='" & SqlText(AqarNamATx.Text) & "' where Sakn='" & SqlText(oldAqarName) & "'"
            End If
            saveResult = query.RunDml(sqlCmd, False)

            ' Only a successful batch commits the binding edit and restores the navigator;
            ' otherwise the RunDml text is shown and the form stays in edit mode.
            If saveResult = "Record(s) Updated" Then SetNavigator(True, False) : KismAqarTblBindingSource.EndEdit() Else MsgBox(saveResult, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub BFind_Click(e As Object, n As EventArgs) Handles BFind.Click
        Try


            ' Searching runs only while the button shows its search caption.
            If BFind.Text = "بحث (F)" Then
                ShowBrowse("بحث عن عميل رئيسي حسب كود اسم العملية الجارية " & WorkYear, "FindCustmer", "CustFindStrp")
                If My.Forms.CustBros.DialogResult = System.Windows.Forms.DialogResult.OK Then
                    ' Moves the form to the row whose Type_id matches the id selected in CustBros.
                    Dim rowIndex As Integer = KismAqarTblBindingSource.Find("Type_id", SelectedCustId)
                    KismAqarTblBindingSource.Position = rowIndex
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

End Class
