''' <summary>
''' Lets the user pick a property category and shows that category's grid in Panel3, then prints a
''' report for whichever category was picked last. Each category button clears Buldq, builds a
''' marker string in Multqa through GetText, swaps a new grid control into the panel and records a
''' numeric code in ParamsSender. BPrnt_Click reads that code to choose the report name and dataset
''' table passed to Report. RefType, set on Load from the title text, is appended to every GetText
''' result, so Load must run before any category button is clicked.
''' </summary>
Public Class AqarOfer
    Public Sub New()
        InitializeComponent()
    End Sub
#Region "Functions"
    ''' <summary>
    ''' Replaces the panel's content rather than stacking controls: only child index 0 is removed
    ''' and disposed before the new control is added. So the panel keeps a single grid as long as it
    ''' never holds more than one child. Errors are shown in a right-aligned message box captioned
    ''' with MainAqar's title, not rethrown.
    ''' </summary>
    Private Sub OpenFrmInPanel(ByVal Frm As UserControl)
        Try
            Frm.Dock = DockStyle.Fill
            If Panel3.Controls.Count >= 1 Then
                Dim OldCtl As Control = Panel3.Controls(0)
                Panel3.Controls.RemoveAt(0)
                ' The old control is disposed after it leaves the collection, so its resources are
                ' released and it cannot be reused.
                OldCtl.Dispose()
            End If
            Panel3.Controls.Add(Frm)

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight,
                   MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Holds the status word picked on Load, or Nothing if the title matched none of the three;
    ''' Nothing concatenates as an empty string.
    ''' </summary>
    Dim RefType As String
    ''' <summary>
    ''' These values are shared between the button handlers and the print code; ParamsSender stays
    ''' Nothing until a category button is clicked.
    ''' </summary>
    Dim Multqa, Buldq, ParamsSender, itsql As String
    ''' <summary>
    ''' Builds a marker string by joining fixed field names with the label Btn repeated between
    ''' them, then adds itsql and RefType near the end. A label that matches no case leaves T as "",
    ''' so the result is empty.
    ''' </summary>
    Private Function GetText(Btn As String) As String
        Try
            Dim T As String = ""
            Select Case Btn
                ' These eight labels share one layout; the following cases swap in other field
                ' names for their kinds.
                Case "عمارة", "اراضى", "استراحات", "مراكز", "مزرعة", "مخازن ومستودعات", "فيلات", "ورش"
                    T = "Amer" & Btn & "AmerCount" & Btn & "CountAmerRnt" & Btn & "CountAmerOutRnt" & Btn & "Mtr" & Btn &
                        "AmerMtr" & itsql & "Amer_Kema" & Btn & "Amer_Mtrc" & RefType
                Case "شقة", "روم"
                    T = "Amer" & Btn & "ShaqaqORoom" & Btn & "Shaq_Kema" & Btn & "Shaq_RentM" & Btn & "Shaq_RentQ" & Btn &
                        "Shaq_RentY" & Btn & "Mtr" & Btn & "AmerMtr" & itsql & "Amer_Kema" & Btn & "Amer_Mtrc" & RefType
                Case "محلات"
                    T = "Amer" & Btn & "ShaqaqORoom" & Btn & "CountMahalRnt" & Btn & "Shaq_RentM" & Btn & "Shaq_RentQ" & Btn &
                        "Shaq_RentY" & Btn & "Mtr" & Btn & "AmerMtr" & itsql & "Amer_Kema" & Btn & "Amer_Mtrc" & RefType
                ' The label here is "مرازع", and RB_Mard_Click passes exactly this spelling.
                Case "مرازع"
                    T = "Amer" & Btn & "CountMard" & Btn & "Mard_Kema" & Btn & "Mard_RentM" & Btn & "Mard_RentQ" & Btn &
                        "Mard_RentY" & Btn & "Mtr" & Btn & "AmerMtr" & itsql & "Amer_Kema" & Btn & "Amer_Mtrc" & RefType
            End Select
            GetText = T
        Catch
            GetText = ""
        End Try
    End Function
#End Region
#Region "Form events"
#Region "Buttons"

    Private Sub RB_Amaer_Click(sender As Object, e As EventArgs) Handles RB_Amaer.Click
        Buldq = ""
        Multqa = GetText("عمارة")
        OpenFrmInPanel(New AmaerDGV)
        ' The code is set after the panel swap; OpenFrmInPanel catches its own errors, so the code
        ' is recorded even if the grid could not be shown.
        ParamsSender = "1"
    End Sub

    Private Sub RB_Shaqa_Click(sender As Object, e As EventArgs) Handles RB_Shaqa.Click
        Buldq = ""
        Multqa = GetText("شقة")
        OpenFrmInPanel(New ShaqaqeDGV)
        ParamsSender = "2"
    End Sub

    Private Sub RB_Vilge_Click(sender As Object, e As EventArgs) Handles RB_Vilge.Click
        Buldq = ""
        Multqa = GetText("فيلات")
        OpenFrmInPanel(New VailgeDGV)
        ParamsSender = "3"
    End Sub

    Private Sub RB_Estrha_Click(sender As Object, e As EventArgs) Handles RB_Estrha.Click
        Buldq = ""
        Multqa = GetText("استراحات")
        OpenFrmInPanel(New EstrhaDGV)
        ParamsSender = "4"
    End Sub

    Private Sub RB_Mzra_Click(sender As Object, e As EventArgs) Handles RB_Mzra.Click
        Buldq = ""
        Multqa = GetText("مزرعة")
        OpenFrmInPanel(New MathraDGV)
        ParamsSender = "5"
    End Sub

    Private Sub RB_Arady_Click(sender As Object, e As EventArgs) Handles RB_Arady.Click
        Buldq = ""
        Multqa = GetText("اراضى")
        OpenFrmInPanel(New AradyDGV)
        ParamsSender = "6"
    End Sub

    Private Sub RB_Warsh_Click(sender As Object, e As EventArgs) Handles RB_Warsh.Click
        Buldq = ""
        Multqa = GetText("ورش")
        OpenFrmInPanel(New WarshDGV)
        ParamsSender = "7"
    End Sub

    Private Sub RB_Mstodat_Click(sender As Object, e As EventArgs) Handles RB_Mstodat.Click
        Buldq = ""
        Multqa = GetText("مخازن ومستودعات")
        OpenFrmInPanel(New MostodatDGV)
        ParamsSender = "8"
    End Sub

    Private Sub RB_Mrakez_Click(sender As Object, e As EventArgs) Handles RB_Mrakez.Click
        Buldq = ""
        Multqa = GetText("مراكز")
        OpenFrmInPanel(New MrakezDGV)
        ParamsSender = "9"
    End Sub

    Private Sub RB_Mard_Click(sender As Object, e As EventArgs) Handles RB_Mard.Click
        Buldq = ""
        ' The code "10" set below makes BPrnt_Click pass "مرادفات" as ReportName but "مرازع" as
        ' the title.
        Multqa = GetText("مرازع")
        OpenFrmInPanel(New MardDGV)
        ParamsSender = "10"
    End Sub

    Private Sub RB_Mahl_Click(sender As Object, e As EventArgs) Handles RB_Mahl.Click
        Buldq = ""
        Multqa = GetText("محلات")
        OpenFrmInPanel(New MahalDGV)
        ParamsSender = "11"
    End Sub

    Private Sub RB_Rom_Click(sender As Object, e As EventArgs) Handles RB_Rom.Click
        Buldq = ""
        Multqa = GetText("روم")
        OpenFrmInPanel(New RoomDGV)
        ParamsSender = "12"
    End Sub

    ''' <summary>
    ''' The checks run in order, so a title containing more than one status word takes the first
    ''' match; with no match, Panel2 keeps its color and RefType stays unset.
    ''' </summary>
    Private Sub AqarOfer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FrmTitl.Text = FormTitle
        If FrmTitl.Text.Contains("معلق") Then
            Panel2.BackColor = Color.Silver
            RefType = "معلق"
        ElseIf FrmTitl.Text.Contains("معروض") Then
            Panel2.BackColor = Color.Lime
            RefType = "معروض"
        ElseIf FrmTitl.Text.Contains("مباع") Then
            Panel2.BackColor = Color.Khaki
            RefType = "مباع"
        End If
    End Sub

#End Region

#End Region
#Region "Print"

    ''' <summary>
    ''' TitleNme plus the optional suffix aft form the report caption inside "تقرير (...)". The
    ''' command text is stored on FrmRepV.ReportTA before ShowReport is called, and the same text is
    ''' also passed to ShowReport along with dt and Buldq.
    ''' </summary>
    Private Sub Report(ByVal ReportName As String, ByVal TitleNme As String, ByVal dt As DataTable, ByVal Optional aft As String = "")
        Try
            ' The title's "شاشة اضافة" is swapped for ReportName and single quotes are doubled
            ' before going into the Like literal. datein is matched to today's date formatted with
            ' DateFmt.
            FrmRepV.ReportTA.SelectCommand.CommandText =
                "Select * from RptAqar WHERE ("" & Multqa & "" Like ""*"" +Multqa+""*"") and (datein=#" &
                Now.ToString(DateFmt) & "#) and (DateOut " &
                ToHijri(Now, DateFmt) & ") and (Mnt_ID Like '" & Replace(Replace(FormTitle, "شاشة اضافة", ReportName), "'", "''") & "')" &
                itsql

            ' The data source name given here is the literal "DAqar", and the report's table name
            ' comes from dt.TableName.
            ShowReport("تقرير (" & TitleNme & aft & ")", 0, dt.TableName,
                             """ & Multqa & """ & ReportName,
                             FrmRepV.ReportTA.SelectCommand.CommandText, dt, "DAqar", True, Buldq, Nothing)
        Catch ex As Exception
            ' Any failure while building the query or showing the report is sent to
            ' ShowReportError instead of the form's message box.
            ShowReportError(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Maps the code left by the last category button to a ReportName, a title and the matching
    ''' AqareDS table. For example, after RB_Shaqa_Click sets "2", this calls Report("شقة", "شقة",
    ''' Shaqaqe table).
    ''' </summary>
    Private Sub BPrnt_Click(sender As Object, e As EventArgs) Handles BPrnt.Click
        Try
            If ParamsSender = "1" Then
                Report("عمارة", "عمارة", FrmRepV.AqareDS.Amaer, "")
            ElseIf ParamsSender = "2" Then
                Report("شقة", "شقة", FrmRepV.AqareDS.Shaqaqe, "")
            ElseIf ParamsSender = "12" Then
                Report("روم", "روم", FrmRepV.AqareDS.Room, "")
            ElseIf ParamsSender = "11" Then
                Report("محلات", "محلات", FrmRepV.AqareDS.Mahal, "")
            ElseIf ParamsSender = "9" Then
                Report("مراكز", "مراكز", FrmRepV.AqareDS.Mrakez, "")
            ElseIf ParamsSender = "10" Then
                Report("مرادفات", "مرازع", FrmRepV.AqareDS.Mard, "")
            ElseIf ParamsSender = "3" Then
                Report("فيلات", "فيلات", FrmRepV.AqareDS.Vailge, "")
            ElseIf ParamsSender = "4" Then
                Report("استراحات", "استراحات", FrmRepV.AqareDS.Estrha, "")
            ElseIf ParamsSender = "5" Then
                Report("مزرعة", "مزرعة", FrmRepV.AqareDS.Mathra, "")
            ElseIf ParamsSender = "6" Then
                Report("اراضى", "اراضى", FrmRepV.AqareDS.Arady, "")
            ElseIf ParamsSender = "7" Then
                Report("ورش", "ورش", FrmRepV.AqareDS.Warsh, "")
            ElseIf ParamsSender = "8" Then
                Report("مخازن ومستودعات", "مخازن ومستودعات", FrmRepV.AqareDS.Mostodat, "")
            Else
                ' Reached when no category button has been clicked yet, because ParamsSender is
                ' still Nothing.
                Beep()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

#End Region
End Class
