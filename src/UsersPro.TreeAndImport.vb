' Event handlers for the user form: folder icons on the permission tree, check propagation in the
' branch tree, reloading both trees for the chosen user, and an expand/collapse toggle. A user is
' chosen by typing an ID into UserIDTx or through the browse dialog behind Import_P. Either way
' the matching User_Pw row sets pwid before CheckChildeTwo and CheckChildeThree run, so those
' calls see the new user's key.
Partial Public Class UsersPro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Primary key of the last User_Pw row found; the two tree refresh calls run after it is set.
    ''' </summary>
    Private pwid As String
    ''' <summary>The User_Pw columns the code reads by name.</summary>
    Private Enum HeadColum
        ''' <summary>
        ''' Member names become column names through ToString, so renaming a member breaks every row
        ''' lookup.
        ''' </summary>
        UserIDPK
        UserRU
        UserIDdefaltSystem
    End Enum
    ''' <summary>The list Import_P opens: the user's own list for an administrator, else the main one.</summary>
    Private Admin As Boolean
    ''' <summary>
    ''' With Admin set, the folder is this value followed directly by UNumber with no separator,
    ''' e.g. "Pics\" and "12" give "Pics\12".
    ''' </summary>
    Private PatheMainUser As String = ""
    Private UNumber As String = ""
    Private PatheMainPic As String = ""

    Private Sub TreViwSalhiat_AfterExpand(sender As Object, e As TreeViewEventArgs) Handles TreViwSalhiat.AfterExpand
        Try
            'Select Image Depend on Node state when Expand
            If e.Action <> TreeViewAction.Unknown Then
                If e.Node.IsExpanded Then
                    e.Node.ImageIndex = 7
                Else
                    e.Node.ImageIndex = 6
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TreViwBrnch_AfterCheck(sender As Object, e As TreeViewEventArgs) Handles TreViwBrnch.AfterCheck
        Try
            ' Only user clicks cascade down to children. Checks set by code arrive with action
            ' Unknown and are not cascaded again.
            If e.Action <> TreeViewAction.Unknown Then
                CheckChilde(e.Node, e.Node.Checked)
            End If

            ''Check ParentNode When All its ChildNodes is Checked
            Dim Sea As Boolean = False
            ' Sea turns True if any sibling, including this node, is unchecked. With three
            ' children of which two are checked, the parent is unchecked. Setting the parent
            ' raises AfterCheck on it, so the rule climbs up to the root.
            If e.Node.Parent IsNot Nothing Then
                For Each subitem As TreeNode In e.Node.Parent.Nodes
                    If subitem.Checked = False Then Sea = True
                Next
                If Sea = False Then
                    e.Node.Parent.Checked = True
                Else
                    e.Node.Parent.Checked = False
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub UserIDTx_TextChanged(sender As Object, e As EventArgs) Handles UserIDTx.TextChanged
        Try
            ' Text that ToInt cannot read falls back to 0. If no row has that key, nothing on the
            ' form changes.
            Dim UserPwRow As DataRow = Me.ZenmeRixDataSet.User_Pw.Rows.Find(ToInt(UserIDTx.Text, 0))
            If UserPwRow IsNot Nothing Then
                pwid = UserPwRow.Item(HeadColum.UserIDPK.ToString).ToString
                CheckChildeTwo(TreViwSalhiat.Nodes)
                CheckChildeThree(TreViwBrnch.Nodes)
                '*حذف یوزر اضافه شده که دیفالت و نابلا لاگین
                If Trim(UserPwRow.Item(HeadColum.UserRU.ToString).ToString) = "fa" And ToInt(UserPwRow.Item(HeadColum.UserIDdefaltSystem.ToString).ToString, 0) = 1 And BSav.Enabled = False Then
                    BDelt.Enabled = False
                Else
                    BDelt.Enabled = True
                End If

                ' While saving is disabled, the stored password is decrypted in place and copied
                ' into the confirm box so both fields match.
                If BSav.Enabled = False Then
                    PassWrdTX.Text = Decrypt(PassWrdTX.Text, "")
                    PassWrd2TX.Text = PassWrdTX.Text
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            ' The button's own text holds the state: each click flips the text and image and
            ' collapses or expands the first root node of both trees.
            If Button2.Text = "لیبل نمایشی جستجو" Then
                Button2.Image = My.Resources.magnifying
                TreViwSalhiat.Nodes(0).Collapse()
                TreViwBrnch.Nodes(0).Collapse()
                Button2.Text = "جستجو"
            Else
                Button2.Image = My.Resources.minus
                TreViwSalhiat.Nodes(0).ExpandAll()
                TreViwBrnch.Nodes(0).ExpandAll()
                Button2.Text = "لیبل نمایشی جستجو"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub


    Private Sub Import_P_Click(sender As Object, e As EventArgs) Handles Import_P.Click
        Try
            Dim _PatheMain As String
            If Admin = True Then
                _PatheMain = PatheMainUser & UNumber
            Else
                _PatheMain = PatheMainPic
            End If

            ShowBrowse(_PatheMain, "400", "Select Picture User")
            If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                Dim UserPwRow As DataRow = Me.ZenmeRixDataSet.User_Pw.Rows.Find(SelectedCustId)
                If UserPwRow IsNot Nothing Then
                    pwid = UserPwRow.Item(HeadColum.UserIDPK.ToString).ToString

                End If
                ' The trees are refreshed even when no row matched, so the previous pwid is used.
                CheckChildeTwo(TreViwSalhiat.Nodes)
                CheckChildeThree(TreViwBrnch.Nodes)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

End Class
