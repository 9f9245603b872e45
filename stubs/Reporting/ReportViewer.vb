' Stand-in for Microsoft.Reporting.WinForms (the ReportViewer control and its LocalReport), which
' is not served here. It holds only the members the program calls. It renders no report definition
' (.rdlc): whatever file it is given, it shows each data source of the local report as a table, and
' its Print button raises PrintingBegin and then prints those tables through a PrintDocument, with
' the printer settings and page settings the code gave it.
Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace Global.Microsoft.Reporting.WinForms

    Public Enum ProcessingMode
        Local
        Remote
    End Enum

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Enum ZoomMode
        FullPage
        PageWidth
        Percent
    End Enum

    ''' <summary>Raised when printing starts; setting Cancel stops the print.</summary>
    Public Class ReportPrintEventArgs
        Inherits CancelEventArgs
    End Class

    Public Delegate Sub ReportPrintEventHandler(sender As Object, e As ReportPrintEventArgs)

    ''' <summary>A named source of rows: a BindingSource, a DataTable or any list.</summary>
    Public Class ReportDataSource
        Public Property Name As String = ""
        Public Property Value As Object
    End Class

    Public Class ReportDataSourceCollection
        Inherits ObjectModel.Collection(Of ReportDataSource)
    End Class

    Public Class LocalReport
        Public Property ReportPath As String = ""
        Public Property ReportEmbeddedResource As String = ""
        Public Property EnableExternalImages As Boolean
        Public ReadOnly Property DataSources As New ReportDataSourceCollection
    End Class

    Public Class ServerReport
        Public Property BearerToken As String
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public Event PrintingBegin As ReportPrintEventHandler

        Public Property ProcessingMode As ProcessingMode
        Public ReadOnly Property LocalReport As New LocalReport
        Public ReadOnly Property ServerReport As New ServerReport
        Public Property PrinterSettings As New PrinterSettings
        Public Property ZoomMode As ZoomMode = ZoomMode.Percent
        Public Property DocumentMapWidth As Integer

        Private ReadOnly _bar As New ToolStrip
        Private ReadOnly _printButton As New ToolStripButton("Print")
        Private ReadOnly _reportLabel As New ToolStripLabel
        Private ReadOnly _statusLabel As New ToolStripLabel
        Private ReadOnly _tabs As New TabControl
        Private _pageSettings As PageSettings
        Private _displayMode As DisplayMode = DisplayMode.Normal '====== kept; the tables have one layout
        Private _lines As List(Of String)
        Private _nextLine As Integer

        Public Sub New()
            _tabs.Dock = DockStyle.Fill
            _bar.Dock = DockStyle.Top
            _bar.Items.Add(_printButton)
            _bar.Items.Add(_reportLabel)
            _bar.Items.Add(_statusLabel)
            Controls.Add(_tabs)
            Controls.Add(_bar)
            AddHandler _printButton.Click, AddressOf PrintButton_Click
        End Sub

        Public Sub SetPageSettings(pageSettings As PageSettings)
            _pageSettings = pageSettings
        End Sub

        Public Sub SetDisplayMode(mode As DisplayMode)
            _displayMode = mode
        End Sub

        ''' <summary>Shows every data source of the local report as a read-only table.</summary>
        Public Sub RefreshReport()
            _reportLabel.Text = If(LocalReport.ReportPath <> "", LocalReport.ReportPath, LocalReport.ReportEmbeddedResource)
            _tabs.TabPages.Clear()
            For Each source As ReportDataSource In LocalReport.DataSources
                Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
                grid.DataSource = source.Value
                Dim page As New TabPage(source.Name)
                page.Controls.Add(grid)
                _tabs.TabPages.Add(page)
            Next
        End Sub

        Private Sub PrintButton_Click(sender As Object, e As EventArgs)
            Try
                _statusLabel.Text = ""
                Dim args As New ReportPrintEventArgs
                RaiseEvent PrintingBegin(Me, args)
                If args.Cancel Then Return
                Using document As New PrintDocument
                    document.PrinterSettings = PrinterSettings
                    If _pageSettings IsNot Nothing Then document.DefaultPageSettings = _pageSettings
                    document.DocumentName = _reportLabel.Text
                    _lines = ReportLines()
                    _nextLine = 0
                    AddHandler document.PrintPage, AddressOf Document_PrintPage
                    document.Print()
                End Using
            Catch ex As Exception
                ' Shown on the viewer's bar (as the viewer shows its errors), not in a modal box.
                _statusLabel.Text = ex.Message
            End Try
        End Sub

        ''' <summary>The report as text: each data source's name, its column names, then one line a row.</summary>
        Private Function ReportLines() As List(Of String)
            Dim lines As New List(Of String)
            For Each source As ReportDataSource In LocalReport.DataSources
                Dim rows As IList = ListBindingHelper.GetList(source.Value)
                If rows Is Nothing Then Continue For
                Dim columns As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(source.Value)
                lines.Add(source.Name)
                lines.Add(String.Join(" | ", columns.Cast(Of PropertyDescriptor).Select(Function(c) c.Name)))
                For Each row As Object In rows
                    lines.Add(String.Join(" | ", columns.Cast(Of PropertyDescriptor).Select(Function(c) Convert.ToString(c.GetValue(row)))))
                Next
                lines.Add("")
            Next
            Return lines
        End Function

        Private Sub Document_PrintPage(sender As Object, e As PrintPageEventArgs)
            Dim y As Single = e.MarginBounds.Top
            Dim lineHeight As Single = Font.GetHeight(e.Graphics)
            While _nextLine < _lines.Count AndAlso y + lineHeight <= e.MarginBounds.Bottom
                e.Graphics.DrawString(_lines(_nextLine), Font, Brushes.Black, e.MarginBounds.Left, y)
                y += lineHeight
                _nextLine += 1
            End While
            e.HasMorePages = _nextLine < _lines.Count
        End Sub
    End Class

End Namespace
