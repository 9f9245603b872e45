'========================================
Public Class DofatBros
    '=======================
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click, DataGridView1.CellDoubleClick
        If TblID.Text = "" Then
            ShowMessage("دەستەبەرکردن", False, False, My.Resources.INFO_24, Color.Black)
            Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
        ' CInt turns the ID text into a number, so a non-numeric value raises an error here
        ' instead of closing the dialog.
        SelectedCustId = CInt(TblID.Text)
        Me.Close()
    End Sub
    '========================================
    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    '========================================
    Private Sub Serch_Tx_TextChanged(sender As Object, e As EventArgs) Handles Serch_Tx.TextChanged
        ' Single quotes are doubled first, then each typed character is matched literally, and
        ' Monte is converted to text so that numbers match as substrings. For example, typing 5%
        ' gives the filter like '%5[%]%'.
        DofatTbleBS.Filter = "Convert(Monte, 'System.String') like '%" & EscapeLikeChars(Serch_Tx.Text.Replace("'", "''")) & "%'"
        LstBx_Cont.Text = "Listt" & DofatTbleBS.Count
    End Sub
    '========================================
    Private Function EscapeLikeChars(value As String) As String
        ' Wraps *, %, [ and ] in square brackets so the LIKE filter treats them as plain
        ' characters and not as wildcards.
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            Select Case c
                Case "*"c, "%"c, "["c, "]"c
                    sb.Append("["c).Append(c).Append("]"c)
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function
    '========================================
    Private Sub DofatBros_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Any error raised while handling a key is ignored, so the form stays open.
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter goes through the OK handler, so the empty-ID check still applies.
                OK_Button.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
    '========================================
    Private Sub DofatBros_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Focus goes to the search box, so typing filters the list at once.
        Serch_Tx.Focus()
        OK_Button.BackColor = NavBCol
        Cancel_Button.BackColor = NavBCol
        OK_Button.ForeColor = NavFCol
        Cancel_Button.ForeColor = NavFCol

    End Sub
    '========================================
    Private Sub DofatBros_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The table is emptied before filling, so reloading does not duplicate rows.
            ZenmeRixDS.DofatTble.Rows.Clear()
            DofatTbleTA.SelectCommand.Connection = Conn
            DofatTbleTA.Fill(ZenmeRixDS.DofatTble)
            LstBx_Cont.Text = "Listt" & DofatTbleBS.Count
        Catch ex As System.Exception
            ' A failed load shows the error, and the dialog still opens with an empty list.
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try

    End Sub
    '========================================
End Class
