' Loads the user list and a branch tree into a form, and switches the form between browse and edit
' states. On load, FillTree builds the branch tree from the Branch table under a root with key
' "0000", and the adapter then fills the user rows; both queries are limited by ComunCode when
' Comuity is set. EneblTxt toggles the controls, and when saving is off it re-checks both trees
' from PermissionTx via CheckChildeTwo and CheckChildeThree. GetFolders walks a tree the other
' way, appending checked leaf names to a text box. BNew_Click and BEdt_Click set ID and oldUserNam
' before entering edit mode.
Imports System.Data.OleDb

Partial Public Class UsersPro
    Inherits System.Windows.Forms.Form

    Private ReadOnly DataManager As New ClssQyery
    ''' <summary>
    ''' Zero while adding a new user; the user code taken from UserCodTX while editing.
    ''' </summary>
    Private ID As Integer
    ''' <summary>
    ''' User name as it stood when editing began; empty for a new user.
    ''' </summary>
    Private oldUserNam As String
    ''' <summary>
    ''' Copy of PermissionTx.Text that CheckChildeTwo and CheckChildeThree search.
    ''' </summary>
    Private Permissiones As String
    ''' <summary>When set, ComunCode is a condition that limits the users and branches listed.</summary>
    Private Comuity As Boolean
    ''' <summary>
    ''' Inserted verbatim into the WHERE clauses of FillTree and UsersPro_Load, so it must be a
    ''' complete SQL condition whenever Comuity is true.
    ''' </summary>
    Private ComunCode As String = ""
#Region "Events"

    ''' <summary>
    ''' Sets Checked to olds on every descendant, depth first; an exception shows a message and ends
    ''' the walk.
    ''' </summary>
    Private Sub CheckChilde(ByVal Phase As TreeNode, ByVal olds As Boolean)
        ' this function will check chiled node 
        Try
            Dim i As TreeNode
            For Each i In Phase.Nodes
                i.Checked = olds
                If i.Nodes.Count > 0 Then
                    CheckChilde(i, olds)
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' A checked node with no children adds Center &amp; Name &amp; "," to f.Text; any other node
    ''' is descended instead. With Center "B" and checked leaves "01" and "02", f.Text gains
    ''' "B01,B02,". f.Text is appended to, not cleared. For the ADMIN user every visited node is
    ''' checked first, so every leaf is appended.
    ''' </summary>
    Private Sub GetFolders(ByVal f As TextBox, ByVal TNodes As TreeNodeCollection, ByVal Center As String)
        ' this function will loop to get all check Node 
        Try
            Dim i As TreeNode
            For Each i In TNodes
                If Trim(UserNamTx.Text) = "ADMIN" Then
                    i.Checked = True
                End If
                If i.Checked = True And i.Nodes.Count < 1 Then
                    f.Text &= Center & i.Name & ","
                    i.ImageKey = 0
                Else
                    GetFolders(f, i.Nodes, Center)
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Adds the node (Key, Txt) under n, or as a root when n is Nothing, then reads the Branch rows
    ''' whose Parent equals Key and recurses on each one, so the whole subtree is built depth first.
    ''' Conn must already be open.
    ''' </summary>
    Sub FillTree(ByVal Key As String, ByVal Txt As String, ByVal n As TreeNode)
        Try

            Dim sql As String
            If Comuity Then
                sql = "SELECT [code], [arb_name] FROM [Branch] where " & ComunCode & " and ([Parent] = ?) order by [Branch.Code]"
            Else
                sql = "SELECT [code], [arb_name]  FROM [Branch] where ([Parent] = ?) order by [Branch.Code]"
            End If
            Dim parent As TreeNode
            Dim Dt As OleDbCommand
            Dim dr As OleDbDataReader

            If n Is Nothing Then
                parent = TreViwBrnch.Nodes.Add(Key, Txt)
            Else
                parent = n.Nodes.Add(Key, Txt)
            End If
            Dt = New OleDbCommand(sql, Conn)
            ' OleDb matches ? placeholders by position, not by name, so this single parameter
            ' fills the only ? whatever its name.
            Dt.Parameters.AddWithValue("@Parent", If(Key, ""))

            dr = Dt.ExecuteReader

            While dr.Read
                FillTree(dr("Code"), dr("arb_name"), parent)
            End While
            dr.Close()
            Dt.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Clears each node, then checks a leaf whose Name occurs anywhere in Permissiones; a leaf that
    ''' does not match and any node with children are descended. The test is a plain substring
    ''' match, so a leaf named "A" also matches inside "AB,".
    ''' </summary>
    Private Sub CheckChildeTwo(ByVal Phase As TreeNodeCollection)
        Dim i As TreeNode
        Try
            For Each i In Phase
                i.Checked = False
                If Permissiones.Contains(i.Name) And i.Nodes.Count < 1 Then
                    i.Checked = True
                Else
                    CheckChildeTwo(i.Nodes)
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Same walk, but a leaf matches only when its name is preceded by a double quote (Chr(34)) and
    ''' followed by a comma, e.g. a leaf named 0101 needs "0101, in the text.
    ''' </summary>
    Private Sub CheckChildeThree(ByVal Phase As TreeNodeCollection)
        Dim i As TreeNode
        Try
            For Each i In Phase
                i.Checked = False
                If Permissiones.Contains(Chr(34) & i.Name & ",") And i.Nodes.Count < 1 Then
                    i.Checked = True
                Else
                    CheckChildeThree(i.Nodes)
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Checked nodes gathered by CheckCldForBrnch; the list is shared by every level of the
    ''' recursion.
    ''' </summary>
    Private ReadOnly CheckList As List(Of TreeNode)
    ''' <summary>
    ''' Collects checked nodes first and removes them in a second loop, because removing from a
    ''' collection while a For Each is enumerating it throws.
    ''' </summary>
    Private Sub CheckCldForBrnch(ByVal Phase As TreeNodeCollection)
        Dim i As TreeNode
        Dim G As TreeNode
        Try
            For Each i In Phase
                If i.Checked Then
                    CheckList.Add(i)
                Else
                    CheckCldForBrnch(i.Nodes)
                End If
            Next

            For Each G In CheckList
                Phase.Remove(G)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

