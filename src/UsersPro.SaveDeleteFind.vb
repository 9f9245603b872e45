Partial Public Class UsersPro
    Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Unlike Syana, this manager runs statements built as complete SQL text, with values embedded
  ''' instead of bound parameters.
  ''' </summary>
  Private ReadOnly dbMNgr As New ClssQyery
  ''' <summary>
  ''' The user code before editing. If the typed code equals it, the duplicate-code check in
  ''' SubSavClick is skipped.
  ''' </summary>
  Private UsrCodOld As Integer
  ''' <summary>
  ''' The user name before editing. If the trimmed typed name equals it, the duplicate-name check is
  ''' skipped.
  ''' </summary>
  Private RVPYIDold As String
  ''' <summary>
  ''' DMLQuery holds the batch of statements sent to RunDml, and DMLExcut holds the result text
  ''' RunDml returns.
  ''' </summary>
  Dim DMLQuery As String
  Dim DMLExcut As String
  ''' <summary>Stricter rules for names and passwords (6 and 8 characters) and searches within the branch.</summary>
  Private Act_User As Boolean

  ''' <summary>
  ''' Doubles every single quote so the text can sit inside a quoted SQL literal, so it's becomes
  ''' it''s.
  ''' </summary>
  Private Function SqlTx(ByVal Txt As String) As String
    Return Replace(Txt, "'", "''")
  End Function

  Private Sub SubSavClick(ByVal e As Object, ByVal n As EventArgs) Handles BSav.Click
    Try
      DMLExcut = " "

      Dim Len2s As Integer
      Dim Len1s As Integer
      ' Act_User requires a name of at least 6 characters and a password of at least 8. Otherwise
      ' the limits are 4 and 1, so a one-character password passes.
      If Act_User Then
        Len1s = 6
        Len2s = 8 'وكذلك يكون الباسورد8 حروف على الاقل
      Else
        Len1s = 4
        Len2s = 1
      End If
      ' A code that ToInt turns into 0 is refused before any database check runs.
      If ToInt(UserCodTX.Text, 0) = 0 Then

        ShowMessage(GetResString.GetResStr(84515), False, False, My.Resources.Msg_Info, Color.Blue) '  "لابد من كود المستخدم")
        UserCodTX.Focus()
        Exit Sub
      End If
      If Trim(UserNamTx.Text).Length < Len1s Then

        ShowMessage("لابد ان يكون اسم المستخدم " & Len1s & " حروف", False, False, My.Resources.Msg_Info, Color.Blue) '  "لابد    من اسم المستخدم")
        UserNamTx.Focus()
        Exit Sub
      End If
      If Trim(PassWrdTX.Text).Length < Len2s Then

        ShowMessage("كلمة السر لا يمكن أن تقل عن  " & Len2s & " حروف", False, False, My.Resources.Msg_Info, Color.Blue) '  "لابد   من تحديد كلمة السر")
        PassWrdTX.Focus()
        Exit Sub
      End If
      ' A code that is already taken does not stop the save. It is replaced by the highest UserCod
      ' plus one, and saving goes on. For example, with codes 1 to 5 in use, a typed 3 becomes 6.
      If ToInt(UserCodTX.Text, 0) <> UsrCodOld Then
        If dbMNgr.IntFn("SELECT 1 FROM Usrs Where UserCod = " & ToInt(UserCodTX.Text, 0), False) >= 1 Then
          '  "كود المستخدم موجود مسبقا")
          ShowMessage(GetResString.GetResStr(20457), False, False, My.Resources.Msg_Info, Color.Blue)
          UserCodTX.Text = CStr(dbMNgr.IntFn("SELECT MAX(UserCod) FROM Usrs", False) + 1)
        End If
      End If

      ' Unlike a duplicate code, a duplicate name stops the save. Names are compared trimmed on
      ' both sides.
      If Trim(UserNamTx.Text) <> Trim(RVPYIDold) Then
        If dbMNgr.IntFn("SELECT 1 FROM Usrs Where Trim(UsrNam) = '" & SqlTx(Trim(UserNamTx.Text)) & "'", False) >= 1 Then
          '  "اسم المستخدم موجود مسبقا")
          ShowMessage(GetResString.GetResStr(20452), False, False, My.Resources.Msg_Info, Color.Blue)

          Exit Sub
        End If
      End If
      ' Both boxes are compared through their GMD5 hashes, so equal texts give equal hashes and
      ' pass.
      If Trim(GMD5(PassWrdTX.Text, "")) <> Trim(GMD5(PassWrd2TX.Text, "")) Then
        '  "رقم السر لا يتوافق")
        ShowMessage(GetResString.GetResStr(20454), False, False, My.Resources.Msg_Info, Color.Blue)
        PassWrd2TX.Focus()
        Exit Sub
      End If
      Dim BrNchCode As String
      'كود الفرع
      BrNchCode = ""
      PermissionTx.Text = ""
      ' The permission text is rebuilt from the trees. Checked permission leaves are written first
      ' with no prefix, then checked branch leaves with the prefix "Br", each followed by a comma.
      ' For example, leaves A and 12 give "A,Br12,".
      GetFolders(PermissionTx, TreViwSalhiat.Nodes, "") 'تكوين قيمة الصلاحيات
      GetFolders(PermissionTx, TreViwBrnch.Nodes, "Br") 'تكوين قيمة الفروع
      ' For Act_User, the user is tied to the current branch, and the spaces and separators are
      ' removed from the permission text.
      If Act_User Then
        BrNchCode = CStr(BranchId)
        Dim TxTyer As String = Replace(PermissionTx.Text, " , ", "")
        TxTyer = Replace(TxTyer, " ,", "") : TxTyer = Replace(TxTyer, "， ", "")
        TxTyer = Replace(TxTyer, " ", "") : TxTyer = Replace(TxTyer, "", "")
        PermissionTx.Text = TxTyer
      End If
      ' A UserID below 1 means a new user. A bare row is inserted first, then its UserID is read
      ' back as the largest one with this branch and name. The single UPDATE below then fills
      ' every column for both new and edited users.
      If ToInt(UserIDTx.Text, 0) < 1 Then 'ترقيم تلقائي
        DMLExcut = dbMNgr.RunDml("INSERT INTO Usrs(InvTemp_Sh,UserCod,UsrNam) Values(" & BranchId & "," & ToInt(UserCodTX.Text, 0) & ",'" & SqlTx(UserNamTx.Text) & "')", False)
        If DMLExcut <> "Record(s) Updated" Then
          Exit Sub
        Else
          UserIDTx.Text = dbMNgr.IntFn("Select Max(UserID) from Usrs				Where InvTemp_Sh = " & BranchId & " AND UsrNam = '" & SqlTx(UserNamTx.Text) & "'", False)
        End If
      End If
      ' The password is stored as its GMD5 hash, and the N prefix makes the text columns Unicode
      ' literals.
      DMLQuery = "Update Usrs Set InvTemp_Sh = " & BranchId & ", UserCod = " & ToInt(UserCodTX.Text, 0) & ", UsrNam = N'" & SqlTx(UserNamTx.Text) & _
      "', Passw = '" & GMD5(PassWrdTX.Text, "") & "', BrNchCode = '" & SqlTx(BrNchCode) & _
      "', PersonNam = N'" & SqlTx(PersonNamATX.Text) & "', PermissionTx = N'" & SqlTx(PermissionTx.Text) & _
      "', NoActive = " & BoolToInt(NoActiveCB.Checked) & _
      ", Moble = '" & SqlTx(MobilTx.Text) & "', Email = '" & SqlTx(EmilTx.Text) & "', Notes = N'" & SqlTx(NotsTx.Text) & _
      "' Where UserID = " & ToInt(UserIDTx.Text, 0)
      ' The audit insert is added to the same batch, so one RunDml writes both the user and the
      ' log entry. The entry records the logged-in user, the edited UserID, the time, the form
      ' title, a field summary and the Add_New caption.
      DMLQuery += " Insert Into ActionsMv(InvTemp_Sh,BRSlctd,UserID,ActDate,FrmNam," & _
      "DataTxt,DoName) values (" & BranchId & "," & DataModule.LoginUserNo & "," & ToInt(UserIDTx.Text, 0) & _
      ",'" & Now & "','" & Me.Text & "','" & SqlTx(UserCodTX.Text) & ", " & SqlTx(UserNamTx.Text) & ", " & SqlTx(PersonNamATX.Text) & ", " & SqlTx(MobilTx.Text) & _
      ", " & SqlTx(EmilTx.Text) & "','" & Add_New.Text & "')"
      DMLExcut = dbMNgr.RunDml(DMLQuery, False)
      If DMLExcut = "Record(s) Updated" Then

        ' When the saved user is the one logged in, the main window shows the person name if it
        ' has at least 3 characters, otherwise the user name.
        If CDbl(UserIDTx.Text) = DataModule.LoginUserNo Then
          If Trim(PersonNamATX.Text).Length < 3 Then
            MainAqar.UsrNamTx.Text = UserNamTx.Text
          Else
            MainAqar.UsrNamTx.Text = PersonNamATX.Text
          End If
        End If


        If DataModule.LoginUserNo = CDbl(UserIDTx.Text) Then
          ' Copying the new permission text into SettForm.SignAqar makes the logged-in user's
          ' changed rights apply at once.
          SettForm.SignAqar = PermissionTx.Text
        End If
        ' Browse mode is restored before EndEdit, and EneblTxt then re-ticks both trees from the
        ' saved PermissionTx.
        EneblTxt(True, False)
        UsersProBindingSource.EndEdit()
      Else
        MsgBox(DMLExcut, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
      End If
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text) 'تنبيه لوقوع خطأ
      Exit Sub
    End Try
  End Sub
  Private Sub SubExtClick(ByVal e As Object, ByVal n As EventArgs) Handles BExt.Click
    Try
      ' EneblTxt sets this resource caption only in edit mode, so a match means a pending add or
      ' edit is cancelled instead of the form closing.
      If BExt.Text = GetResString.GetResStr(14655) Then
        'ها هي دائرة الإلغاء -  تم الضغط على زر إلغاء التعديل وليس ZzExitDt 
        UsersProBindingSource.CancelEdit() 'هنا ينفذ حدث الإلغاء
        EneblTxt(True, False)
        ' If cancelling leaves no user at all, there is nothing to browse, so the form closes.
        If UsersProBindingSource.Count = 0 Then
          Me.Close()
        End If
      Else
        Me.Close()
      End If
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text) 'تنبيه لوقوع خطأ
      Exit Sub
    End Try
  End Sub
  Private Sub SubDeltClick(ByVal e As Object, ByVal n As EventArgs) Handles BDelt.Click
    Try
      DMLExcut = " "
      ' The logged-in user cannot delete their own account.
      If CDbl(UserIDTx.Text) = DataModule.LoginUserNo Then
        ShowMessage(GetResString.GetResStr(80824), False, False, My.Resources.Msg_Info, Color.Blue) '  "لا يمكن حذفا المستخدم الحالي")
        UserCodTX.Focus()
        Exit Sub
      End If
      ShowMessage(GetResString.GetResStr(35281), False, True, My.Resources.Msg_Err, Color.Red)
      If DialogMsg.DialogResult = Windows.Forms.DialogResult.OK Then
        ' The delete and its audit entry go in one batch, in the same way as in save.
        DMLQuery = "Delete from Usrs Where UserID = " & ToInt(UserIDTx.Text, 0)
        DMLQuery += " Insert Into ActionsMv(InvTemp_Sh,BRSlctd,UserID,ActDate,FrmNam," & _
                      "DataTxt,DoName) values (" & BranchId & "," & DataModule.LoginUserNo & "," & ToInt(UserIDTx.Text, 0) & _
                      ",'" & Now & "','" & Me.Text & "','" & SqlTx(UserCodTX.Text) & ", " & SqlTx(UserNamTx.Text) & ", " & SqlTx(PersonNamATX.Text) & ", " & SqlTx(MobilTx.Text) & _
                      ", " & SqlTx(EmilTx.Text) & "','" & Add_New.Text & "')"
        DMLExcut = dbMNgr.RunDml(DMLQuery, False)
        If DMLExcut = "Record(s) Updated" Then
          UsersProBindingSource.RemoveCurrent()
          ' Deleting the last user starts a new record at once, as the load handler does for an
          ' empty table.
          If UsersProBindingSource.Count = 0 Then
            BNew.PerformClick()
          End If
        Else
          MsgBox(DMLExcut, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End If
      End If
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text) 'تنبيه لوقوع خطأ
      Exit Sub
    End Try
  End Sub
  Private Sub SubFindClick(ByVal e As Object, ByVal n As EventArgs) Handles BFind.Click
    Try
      Dim FindItems As String
      If Act_User Then
        ' With Act_User, the browse lists only users of the current branch.
        FindItems = "where InvTemp_Sh = " & BranchId
      Else
        FindItems = ""
      End If
      ShowBrowse(FindItems, "UsRs", "UsRsID")
      If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
        Dim RecNo As Integer
        ' Find returns the list index of the row whose UserID equals the chosen ID, and moving
        ' Position to it updates the bound boxes.
        RecNo = UsersProBindingSource.Find("UserID", SelectedCustId)
        UsersProBindingSource.Position = RecNo
      End If
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text) 'تنبيه لوقوع خطأ
      Exit Sub
    End Try
  End Sub
  Private Sub generalKeyDown(ByVal e As Object, ByVal n As KeyEventArgs) Handles Me.KeyDown
    ' Any error raised inside a shortcut is ignored, and the next line runs.
    On Error Resume Next
    Select Case n.KeyCode
      Case Keys.Enter
        ' The Enter key is swallowed and sent again as Tab, so Enter moves focus to the next
        ' control.
        n.SuppressKeyPress = True : SendKeys.Send("{Tab}")
      Case Keys.F2 : BNew.PerformClick()
      Case Keys.F3 : BEdt.PerformClick()
      Case Keys.F5 : BSav.PerformClick()
      Case Keys.F7 : BFind.PerformClick()
      Case Keys.F8 : BDelt.PerformClick()
      Case Keys.Escape : BExt.PerformClick()
      Case Keys.Left '37
        MovNxt.PerformClick()
      Case Keys.Up '38
        MovLast.PerformClick()
      Case Keys.Right '39
        Movprv.PerformClick()
      Case Keys.Down '40
        MovFrst.PerformClick()
    End Select
  End Sub
  Private Sub generalKeyPress(ByVal e As Object, ByVal n As KeyPressEventArgs) Handles Me.KeyPress
    On Error Resume Next
    Select Case (Me.ActiveControl.Name)
      Case "RichBuscTX" : DigitsOnly(n)
      Case "TreViwSalhiat", "TreViwBrnch" : DigitsOnly(n)
      Case Else : DigitsOnly(n, "#")
    End Select
  End Sub
  Private Sub TreViwSalhiatAfterCheck(ByVal e As Object, ByVal n As System.Windows.Forms.TreeViewEventArgs) Handles TreViwSalhiat.AfterCheck
    Try
      Dim NoChked As Boolean
      ' Like TreViwBrnch_AfterCheck, only a user click cascades down. The parent ends up ticked
      ' only when all of its children are ticked, so with three children and two ticked, the
      ' parent is cleared.
      If n.Action <> TreeViewAction.Unknown Then CheckChilde(n.Node, n.Node.Checked)
      NoChked = False
      If n.Node.Parent IsNot Nothing Then
        For Each Deta As TreeNode In n.Node.Parent.Nodes
          If Deta.Checked = False Then NoChked = True
        Next
        If NoChked = False Then
          n.Node.Parent.Checked = True
        Else
          n.Node.Parent.Checked = False
        End If
      End If
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
      Exit Sub
    End Try
  End Sub
End Class
