Imports System.Drawing.Printing

Public Class PagSetup
    Public PrintrTyp As String = ""
    Public PrntNam_setup As String = ""
    Dim Page_Sets As Printing.PageSettings
    Dim mapTaypsLst As ArrayList
    Dim msizLst As ArrayList
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub
    Public Sub New(ByVal methodName As String, ByVal size As Size,
                   ByVal location As Point, ByVal formStartPosition As FormStartPosition)
        InitializeComponent()
        methodName_son = methodName
        Size_son = size
        location_son = location
        formStartPosition_son = formStartPosition
    End Sub
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub NO_But_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NO_But.Click
        HrozintlPag.Checked = True
        TopND.Value = 12.7
        ButonND.Value = 12.7
        ReghtND.Value = 5
        LeftND.Value = 15
        PaperSizDeflt.Checked = True
        CopyAddND.Value = 1.0
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub PagSetup_name_son_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        Try
            Me.Text = "جاري التهيئة......"
            Page_Sets = New Printing.PageSettings()
            ' The printer name is set before Fun runs so the paper sources and sizes listed belong
            ' to that printer.
            Page_Sets.PrinterSettings.PrinterName = PrntNam_setup

            ' The saved text is converted to Decimal. A value outside the control's range throws,
            ' and the Catch then skips the rest of the loading. Keys such as "RightND.Value"
            ' differ from the control names.
            TopND.Value = IniSettings.GetString(PrintrTyp, "TopND.Value", 0)
            LeftND.Value = IniSettings.GetString(PrintrTyp, "LeftND.Value", 0)
            ReghtND.Value = IniSettings.GetString(PrintrTyp, "RightND.Value", 0)
            ButonND.Value = IniSettings.GetString(PrintrTyp, "ButtonND.Value", 0)
            ' A stored 0, or a missing key, checks VirtclPag. Any other value checks HrozintlPag.
            If IniSettings.GetInteger(PrintrTyp, "VirtclPag.checked", 0) = 0 Then
                VirtclPag.Checked = True
            Else
                HrozintlPag.Checked = True
            End If
            PaperSizDeflt.Checked = IniSettings.GetInteger(PrintrTyp, "PaperSizDeflt", 0)
            ' CopyAddND only accepts 1 to 10.
            CopyAddND.Value = IniSettings.GetInteger(PrintrTyp, "CopyAddND.Value", 1)

            ' msizLst and mapTaypsLst are only created inside Fun, so the wait window must finish
            ' running it before the list checks below.
            Using loadingForm As New WaitForm(New Action(AddressOf Fun))
                loadingForm.ShowDialog(Me)
            End Using
            ' With no sizes the combo is disabled and keeps its designer items A3 to B5.
            If msizLst.Count >= 1 Then
                PaperSizCB.DataSource = msizLst
                PaperSizCB.DisplayMember = "[Text]"
                PaperSizCB.ValueMember = "[Text]"

                PaperSizCB.Enabled = True
                PaperSizCB.SelectedValue = IniSettings.GetInteger(PrintrTyp, "PaperSizCB.SelectedIndex", 1)
            Else
                PaperSizCB.Enabled = False
            End If
            If mapTaypsLst.Count >= 1 Then
                PaperSourc.DataSource = mapTaypsLst
                PaperSourc.DisplayMember = "[Text]"
                PaperSourc.ValueMember = "[Text]"
                PaperSourc.Enabled = True
                PaperSourc.SelectedValue = IniSettings.GetInteger(PrintrTyp, "PaperSourc.SelectedIndex", 1)
            Else
                PaperSourc.Enabled = False

            End If

            Me.Text = "اعدادات الصفحة"

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub Fun()
        mapTaypsLst = New ArrayList
        msizLst = New ArrayList
        Dim PaperSource As PaperSource
        Dim paperItems As PaperSize
        For dir As Integer = 0 To Page_Sets.PrinterSettings.PaperSources.Count - 1
            PaperSource = Page_Sets.PrinterSettings.PaperSources.Item(dir)
            mapTaypsLst.Add(PaperSource)
        Next dir
        For dir As Integer = 0 To Page_Sets.PrinterSettings.PaperSizes.Count - 1
            paperItems = Page_Sets.PrinterSettings.PaperSizes(dir)
            msizLst.Add(paperItems)
        Next dir
    End Sub

End Class
