' Builds a semicolon-separated email list or comma-separated phone list from rows the user ticks
' in an imported Excel sheet, for the caller to read from AllContact. ButImport loads the workbook
' into a DataTableCollection and lists its sheet names. Choosing a sheet binds it to the grid and
' offers its column headers. OK then scans the ticked rows of the chosen column and closes with
' DialogResult.OK.
Imports System.IO
Imports ExcelDataReader

Public Class ListEmailExel

    ''' <summary>
    ''' Appended to, never cleared here, so text set before the dialog opens stays in front of the
    ''' new entries. Each entry keeps its trailing separator, e.g. two ticked emails give
    ''' "a@x;b@y;".
    ''' </summary>
    Public AllContact As String = ""
    ''' <summary>
    ''' Holds every sheet of the last imported workbook, so PagExlCB can switch sheets without
    ''' reopening the file.
    ''' </summary>
    Private DataTable As DataTableCollection

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Try
            If Trim(ExelCb.Text) = "" Then
                ShowMessage("عليك إدخال العمود الذي تريد إرسال له إلكتروني", False, False, My.Resources.Vigtig, Color.Blue)
                ExelCb.Focus()
                Exit Sub
            End If
            ' ContactTyp is set by the caller (AppEmil passes "الايميلات"). With any other text no
            ' contact is collected, and OK still closes with AllContact unchanged.
            If ContactTyp.Text = "الايميلات" Then
                For i = 0 To ExlDGV.RowCount - 1
                    ' A cell counts as an email only if it contains "@". Rows whose "Selct" box is
                    ' unticked are skipped.
                    If ExlDGV.Item("Selct", i).Value = True And ExlDGV.Item(ExelCb.Text, i).Value.ToString.Contains("@") Then
                        AllContact &= ExlDGV.Item(ExelCb.Text, i).Value.ToString & ";"
                    End If
                Next
            ElseIf ContactTyp.Text = "رقم الهاتف" Then
                For i = 0 To ExlDGV.RowCount - 1
                    ' Only values longer than nine characters pass, e.g. a 10-digit number is kept
                    ' and a 9-digit one is dropped, before FormatPhone reshapes them.
                    If ExlDGV.Item("Selct", i).Value = True And Len(ExlDGV.Item(ExelCb.Text, i).Value.ToString) > 9 Then
                        AllContact &= FormatPhone(ExlDGV.Item(ExelCb.Text, i).Value.ToString) & ","
                    End If
                Next
            End If
            DialogResult = DialogResult.OK
            Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Ticks or unticks the "Selct" cell of every grid row at once, following the checkbox state.
    ''' </summary>
    Private Sub TypSerch_CheckedChanged(sender As Object, e As EventArgs) Handles TypSerch.CheckedChanged
        Try
            If TypSerch.Checked Then
                For iRow = 0 To ExlDGV.RowCount - 1
                    ExlDGV.Item("Selct", iRow).Value = True
                Next
            Else
                For iRow = 0 To ExlDGV.RowCount - 1
                    ExlDGV.Item("Selct", iRow).Value = False
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub ListEmailExel_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Escape
                Close()
        End Select
    End Sub

    Private Sub ButImport_Click(sender As Object, e As EventArgs) Handles ButImport.Click
        Try
            Dim openFileDialog As New OpenFileDialog() With {
            .Filter = "اكسل |*.xls;*xlsx;"
        }

            Using openFileDialog
                openFileDialog.Title = "اختار ملف اكسل لإستخراج إيميلات الاتصال"
                If openFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    'فتح الملف
                    Using stream As FileStream = File.Open(openFileDialog.FileName, FileMode.Open, FileAccess.Read)
                        Using reader As IExcelDataReader = ExcelReaderFactory.CreateReader(stream)
                            ' UseHeaderRow makes each sheet's first row the column names, which
                            ' later fill ExelCb and index cells in OK_Button_Click.
                            Dim ds As DataSet = reader.AsDataSet(New ExcelDataSetConfiguration() With {
                                     .ConfigureDataTable = Function(__) New ExcelDataTableConfiguration() With {
                                       .UseHeaderRow = True
                                      }
                                     })
                            DataTable = ds.Tables
                            ' Cleared before refilling so sheets from an earlier import do not
                            ' remain listed.
                            PagExlCB.Items.Clear()
                            For Each sheet As DataTable In DataTable
                                PagExlCB.Items.Add(sheet.TableName)
                            Next
                        End Using
                    End Using
                End If
            End Using
            ' Selecting the first sheet raises PagExlCB_SelectedIndexChanged, which binds the grid
            ' and fills the column list.
            If PagExlCB.Items.Count > 0 Then
                PagExlCB.SelectedIndex = 0
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub PagExlCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PagExlCB.SelectedIndexChanged
        Try
            ' Looks the sheet up by its table name in the stored collection.
            Dim table As DataTable = DataTable(PagExlCB.SelectedItem.ToString)
            ExlDGV.DataSource = table
            ExelCb.Items.Clear()
            ' Starts at 1, so grid column 0 is never offered as a contact column.
            For i = 1 To ExlDGV.ColumnCount - 1
                ExelCb.Items.Add(ExlDGV.Columns(i).HeaderText)
            Next
            If Not ExelCb.Items.Count = 0 Then
                ExelCb.Enabled = True
                ' Preselects the first offered column so OK works without a manual choice.
                ExelCb.Text = ExelCb.Items(0)
            Else
                ExelCb.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
End Class
