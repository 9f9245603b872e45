' Sets the import control's starting filter choices and handles its buttons over a grid of
' spreadsheet rows. Rows are marked for import through a check column in ExlDGV, named by
' TextStore.TextTable.Read(103106). The select-all toggle and the filter selection both write to
' that column. The filter selection reads the column chosen in ExelCb1, the mode chosen in FltrCB
' and the search text in TextBox1.
Imports System.Data.OleDb
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports ExcelDataReader

Partial Public Class Import_Exl
    Inherits System.Windows.Forms.UserControl

    Private Sub Import_Exl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starts each combo on its first item so a filter mode is chosen from the start. This
        ' throws if either list is empty.
        TablTypCB.Text = TablTypCB.Items(0)
        FltrCB.Text = FltrCB.Items(0)
    End Sub

    Private Sub TypSerch_CheckedChanged(sender As Object, e As EventArgs) Handles TypSerch.CheckedChanged
        Try
            ' Copies the checkbox state into every row's mark column. An error such as a wrong
            ' column name is shown in a message box.
            If TypSerch.Checked = True Then
                For i As Integer = 0 To ExlDGV.RowCount - 1
                    ExlDGV.Item(TextStore.TextTable.Read(103106), i).Value = True
                Next
            Else
                For i As Integer = 0 To ExlDGV.RowCount - 1
                    ExlDGV.Item(TextStore.TextTable.Read(103106), i).Value = False
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub Malk_Botn_Click(sender As Object, e As EventArgs) Handles Malk_Botn.Click
        Try
            ' The chosen owner is read back from My.Forms.CustBros, so its DialogResult and
            ' BrosNam must still hold the choice after ShowBrowse returns.
            ShowBrowse(TextStore.TextTable.Read(166630) & WorkYear, TextStore.TextTable.Read(154712), TextStore.TextTable.Read(154730))
            If My.Forms.CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                MalkIDTx.Text = SelectedCustId
                MalkNamATx.Text = My.Forms.CustBros.BrosNam.Text
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RelationDGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles RelationDGV.CellContentClick
        Try
            ' Only clicks in column index 4 remove a row. The removed row is BindingSource1's
            ' current item, not e.RowIndex.
            If e.ColumnIndex = 4 Then
                BindingSource1.RemoveCurrent()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MiniMz_Click(sender As Object, e As EventArgs) Handles MiniMz.Click
        Try
            ' Panel2 and SndTitl are hidden or shown together, and the arrow image is swapped to
            ' match.
            If Panel2.Visible = True Then
                MiniMz.Image = CType(My.Resources.forward_1, System.Drawing.Image)
                Me.Panel2.Visible = False
                SndTitl.Visible = False
            Else
                MiniMz.Image = CType(My.Resources.left_arrow, System.Drawing.Image)
                Me.Panel2.Visible = True
                SndTitl.Visible = True
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub SelctCust_Click(sender As Object, e As EventArgs) Handles SelctCust.Click
        Try
            ' If the column, mode or search text is blank, it only beeps. Rows are only ever set
            ' to True, so marks from earlier searches add up.
            If ExelCb1.Text = "" Or FltrCB.Text = "" Or TextBox1.Text = "" Then
                Beep()
            Else
                Select Case FltrCB.Text

                    Case TextStore.TextTable.Read(164242)
                        For i As Integer = 0 To ExlDGV.RowCount - 1
                            ' Substring match: the search text "12" marks both "123" and "512". A
                            ' Nothing cell throws here and stops the loop.
                            If ExlDGV.Item(ExelCb1.Text, i).Value.ToString.Contains(TextBox1.Text) Then
                                ExlDGV.Item(TextStore.TextTable.Read(103106), i).Value = True
                            End If
                        Next

                    Case TextStore.TextTable.Read(164264)
                        For i As Integer = 0 To ExlDGV.RowCount - 1
                            ' Whole-value match: "12" marks only "12". Case and spaces count.
                            If ExlDGV.Item(ExelCb1.Text, i).Value.ToString = TextBox1.Text Then
                                ExlDGV.Item(TextStore.TextTable.Read(103106), i).Value = True
                            End If
                        Next

                End Select
                ExlDGV.Refresh()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub UnusedHandler(sender As Object, e As EventArgs)


    End Sub

    Private Sub ExlDGV_DataSourceChanged(sender As Object, e As EventArgs) Handles ExlDGV.DataSourceChanged
        ' Shows the row count between two text pieces each time the grid gets a new data source.
        DGVCont.Text = TextStore.TextTable.Read(166812) & ExlDGV.RowCount & TextStore.TextTable.Read(166824)
    End Sub

End Class
