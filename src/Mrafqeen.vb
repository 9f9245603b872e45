' A selection dialog over the Customers table. Load fills the table through the shared connection.
' Shown picks the default search column and, when the title marks an edit, re-ticks rows from the
' saved type list. Each keystroke in the search box rebuilds the binding-source filter on the
' column mapped from TypFld. OK gathers the ticked rows into a count, a comma-terminated ID list
' and a matching type list, which are left in text boxes for the caller to read once the dialog
' closes with OK.
Imports System.Data.OleDb
Imports ZenmeRix.My
Imports ZenmeRix.My.Resources

Public Class Mrafqeen
    ''' <summary>
    ''' Column name put in front of the filter's Like clause. Only TypFld_TextChanged sets it, and
    ''' it stays empty until a listed label is chosen.
    ''' </summary>
    Dim TypSQL As String = ""
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        On Error Resume Next
        If AmelIDTx.Text = "" Then
            ShowMessage("اختر عنصر اولً", False, False, My_Icons_16.Warning_Ico, Color.Black)
        Else
            ' DialogResult is set before the loop, so the caller still sees OK if a row read fails
            ' and On Error Resume Next skips ahead.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK

            Dim MrafqeenNam As String = ""
            Dim MrafqeenTyp As String = ""
            Dim CHKrow As Integer = 0
            ' Each ticked row adds its ID and type, each followed by a comma. For example, ticked
            ' rows with IDs 5 and 9 give a count of 2 and the text "5,9,".
            For RWno = 0 To MrafqeenDGV.RowCount - 1 Step 1
                If MrafqeenDGV.Item("Selct", RWno).Value = True Then
                    CHKrow += 1
                    MrafqeenNam &= "" & MrafqeenDGV.Item("AmelID", RWno).Value.ToString & ","
                    ' An empty type is written as a fixed literal, so the type list keeps one
                    ' entry per ID and stays in step with the ID list.
                    If MrafqeenDGV.Item("MrafqTyp", RWno).Value.ToString = "" Then
                        MrafqeenTyp &= "فاضي,"
                    Else
                        MrafqeenTyp &= MrafqeenDGV.Item("MrafqTyp", RWno).Value.ToString & ","
                    End If
                End If
            Next
            MrafqeenAddTx.Text = CHKrow
            MrafqeenTx.Text = MrafqeenNam
            MrafqeenTypTx.Text = MrafqeenTyp
            Me.Close()
        End If
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Serch_Tx_TextChanged(sender As Object, e As EventArgs) Handles Serch_Tx.TextChanged
        Try
            If IsDBNull(TypFld.Text) Then Exit Sub
            ' Clearing the box does not stop here, so the code below then sets a Like filter with
            ' the pattern '%%'.
            If Serch_Tx.Text = "" Then FormBS.Filter = ""

            If TypSerch.Checked = True Then
                ' Quotes are doubled so the text stays inside the literal: O'Neil becomes Like
                ' '%O''Neil%'. When TypSerch is unchecked, the Not Like branch shows the rows that
                ' lack the text.
                FormBS.Filter = TypSQL & " Like '%" & Serch_Tx.Text.Replace("'", "''") & "%'"
            Else
                FormBS.Filter = TypSQL & " Not Like '%" & Serch_Tx.Text.Replace("'", "''") & "%'"
            End If

            LstBx_Cont.Text = "العرض للـ " & Me.Text & " " & "عدد السجلات= " & FormBS.Count
        Catch ex As Exception
            ' An invalid expression, such as one built while TypSQL is still empty, falls back to
            ' showing every row.
            FormBS.Filter = ""
        End Try
    End Sub

    Private Sub Form_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter

                ' Enter takes the same path as clicking OK, including the empty-AmelIDTx check.
                OK_Button.PerformClick()

            Case Keys.Escape
                Me.Close()

        End Select
    End Sub

    Private Sub Form_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        On Error Resume Next

        Serch_Tx.Focus()
        ' Setting this text raises TypFld_TextChanged, so TypSQL becomes AmelNamA before the first
        ' search.
        TypFld.Text = "عميل"
        OK_Button.BackColor = NavBCol
        Cancel_Button.BackColor = NavBCol
        OK_Button.ForeColor = NavFCol
        Cancel_Button.ForeColor = NavFCol
        If Me.Text.Contains("تعديل") Then
            TableLayoutPanel3.Visible = False
            Labl.Visible = False
            Dim TxMrafqTyp() As String
            Dim TotalInp As Integer = 0
            Dim FileNameStr As String = MrafqeenTypTx.Text

            ' The i-th saved entry ticks grid row i and restores its type, so this depends on the
            ' rows being in the same order as when the list was built. Empty entries are dropped.
            If Len(FileNameStr) > 3 And FileNameStr.Contains(",") Then
                TxMrafqTyp = FileNameStr.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
                For Each TxMrafqTyp_LoopVar As String In TxMrafqTyp

                    MrafqeenDGV.Item("Selct", TotalInp).Value = True

                    MrafqeenDGV.Item("MrafqTyp", TotalInp).Value = TxMrafqTyp_LoopVar
                    TotalInp += 1
                Next

            End If

        End If

        LstBx_Cont.Text = "العرض للـ " & Me.Text & " " & "عدد السجلات= " & FormBS.Count
    End Sub

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            TableLayoutPanel3.Visible = True
            Labl.Visible = True
            ' The table is cleared first, so it holds only the rows from this fill.
            ZenmeRixDS.Customers.Rows.Clear()
            Me.FormTA.SelectCommand.Connection = Conn

            Me.FormTA.Fill(Me.ZenmeRixDS.Customers)
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub MrafqeenDGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles MrafqeenDGV.CellContentClick
        Try
            Dim BrosFrm As New Customers
            ' Only column index 1 opens the Customers form, filtered to the clicked row's AmelID.
            ' The filter is reset after the modal form closes.
            If e.ColumnIndex = 1 Then
                BrosFrm.CustomersBindingSource.Filter = "AmelID= " & MrafqeenDGV("AmelID", e.RowIndex).Value
                BrosFrm.ShowDialog()
                BrosFrm.CustomersBindingSource.Filter = ""
            End If
        Catch ex As Exception

            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TypFld_TextChanged(sender As Object, e As EventArgs) Handles TypFld.TextChanged
        ' A label not listed here leaves TypSQL unchanged.
        Select Case TypFld.Text
            Case "اسم العميل"
                TypSQL = "AmelNamA"
            Case "عميل"
                TypSQL = "AmelNamA"
            Case "رقم الهوية"
                TypSQL = "IqamaNo"
            Case "اسم المبنى"
                TypSQL = "TblNam"
            Case "نوع المبنى"
                TypSQL = "TyabMktab"
            Case "التليفون"
                TypSQL = "Mobil"
            Case "نوعية العداد"
                TypSQL = "TyabMetr"
            Case "رقم لوحة العداد"
                TypSQL = "MetrLAH"
            Case "رقم الشقة"
                TypSQL = "TblIDTx"
            Case "رقم التعاقد"
                TypSQL = "TAaqdN"
            Case "عقد ايجار"
                TypSQL = "ISejar"
            Case "التصنيف"
                TypSQL = "TSinf"
            Case "حالة التعاقد"
                TypSQL = "TAaqdBnd"
        End Select
    End Sub

    Private Sub TypSerch_CheckedChanged(sender As Object, e As EventArgs) Handles TypSerch.CheckedChanged
        ' Toggling TypSerch does not refilter the grid; the Like or Not Like choice takes effect
        ' on the next keystroke in Serch_Tx.
        If TypSerch.Checked Then
            Labl.Text = "نوعية المتعاقد"
        Else
            Labl.Text = "نوعية المتعاقد"
        End If
    End Sub
End Class
