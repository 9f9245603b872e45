' Lets the user tick one or more rows in a grid, narrowed by a search box, and then checks and
' combines the ticked rows into public fields that the caller reads once the dialog closes with
' OK. The Selct column holds each row's tick, which can be set per row, for all rows at once, or
' by clicking a cell. The OK handler reads that column again on every attempt. All ticked rows
' must share one MalkID.
Imports System.Data.OleDb
Public Class BrosMulti
    ''' <summary>
    ''' These public fields are cleared and refilled on every OK attempt, so a caller should read
    ''' them only after DialogResult is OK.
    ''' </summary>
    Public BrosIdMultiPub As String
    Public AqarNoBrosPub As String
    Public AqarNamBrosPub As String
    Public TypBrosPub As String
    Public MultiPub As Integer = 0

    Public MalkIdBrosPub As Integer = 0
    Public BrosIdPub As Integer = 0
    Public PricEgarPub As Double = 0
    Public VatTaxPub As Double = 0

    ''' <summary>
    ''' A double-click on a grid cell runs the same check as the OK button.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click, BrosDGV.CellDoubleClick
        Try
            BrosIdMultiPub = ""
            AqarNoBrosPub = ""
            AqarNamBrosPub = ""
            PricEgarPub = 0
            VatTaxPub = 0
            ' Only non-new rows advance this counter, so it matches the grid row index while the
            ' new row stays last.
            Dim RowIndx As Integer = 0
            MultiPub = 0
            BrosIdPub = 0
            MalkIdBrosPub = 0
            For Each row As Windows.Forms.DataGridViewRow In BrosDGV.Rows
                If Not row.IsNewRow Then
                    TypBrosPub = TblNamTx.Text

                    If BrosDGV.Item("Selct", RowIndx).Value = True Then
                        ' Zero means no owner has been set yet, so the first ticked row sets it.
                        ' For example, MalkIDs 5 and 5 pass, while 5 then 7 shows a warning and
                        ' leaves the dialog open with the fields half filled.
                        If MalkIdBrosPub = ToInt(BrosDGV.Item("MalkID", RowIndx).Value.ToString, 0) Or MalkIdBrosPub = 0 Then
                            MalkIdBrosPub = ToInt(BrosDGV.Item("MalkID", RowIndx).Value.ToString, 0)
                        Else
                            Call ShowMessage("لا يمكن اختيار بروسة لأكثر من عقار", False, False, Global.ZenmeRix.My.Resources.Resources.Warning, Color.Black)
                            Exit Sub
                        End If
                        Dim AqarNoX As String = ""
                        Dim AqarNamX As String = ""

                        ' Separators are added only from the second pick on, so for BrosNo values
                        ' 3 and 8 the text becomes "3", then the prefix, then "8".
                        If MultiPub > 0 Then
                            AqarNoX = "عقار رقم"
                            AqarNamX = " - "
                        End If
                        BrosIdPub = ToInt(BrosDGV.Item("BrosID", RowIndx).Value.ToString, 0)
                        ' This shared value ends up holding the last ticked BrosID.
                        SelectedCustId = BrosIdPub
                        BrosIdMultiPub += TypBrosPub & BrosIdPub & " - "
                        AqarNoBrosPub += AqarNoX & BrosDGV.Item("BrosNo", RowIndx).Value.ToString
                        AqarNamBrosPub += AqarNamX & BrosDGV.Item("BrosNam", RowIndx).Value.ToString
                        ' Rent and VAT are totalled across all ticked rows.
                        PricEgarPub += ToDbl(BrosDGV.Item("EgarPric", RowIndx).Value.ToString)
                        VatTaxPub += ToDbl(BrosDGV.Item("VatTax", RowIndx).Value.ToString)
                        MultiPub += 1

                    End If
                    RowIndx += 1

                End If
            Next
            ' If nothing was ticked, a warning is shown and the dialog stays open without a
            ' result.
            If MultiPub < 1 Then
                Call ShowMessage("لا يوجد بروسة محدد", False, False, Global.ZenmeRix.My.Resources.Resources.Warning, Color.Black)
                Exit Sub
            Else

                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Serch_Tx_TextChanged(sender As Object, e As EventArgs) Handles Serch_Tx.TextChanged
        On Error Resume Next
        ' Doubling single quotes keeps the typed text inside the filter's string literal. On Error
        ' Resume Next means the count below still updates if the filter is rejected.
        BrosBS.Filter = "Serch like '%" & Replace(Serch_Tx.Text, "'", "''") & "%'"
        LstBx_Cont.Text = "العدد" & CStr(BrosBS.Count)

    End Sub

    Private Sub BrosMulti_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                OK_Button.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub BrosMulti_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Serch_Tx.Focus()
        OK_Button.BackColor = NavBCol
        Cancel_Button.BackColor = NavBCol
        OK_Button.ForeColor = NavFCol
        Cancel_Button.ForeColor = NavFCol
    End Sub

    Private Sub TypSerch_CheckedChanged(sender As Object, e As EventArgs) Handles TypSerch.CheckedChanged
        Try
            ' RowCount covers only the rows the current filter shows, so hidden rows keep their
            ' ticks.
            If TypSerch.Checked Then
                For ii = 0 To BrosDGV.RowCount - 1
                    BrosDGV.Item("Selct", ii).Value = True
                Next

            Else
                For ii = 0 To BrosDGV.RowCount - 1
                    BrosDGV.Item("Selct", ii).Value = False
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub BrosDGV_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles BrosDGV.CellMouseClick
        Try
            ' A header click gives RowIndex -1, and the empty Catch silently ignores the error
            ' that follows.
            If BrosDGV.Item("Selct", e.RowIndex).Value = False Then
                BrosDGV.Item("Selct", e.RowIndex).Value = True
            Else
                BrosDGV.Item("Selct", e.RowIndex).Value = False
            End If


        Catch ex As Exception
        End Try
    End Sub
End Class
