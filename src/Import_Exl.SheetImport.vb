' Lets the user pick a spreadsheet file, reads every sheet into a DataSet with ExcelDataReader,
' keeps the sheets in the shared tables field and lists their names in a combo box. Choosing a
' sheet binds it to the grid and fills two column pickers with its column headers. The import
' click must run first, because the selection handler reads tables. Errors are shown in a message
' box titled with the main form's text.
Imports ExcelDataReader
Partial Public Class Import_Exl
    Inherits System.Windows.Forms.UserControl

#Disable Warning IDE1006 ' Naming Styles
    ''' <summary>
    ''' Holds the sheets of the last imported file for the selection handler.
    ''' </summary>
    Dim tables As DataTableCollection
#Enable Warning IDE1006 ' Naming Styles
    Private Sub ButImport_Click(ByVal e As Object, ByVal n As EventArgs) Handles ButImport.Click
        Try
            Dim Hhrd As Boolean
            Hhrd = True
            If rbHeaderYes.Checked = False Then Hhrd = False

            Dim j2 As DataSet
            Dim Op As New OpenFileDialog With {.Filter = My.Resources.File}
            Using Op
                Op.Title = My.Resources.FileName
                If Op.ShowDialog = DialogResult.OK Then
                    ' If the dialog is cancelled, nothing is read and the previous sheets stay
                    ' listed.
                    Using stream = IO.File.Open(Op.FileName, IO.FileMode.Open, IO.FileAccess.Read)
                        Using reader As IExcelDataReader = ExcelReaderFactory.CreateReader(stream)

                            ' The same header setting applies to every sheet, because the lambda
                            ' ignores its argument.
                            Dim conf = New ExcelDataSetConfiguration() With {.ConfigureDataTable = Function(tableReader) New ExcelDataTableConfiguration() With {.UseHeaderRow = Hhrd}}
                            j2 = reader.AsDataSet(conf)
                            tables = j2.Tables


                            PagExlCB.Items.Clear()
                            For Each table As DataTable In tables
                                PagExlCB.Items.Add(table.TableName)
                            Next

                        End Using
                    End Using
                End If
            End Using
            If PagExlCB.Items.Count > 0 Then
                ' Setting the index raises SelectedIndexChanged, which binds the first sheet.
                PagExlCB.SelectedIndex = 0
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)

        End Try

    End Sub
    Private Sub PagExlCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PagExlCB.SelectedIndexChanged
        Try
            Dim dt As DataTable = tables(PagExlCB.SelectedItem.ToString())
            ExlDGV.DataSource = dt

            ExelCb.Items.Clear()
            ExelCb1.Items.Clear()
            ' Starts at 1, so the first column is skipped: columns A, B, C list only B and C, and
            ' a one-column sheet leaves both pickers disabled.
            For fl = 1 To ExlDGV.ColumnCount - 1
                ExelCb.Items.Add(ExlDGV.Columns(fl).HeaderText)
                ExelCb1.Items.Add(ExlDGV.Columns(fl).HeaderText)


            Next
            If ExelCb.Items.Count > 0 Then
                ExelCb.Enabled = True
                ExelCb.Text = CStr(ExelCb.Items(0))
                ExelCb1.Enabled = True
                ExelCb1.Text = CStr(ExelCb1.Items(0))
            Else
                ExelCb.Enabled = False
                ExelCb1.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
End Class
