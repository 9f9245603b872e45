''' <summary>
''' A picker dialog that lists bound records through BrosDataBS and narrows them as the user types,
''' matching the text anywhere in the Type column. Choosing an entry copies the list's selected
''' value into SelectedCustId, which is refreshed on each selection change, Enter and OK. OK or a
''' double-click on the list closes with DialogResult.OK, but only when BrosNam shows text. Keyboard
''' handling lets the user stay in the search box while moving through the list.
''' </summary>
Public Class CustBros
    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click, LstBx.DoubleClick
        If BrosNam.Text = "" Then
            ShowMessage("No Brother !", False, False, Global.ZenmeRix.My.Resources.Resources.Warning, Color.Black)
        Else
            SelectedCustId = LstBx.SelectedValue
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub Serch_Tx_TextChanged(sender As Object, e As EventArgs) Handles Serch_Tx.TextChanged
        Dim SerchVal As String = ""
        For Each Ch As Char In Serch_Tx.Text
            ' Bracketing makes LIKE treat the character literally, so typing 50% filters on "Type
            ' Like '%50[%]%'".
            If "[]*%".IndexOf(Ch) >= 0 Then
                SerchVal &= "[" & Ch & "]"
            ElseIf Ch = "'"c Then
                ' A doubled quote keeps the typed apostrophe from ending the filter string.
                SerchVal &= "''"
            Else
                SerchVal &= Ch
            End If
        Next
        BrosDataBS.Filter = "Type Like '%" + SerchVal + "%'"
        LstBx_Cont.Text = "Bros Count : " & BrosDataBS.Count()
    End Sub

    Private Sub CustBros_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                SelectedCustId = LstBx.SelectedValue
                OK_Button.PerformClick()
            Case Keys.Escape
                Me.Close()
            Case Keys.Up
                ' The list box already moves its own selection on arrow keys, so the binding
                ' source is moved only from other controls.
                If Me.ActiveControl.Name <> "LstBx" Then BrosDataBS.MovePrevious()
            Case Keys.Down
                If Me.ActiveControl.Name <> "LstBx" Then BrosDataBS.MoveNext()
            Case Else
                ' Any other key sends focus back to the search box.
                Serch_Tx.Focus()
        End Select
    End Sub

    Private Sub CustBros_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Serch_Tx.Focus()
        OK_Button.BackColor = NavBCol
        Cancel_Button.BackColor = NavBCol
        OK_Button.ForeColor = NavFCol
        Cancel_Button.ForeColor = NavFCol
    End Sub

    Private Sub LstBx_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LstBx.SelectedIndexChanged
        SelectedCustId = LstBx.SelectedValue
    End Sub

    Private Sub BٍSort_Click(sender As Object, e As EventArgs) Handles BٍSort.Click
        ' Any sort other than "Type", including none, switches to "Type", so the first click sorts
        ' by Type.
        If BrosDataBS.Sort = "Type" Then
            BrosDataBS.Sort = "BrosNo"
        Else
            BrosDataBS.Sort = "Type"
        End If
    End Sub
End Class
