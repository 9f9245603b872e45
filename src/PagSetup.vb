' Shows a page-setup dialog whose settings are kept per printer type, using PrintrTyp as the
' AppIni section. When the form is shown, it loads the saved margins, orientation, paper choice
' and copy count. It then builds PageSettings for the printer named in PrntNam_setup and runs Fun
' inside a WaitForm to list that printer's paper sources and sizes. The lists are bound to the
' combo boxes afterwards, and OK or Cancel only sets DialogResult.
Imports System.Drawing.Printing

Public Class PagSetup
    Public PrintrTyp As String = ""
    Public PrntNam_setup As String = ""
    ''' <summary>
    ''' Created in the Shown handler before Fun runs, because Fun reads its PrinterSettings.
    ''' </summary>
    Dim Page_Sets As Printing.PageSettings
    ''' <summary>
    ''' Both lists stay Nothing until Fun replaces them, so they are read only after the WaitForm
    ''' call.
    ''' </summary>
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
        FormMethodName = methodName
        FormSize = size
        FormLocation = location
        FormStartPos = formStartPosition
    End Sub
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Restores fixed defaults: horizontal, top and bottom 12.7, right 5, left 15, default paper
    ''' size and one copy. It does not change the combo boxes or close the dialog.
    ''' </summary>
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
            ' The printer name chosen here decides which paper sources and sizes Fun lists.
            Page_Sets.PrinterSettings.PrinterName = PrntNam_setup

            ' The saved text is converted to Decimal. A value outside the control's range throws,
            ' and the Catch then skips the rest of the loading. The keys are those the caller
            ' writes back after OK.
            TopND.Value = AppIni.GetString(PrintrTyp, "Top", 0)
            LeftND.Value = AppIni.GetString(PrintrTyp, "Left", 0)
            ReghtND.Value = AppIni.GetString(PrintrTyp, "Right", 0)
            ButonND.Value = AppIni.GetString(PrintrTyp, "Button", 0)
            ' Only a stored 0 selects vertical; any other value, such as 2, selects horizontal.
            If AppIni.GetInteger(PrintrTyp, "Center", 0) = 0 Then
                VirtclPag.Checked = True
            Else
                HrozintlPag.Checked = True
            End If
            ' The integer becomes a Boolean, so any nonzero value checks the box.
            PaperSizDeflt.Checked = AppIni.GetInteger(PrintrTyp, "Default", 0)
            CopyAddND.Value = AppIni.GetInteger(PrintrTyp, "Copy", 1)

            Using loadingForm As New WaitForm(New Action(AddressOf Fun))
                loadingForm.ShowDialog(Me)
            End Using
            ' An empty list disables the combo box instead of binding it.
            If msizLst.Count >= 1 Then
                PaperSizCB.DataSource = msizLst
                PaperSizCB.DisplayMember = "PaperName"
                PaperSizCB.ValueMember = "RawKind"

                PaperSizCB.Enabled = True
                ' The saved value is matched against each PaperSize's RawKind, and 1 is used when
                ' the key is missing.
                PaperSizCB.SelectedValue = AppIni.GetInteger(PrintrTyp, "PagSiz", 1)
            Else
                PaperSizCB.Enabled = False
            End If
            If mapTaypsLst.Count >= 1 Then
                PaperSourc.DataSource = mapTaypsLst
                PaperSourc.DisplayMember = "SourceName"
                PaperSourc.ValueMember = "RawKind"
                PaperSourc.Enabled = True
                PaperSourc.SelectedValue = AppIni.GetInteger(PrintrTyp, "PagSorc", 1)
            Else
                PaperSourc.Enabled = False

            End If

            ' The final title is set only if every earlier step succeeded; after an exception, the
            ' title set at the start remains.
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