#End Region
    ''' <summary>
    ''' Eneabl true means browse mode (navigation on, fields read-only); Save true means edit mode
    ''' (save, import and trees on). The form closes without the USERS'LIST right, and Edit is only
    ''' enabled with USERS'EDIT.
    ''' </summary>
    Private Sub EneblTxt(ByVal Eneabl As Boolean, ByVal Save As Boolean)
        Try
            If Not SettForm.SignAqar.Contains("USERS'LIST") Then
                Me.Close()
            End If

            BSav.Enabled = Save
            Import_P.Enabled = Save
            Button2.Enabled = Save

            If SettForm.SignAqar.Contains("USERS'EDIT") Then
                BEdt.Enabled = Eneabl
            End If
            BNew.Enabled = Eneabl
            BFind.Enabled = Eneabl
            Tnql.Enabled = Eneabl

            UserCodTX.ReadOnly = Eneabl
            PersonNamATX.ReadOnly = Eneabl
            BDelt.Enabled = Eneabl
            UserNamTx.ReadOnly = Eneabl


            PassWrdTX.ReadOnly = Eneabl
            PassWrd2TX.ReadOnly = Eneabl
            NoActiveCB.Enabled = Save

            MobilTx.ReadOnly = Eneabl
            EmilTx.ReadOnly = Eneabl
            NotsTx.ReadOnly = Eneabl
            Add_New.Text = ""

            TreViwSalhiat.Enabled = Save
            TreViwBrnch.Enabled = Save


            ' The ADMIN account keeps its name and cannot be deleted; its hidden checkboxes only
            ' stay hidden in edit mode, because the next block shows them again when saving is
            ' off.
            If Trim(UserNamTx.Text) = "ADMIN" Then
                UserNamTx.ReadOnly = True
                BDelt.Enabled = False
                TreViwSalhiat.CheckBoxes = False
                TreViwBrnch.CheckBoxes = False
            End If
            ' When saving is off, the checkboxes are shown again and the check marks are rebuilt
            ' from the saved permission text, so both trees show the current record's rights.
            If BSav.Enabled = False Then
                TreViwSalhiat.CheckBoxes = True
                TreViwBrnch.CheckBoxes = True
                Permissiones = PermissionTx.Text
                CheckChildeTwo(TreViwSalhiat.Nodes)
                CheckChildeThree(TreViwBrnch.Nodes)

            End If

            ' Each tree needs at least one root node; otherwise the exception reaches the handler,
            ' which closes the form.
            TreViwSalhiat.Nodes.Item(0).Expand()
            TreViwBrnch.Nodes.Item(0).Expand()

            If BSav.Enabled Then
                BExt.Text = GetResString.GetResStr(14655)
            Else
                BExt.Text = "Exit"
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            Me.Close()
        End Try
    End Sub
    ''' <summary>
    ''' The connection is opened only around FillTree; the adapter's Fill runs after it is closed
    ''' again. The root "0000" labelled "FC" holds every top-level branch.
    ''' </summary>
    Private Sub UsersPro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            Me.ZenmeRixDataSet.User_Pw.Rows.Clear()
            OleDbDataAdapter2.SelectCommand.Connection = Conn
            Dim sql As String
            If Comuity Then
                sql = "SELECT * FROM [User_PW] where " & ComunCode
            Else
                sql = "SELECT * FROM [User_PW] order by [UserName]"
            End If

            OleDbDataAdapter2.SelectCommand.CommandText = sql
            BEdt.Enabled = False
            EneblTxt(True, False)
            Conn.Open()
            TreViwBrnch.Nodes.Clear()
            FillTree("0000", "FC", Nothing)
            Conn.Close()
            TreViwSalhiat.Nodes.Item(0).Expand()
            TreViwBrnch.Nodes.Item(0).Expand()
            OleDbDataAdapter2.Fill(ZenmeRixDataSet.User_Pw)
            PassWrdTX.Text = Decrypt(PassWrdTX.Text, "")
            ' With no users listed, the form goes straight into adding one.
            If UsersProBindingSource.Count = 0 Then
                BNew.PerformClick()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BNew_Click(sender As Object, e As EventArgs) Handles BNew.Click
        Try

            ' The new row is added before switching to edit mode, so the bound fields show the
            ' blank record.
            UsersProBindingSource.AddNew()
            EneblTxt(False, True)

            Add_New.Text = "ADD NEW"
            ID = 0
            oldUserNam = ""
            ' The next code is the largest existing code plus one; a maximum of 7 gives 8.
            UserCodTX.Text = DataManager.IntFn("Select Max(Code) From [User_PW]", False) + 1

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BEdt_Click(sender As Object, e As EventArgs) Handles BEdt.Click
        Try
            ' Records the code and the user name as they stood before editing begins.
            ID = ToInt(UserCodTX.Text, 0)
            oldUserNam = UserNamTx.Text
            EneblTxt(False, True)
            Add_New.Text = "EDIT"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

End Class
