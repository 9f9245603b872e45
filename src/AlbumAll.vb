Public Class AlbumAll
    Private ReadOnly Query As New ClssQyery
    Private Result, SavePath As String
    Private Piccount_Bak As Integer
    ''' <summary>
    ''' The item's serial numbers kept with each file (both albums); a caller may set them first.
    ''' </summary>
    Public Shared SernumTBL, SubSernum As Integer
    ''' <summary>
    ''' The album folder the options name (ini Path/AlbumPath), made when first used.
    ''' </summary>
    Friend Shared ReadOnly Property AlbumFilesLink As String
        Get
            ' Reads the folder from the ini file, falling back to an Album folder beside the
            ' executable; CreateDirectory does nothing if the folder already exists, so this is
            ' run on every read.
            Dim folder As String = AppIni.GetString("Path", "AlbumPath", My.Application.Info.DirectoryPath & "\Album\")
            IO.Directory.CreateDirectory(folder)
            ' The trailing backslash is trimmed because every caller appends its own "\" before
            ' the file name.
            Return folder.TrimEnd("\"c)
        End Get
    End Property
    Sub New()
        InitializeComponent()
        ' The form opens in browse mode: grid and record buttons enabled, edit panel hidden, Save
        ' disabled.
        SavePath = "" : Piccount_Bak = 0 : Set_Pnl_Bt_Dg((True), (False))
    End Sub
    ''' <summary>
    ''' Dg_En drives the grid and the New/Edit/Delete buttons, and Pnl_En_Bt_Vs drives the edit
    ''' panel and Save. BExt's caption is set here and BExt_Click reads it to choose between cancel
    ''' and close.
    ''' </summary>
    Private Sub Set_Pnl_Bt_Dg(Dg_En As Boolean, Pnl_En_Bt_Vs As Boolean)
        Try
            ' A button is toggled only when SignAqar holds its code; without the code it keeps
            ' whatever state it already had.
            If SettForm.SignAqar.Contains("0000") Then BNew.Enabled = Dg_En
            If SettForm.SignAqar.Contains("0001") Then BEdt.Enabled = Dg_En
            If SettForm.SignAqar.Contains("0002") Then BDelt.Enabled = Dg_En

            BSav.Enabled = Pnl_En_Bt_Vs : Pnl_edt.Visible = Pnl_En_Bt_Vs : DGV.Enabled = Dg_En
            If BSav.Enabled = True Then BExt.Text = "إلغـــاء"
            If BSav.Enabled = False Then BExt.Text = "خـــروج "
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text) : Return
        End Try
    End Sub
    ''' <summary>
    ''' Wraps a value as a SQL string literal and doubles embedded quotes, so it's becomes 'it''s'.
    ''' A Nothing value gives ''.
    ''' </summary>
    Private Shared Function SqlText(Value As Object) As String
        Return "'" & Convert.ToString(Value).Replace("'", "''") & "'"
    End Function
    Private Sub AlbumALL_ExtList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ZenmeRixDS.Album.Rows.Clear()
            FormTA.SelectCommand.Connection = Conn
            ' The "?" placeholders are positional, so the two parameters below must be added in
            ' this order. FormTA keeps this command, and BSav_Click's later Fill reuses the same
            ' filter.
            FormTA.SelectCommand.CommandText = "Select * From Album where (ItemID = ? and TypID = ?)"
            FormTA.SelectCommand.Parameters.Clear()
            FormTA.SelectCommand.Parameters.AddWithValue("ItemID", ToInt(ItemID, 0))
            FormTA.SelectCommand.Parameters.AddWithValue("TypID", Convert.ToString(TypID))
            FormTA.Fill(ZenmeRixDS.Album)
            Set_Pnl_Bt_Dg((True), (False))
            LstBx_Cont.Text = "عدد السجلات = " & FormBS.Count
            ' An album with no rows goes straight into a new entry, which also opens the file
            ' dialog.
            If FormBS.Count = 0 Then BNew.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text) : Return
        End Try
    End Sub
    Private Sub AlbumAll_ExtList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Any error raised by a button's handler through PerformClick is ignored here.
        On Error Resume Next
        Select Case e.KeyCode
            ' Enter is swallowed and replaced by Tab, so it moves focus to the next control
            ' instead of reaching the focused one. F4, F6 and F7 do nothing.
            Case Keys.Return : e.SuppressKeyPress = True : SendKeys.Send("{TAB 1}")
            Case Keys.F2 : BNew.PerformClick()
            Case Keys.F3 : BEdt.PerformClick()
            Case Keys.F4
            Case Keys.F5 : BSav.PerformClick()
            Case Keys.F6
            Case Keys.F7
            Case Keys.F8 : BDelt.PerformClick()
            Case Keys.Escape : BExt.PerformClick()
        End Select
    End Sub
    '==================================================================='بحث عن صور
    Private Sub Bros_Click(sender As Object, e As EventArgs) Handles Bros.Click
        Try
            OpenFileImg.Filter = "(*.jpg)|*.jpg" : OpenFileImg.Title = "بــحث عــن صــورة"
            ' Cancelling the dialog leaves the current path untouched.
            If OpenFileImg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then PicFileTx.Text = OpenFileImg.FileName
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text) : Return
        End Try
    End Sub
    '===================================================================================================================================================التفاعل مع قاعدة البيانات
    '==================================================================== بجديد
    Private Sub BNew_Click(sender As Object, e As EventArgs) Handles BNew.Click
        Try
            ' AddNew creates a pending row that BExt_Click can discard with CancelEdit. The
            ' Add_New caption is the flag Save_Child tests: anything other than "تعديل" means
            ' insert.
            FormBS.AddNew() : Add_New.Text = "جـــديد"
            MalkIDTx.Text = MalkID : Piccount_Bak = 0 : SavePath = ""
            ' The proposed number is one more than the highest Piccount for this item and type; if
            ' the highest is 4, the field shows 5.
            PiccountTx.Text = Query.IntFn("Select max(Piccount) From Album" & " where (ItemID = " & ToInt(ItemID, 0) & " and TypID = " & SqlText(TypID) & ")", False) + 1
            Set_Pnl_Bt_Dg((False), (True)) : Bros.PerformClick()
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text) : Return
        End Try
    End Sub
    '==================================================================== حفظ الملف
    Private Sub Save_Child()
        Try
            ' Builds the stored file name from TypID, ItemID, the picture number and the picked
            ' file's extension. Mid is 1-based and LastIndexOf is 0-based, so the +1 makes Mid
            ' start at the dot: "x.jpg" yields ".jpg". With TypID "A", ItemID 7 and number 3, the
            ' name is A7_Pic_3.jpg.
            Dim AlbumLink As String = AlbumFilesLink & "\" & TypID & ItemID & "_Pic_" & ToInt(PiccountTx.Text, 0) & Mid(PicFileTx.Text, PicFileTx.Text.LastIndexOf(".") + 1)
            If Add_New.Text = "تعديل" Then
                ' The WHERE clause matches on Piccount_Bak, the number captured when editing
                ' began. This lets the number itself be changed in the same update.
                Result = Query.RunDml("Update Album set MalkID = " & ToInt(MalkIDTx.Text, 0) & ",ItemID = " & ToInt(ItemID, 0) & ",SernumTx = " & ToInt(SernumTBL, 0) & ",SubSernum = " & ToInt(SubSernum, 0) & ",NamFile = '" & NamFileTx.Text.Replace("'", "''") & "',PicFile = " & SqlText(AlbumLink) & ",TypID = " & SqlText(TypID) & ",Piccount = " & ToInt(PiccountTx.Text, 0) & " where ItemID = " & ToInt(ItemIDTx.Text, 0) & " and TypID = " & SqlText(TypID) & " and Piccount = " & Piccount_Bak, False)
                ' Any Result but "Record(s) Updated" is read as an error message and shown by BSav_Click.
                If Result <> "Record(s) Updated" Then Exit Sub
                ' When a different file was picked, the old stored copy is deleted only after the
                ' row update succeeded.
                If SavePath <> PicFileTx.Text Then IO.File.Delete(SavePath)
            Else
                Result = Query.RunDml("Insert Into Album (MalkID,ItemID,SernumTx,SubSernum,NamFile,PicFile,TypID,Piccount) Values (" & ToInt(MalkID, 0) & "," & ToInt(ItemID, 0) & "," & ToInt(SernumTBL, 0) & "," & ToInt(SubSernum, 0) & ",'" & NamFileTx.Text.Replace("'", "''") & "'," & SqlText(AlbumLink) & "," & SqlText(TypID) & "," & ToInt(PiccountTx.Text, 0) & ")", False)
                If Result <> "Record(s) Updated" Then Exit Sub
            End If
            ' When neither the picked file nor the stored path changes on edit, no copy is made. A new entry
            ' has an empty SavePath, so its file is always copied, overwriting any file of the same name.
            If SavePath <> PicFileTx.Text OrElse PicFileTx.Text <> AlbumLink Then IO.File.Copy(PicFileTx.Text, AlbumLink, True)
        Catch ex As Exception : Result = ex.Message
        End Try
    End Sub
    Private Sub BSav_Click(sender As Object, e As EventArgs) Handles BSav.Click
        Try
            ' Result is cleared first, so a worker that fails before RunDml leaves no success.
            Result = "" : If ToInt(PiccountTx.Text, 0) = 0 Then ShowMessage("لا يوجد تكويد سلسل للملف ", False, False, My.Resources.Info_Bt, Color.Blue) : PiccountTx.Focus() : Exit Sub
            ' The name must be at least three characters long.
            If NamFileTx.Text.Length < 3 Then ShowMessage("أدخل أسم الملف", False, False, My.Resources.Info_Bt, Color.Blue) : NamFileTx.Focus() : Exit Sub
            ' A path shorter than three characters reopens the file dialog instead of saving.
            If PicFileTx.Text.Length < 3 Then ShowMessage("أضف موقع الملف في الجهاز" & vbCrLf & "للمتابعة", False, False, My.Resources.Info_Bt, Color.Blue) : Bros.PerformClick() : Exit Sub
            ' The number is checked for a clash only when it differs from the original. For a new
            ' entry the original is 0.
            If ToInt(PiccountTx.Text, 0) <> Piccount_Bak Then
                If Query.IntFn("Select max(Piccount) From Album" & " where (ItemID = " & ToInt(ItemID, 0) & " and TypID = " & SqlText(TypID) & ") and Piccount = " & ToInt(PiccountTx.Text, 0), False) >= 1 Then
                    ' A clash is settled by moving to max+1. If rows 1–4 exist and 2 was typed,
                    ' the entry is saved as 5.
                    PiccountTx.Text = Query.IntFn("Select max(Piccount) From Album" & " where (ItemID = " & ToInt(ItemID, 0) & " and TypID = " & SqlText(TypID) & ")", False) + 1
                End If
            End If
            ' Save_Child runs inside the wait dialog, and its outcome is read from Result only
            ' after the dialog closes.
            Using Wt As New WaitForm(AddressOf Save_Child) : Wt.ShowDialog(Me) : End Using
            If Result = "Record(s) Updated" Then
                ' Reloads ItemIDTx from the saved row so a later delete or edit keys on the stored
                ' value.
                ItemIDTx.Text = Query.IntFn("Select ItemID From Album" & " where (ItemID = " & ToInt(ItemID, 0) & " and TypID = " & SqlText(TypID) & ") and Piccount = " & ToInt(PiccountTx.Text, 0), False)
                ZenmeRixDS.Album.Rows.Clear() : FormTA.Fill(ZenmeRixDS.Album)
                LstBx_Cont.Text = "عدد السجلات = " & FormBS.Count
                Set_Pnl_Bt_Dg((True), (False))
            Else
                MsgBox(Result, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text) : Exit Sub
            End If
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text) : Return
        End Try
    End Sub
    '==================================================================== تعديل ملف
    Private Sub BEdt_Click(sender As Object, e As EventArgs) Handles BEdt.Click
        Try
            ' Records the path and number as they stand before editing. Save_Child needs both for
            ' its WHERE clause and to decide whether to delete and copy the file.
            SavePath = PicFileTx.Text : Piccount_Bak = ToInt(PiccountTx.Text, 0) : Add_New.Text = "تعديل" : Set_Pnl_Bt_Dg((False), (True))
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text) : Return
        End Try
    End Sub
    '==================================================================== حذف ملف
    Private Sub Delete_Child()
        Try
            ' Deletion is keyed on the bound fields of the current row, including TypTx rather
            ' than the shared TypID.
            Result = Query.RunDml("Delete From Album Where (ItemID = " & ToInt(ItemIDTx.Text, 0) & " and TypID = " & SqlText(TypTx.Text) & " and Piccount = " & ToInt(PiccountTx.Text, 0) & ")", False)
            If Result <> "Record(s) Updated" Then Exit Sub
            ' The file is removed only once the row deletion succeeded.
            IO.File.Delete(PicFileTx.Text)
        Catch ex As Exception : Result = ex.Message
        End Try
    End Sub
    Private Sub BDelt_Click(sender As Object, e As EventArgs) Handles BDelt.Click
        Try
            Result = "" : ShowMessage("هل تريد حذف الملف" & vbCrLf & "موافق / إلغاء", False, True, My.Resources.Delete_Bt, Color.Red)
            ' ShowMessage leaves the user's choice in DialogMsg.DialogResult; only OK proceeds.
            If DialogMsg.DialogResult = DialogResult.OK Then
                Using Wt As New WaitForm(AddressOf Delete_Child) : Wt.ShowDialog(Me) : End Using
                If Result = "Record(s) Updated" Then
                    ' The row is removed from the binding source directly, so the table is not
                    ' refilled after a delete.
                    FormBS.RemoveCurrent()
                    LstBx_Cont.Text = "عدد السجلات = " & FormBS.Count : If FormBS.Count = 0 Then BNew.PerformClick()
                Else
                    MsgBox(Result, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text) : Exit Sub
                End If
            End If
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text) : Return
        End Try
    End Sub
    Private Sub BExt_Click(sender As Object, e As EventArgs) Handles BExt.Click
        Try
            If BExt.Text = "إلغـــاء" Then
                ' Cancel discards the pending new or edited row. If nothing remains, for example
                ' after cancelling the first entry of an empty album, the form closes.
                FormBS.CancelEdit() : Set_Pnl_Bt_Dg((True), (False)) : If FormBS.Count = 0 Then Me.Close()
            Else
                Me.Close()
            End If
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text) : Return
        End Try
    End Sub
    Private Sub DGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellContentClick
        Try
            ' Column 2 is the grid's open-file column; clicks in other columns are ignored.
            If e.ColumnIndex = 2 Then
                Dim AlbumLink As String = DGV("PicFile", e.RowIndex).Value.ToString()
                ' The path is rebuilt from the album folder and the number in PiccountTx, while
                ' only the extension comes from the clicked row's PicFile value. The result is
                ' passed to the shell to open.
                Process.Start(AlbumFilesLink & "\" & TypID & ItemID & "_Pic_" & ToInt(PiccountTx.Text, 0) & Mid(AlbumLink, AlbumLink.LastIndexOf(".") + 1))
            End If
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text) : Return
        End Try
    End Sub
    ''' <summary>
    ''' The handler is form-level, so it filters keys only while PiccountTx has focus. Any error,
    ''' such as having no active control, is silently ignored.
    ''' </summary>
    Private Sub Piccount_Textbox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress
        Try
            Select Case Me.ActiveControl.Name
                Case "PiccountTx" : DigitsOnly(e, "")
            End Select
        Catch ex As Exception
        End Try
    End Sub
End Class
