' Collects search criteria in a modal dialog and hands them back to the caller through the form's
' controls. The criteria are an employee ID, an owner ID, a property ID with its type, a number, a
' counterpart value and an optional date range. Lookup buttons open the shared CustBros browser
' through ShowBrowse and copy its SelectedCustId and BrosNam back into this form. OK validates the
' input and closes with DialogResult.OK, so callers read the controls after ShowDialog returns.
' Load resets every field and fills the KhadmaDS service list, and Shown sizes the window to fit
' the optional panels.
Imports System.Data.OleDb
Public Class SndSerch
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click

        Try
            ' When EsharPanl or KhdmaPanl is visible, the empty-criteria check is skipped, so OK
            ' can succeed with every text box blank.
            If EsharPanl.Visible = True Or KhdmaPanl.Visible = True Then
            Else
                ' The check passes if any single criterion is filled or the date filter is on.
                ' VB's And evaluates every operand here, but none has side effects.
                If AmelIDTx.Text = "" And MalkIDTx.Text = "" And AqarIDTx.Text = "" And NoMenTx.Text = "" And DatCB.Checked = False And MoqablTX.Text = "" Then
                    MsgBox("من فضلك أدخل المراد بحثه.", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
                    Exit Sub
                End If
            End If
            ' The date order is checked only when the date filter is on. Equal start and end dates
            ' pass, because only a strictly later start is rejected.
            If DatCB.Checked = True Then
                If DatMen.Value > DatTo.Value Then
                    ShowMessage("بترتيب التورايخ ! " & Chr(10) & "وضح تاريخ البداية يختلف عن تاريخ النهاية.", False, False, My.Resources.Warning, Color.Blue)
                    Exit Sub
                End If
            End If
            ' Setting DialogResult is the signal the caller acts on, and the criteria stay
            ' readable in the controls after Close.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub Amel_Botn_Click(sender As Object, e As EventArgs) Handles Amel_Botn.Click
        Try
            ' The picked ID comes back through SelectedCustId and CustBros. A cancelled browse leaves the
            ' previous selection in place.
            ShowBrowse("ElemSearch" & WorkYear, "", "BtnSearchAmel")
            If CustBros.DialogResult = System.Windows.Forms.DialogResult.OK Then
                AmelIDTx.Text = SelectedCustId
                AmelNamATx.Text = CustBros.BrosNam.Text
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Works like the employee lookup but uses the BtnSearchMalk key, and fills the owner fields
    ''' instead.
    ''' </summary>
    Private Sub Malk_Botn_Click(sender As Object, e As EventArgs) Handles Malk_Botn.Click
        Try
            ShowBrowse("ElemSearch" & WorkYear, "", "BtnSearchMalk")
            If CustBros.DialogResult = System.Windows.Forms.DialogResult.OK Then
                MalkIDTx.Text = SelectedCustId
                MalkNamATx.Text = CustBros.BrosNam.Text
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Shared by every property-type button. The prompt text built from QweryNam and WorkYear goes
    ''' to ShowBrowse together with Hdr and IconType. The [GetType] value is stored in TypTx only
    ''' when the browse returns OK, so a cancel keeps the previous property and type.
    ''' </summary>
    Private Sub GetAqarData(ByVal QweryNam As String, ByVal [GetType] As String, ByVal Hdr As String, ByVal IconType As String)
        Try
            Dim teqrer As String
            teqrer = "اﻷقار :  " & QweryNam & Chr(10) & "رقم : " & WorkYear
            ShowBrowse(teqrer, Hdr, IconType)
            If CustBros.DialogResult = System.Windows.Forms.DialogResult.OK Then
                AqarIDTx.Text = SelectedCustId
                AqarNamATx.Text = CustBros.BrosNam.Text
                ' Some callers pass numbers for [GetType]. VB converts them to their text form
                ' when they are passed, so TypTx always holds a string.
                TypTx.Text = [GetType]
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub Amar_Click(sender As Object, e As EventArgs) Handles Amar.Click
        GetAqarData("عمار", 2516, "BtnSearchAmarAqar", "AmarDesign.png")
    End Sub
    Private Sub Shaqaq_Click(sender As Object, e As EventArgs) Handles Shaqaq.Click
        GetAqarData("شقق", 2914, "BtnSearchShaqqAqar", "ShouqqDesign.png")
    End Sub
    Private Sub Grf_Click(sender As Object, e As EventArgs) Handles Grf.Click
        GetAqarData("غرف", 2880, "BtnSearchGrfAqar", "grfDesign.png")
    End Sub
    Private Sub Mahal_Click(sender As Object, e As EventArgs) Handles Mahal.Click
        GetAqarData("محلات", "Mahal", "BtnSearchMhlAqar", "mhlatDesign.png")
    End Sub
    Private Sub Mrakez_Click(sender As Object, e As EventArgs) Handles Mrakez.Click
        Try
            GetAqarData("المركز", "Mrakez", "BtnSearchMrakez", "MrkzDesign.png")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub MardLst_Click(sender As Object, e As EventArgs) Handles MardLst.Click
        GetAqarData("المرضية", 2718, "BtnSearchMrdy", "MrdyDesign.png")
    End Sub
    Private Sub VillLst_Click(sender As Object, e As EventArgs) Handles VillLst.Click
        GetAqarData("قرية/ شياخة", 3018, "BtnSearchVill", "villageDesign.png")
    End Sub
    Private Sub EstrahaLst_Click(sender As Object, e As EventArgs) Handles EstrahaLst.Click
        GetAqarData("استراحة", 2674, "BtnSearchStrha", "estrahaDesign.png")
    End Sub
    Private Sub MazraLst_Click(sender As Object, e As EventArgs) Handles MazraLst.Click
        GetAqarData("مزرعة", 2730, "BtnSearchMzr3", "AmarDesign.png")
    End Sub
    Private Sub AradyLst_Click(sender As Object, e As EventArgs) Handles AradyLst.Click
        GetAqarData("أرض", 272, "BtnSearcharD", "staticArdDesign.png")
    End Sub
    Private Sub WrshLst_Click(sender As Object, e As EventArgs) Handles WrshLst.Click
        GetAqarData("ورشة", 3034, "BtnSearchWrsh", "WrshDesign.png")
    End Sub
    Private Sub MostodaLst_Click(sender As Object, e As EventArgs) Handles MostodaLst.Click
        GetAqarData("مستند", 2788, "BtnSearchMstd", "MstnDoqDesign.png")
    End Sub

    ''' <summary>
    ''' Runs before the form is shown. It clears every criterion so that no value from an earlier
    ''' use of the form carries over, and it defaults EsharTypCb to إيجار.
    ''' </summary>
    Private Sub ServicInsert_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            CMmore.Renderer = New ToolStripProfessionalRenderer(New ControlDarkCls)
            AmelIDTx.Text = ""
            AmelNamATx.Text = ""
            MalkIDTx.Text = ""
            MalkNamATx.Text = ""
            AqarIDTx.Text = ""
            AqarNamATx.Text = ""
            TypTx.Text = ""
            NoMenTx.Text = ""
            EsharTypCb.Text = "إيجار"
            MoqablTX.Text = ""
            DatCB.Checked = False
            DatMen.Value = Today
            DatTo.Value = Today

            NoMenTx.Focus()
            ' Fill appends rows to the table, so the table is cleared first to keep the list from
            ' growing with each load.
            Me.KhadmaDS.Servc_Fil.Rows.Clear()
            ' The query runs on the shared Conn connection and is ordered by CaseType_Ser.
            Me.KhadmaTA.SelectCommand.Connection = Conn
            Me.KhadmaTA.SelectCommand.CommandText = "Select * From qCaseType Order by CaseType_Ser"
            Me.KhadmaTA.Fill(Me.KhadmaDS.Servc_Fil)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The date pickers are editable only while the filter is on. Load sets DatCB to False, which
    ''' keeps them in step with the checkbox from the start.
    ''' </summary>
    Private Sub DatCB_CheckedChanged(sender As Object, e As EventArgs) Handles DatCB.CheckedChanged

        If DatCB.Checked = True Then
            DatMen.Enabled = True
            DatTo.Enabled = True
        Else
            DatMen.Enabled = False
            DatTo.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' This handler is attached to the form's KeyPress, not to a single text box. It filters by
    ''' ActiveControl, so DigitsOnly applies only while NoMenTx or MoqablTX has focus.
    ''' </summary>
    Private Sub NoMenTx_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' If no control is active, ActiveControl is Nothing and reading its Name fails. On Error
        ' Resume Next skips that key instead of raising an error.
        On Error Resume Next
        Select Case Me.ActiveControl.Name
            Case NoMenTx.Name, MoqablTX.Name
                DigitsOnly(e, "")
        End Select
    End Sub

    ''' <summary>
    ''' Each visible optional panel adds 35 pixels to a base height of 270. For example, with only
    ''' NoPanel visible the height is 270 + 35 = 305, and with all three visible it is 375.
    ''' </summary>
    Private Sub SerchAsArkan_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            Dim EsharPanlHight, NoPanlHight, KhdmaPanlHight As Integer
            If EsharPanl.Visible = True Then EsharPanlHight = 35 Else EsharPanlHight = 0
            If NoPanel.Visible = True Then NoPanlHight = 35 Else NoPanlHight = 0
            If KhdmaPanl.Visible = True Then KhdmaPanlHight = 35 Else KhdmaPanlHight = 0

            Me.ClientSize = New Size(485, 270 + EsharPanlHight + NoPanlHight + KhdmaPanlHight)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The button is darkened while the CMmore menu is open, and the menu appears offset from the
    ''' button at 28, 24.
    ''' </summary>
    Private Sub Botn_Bros1_Click(sender As Object, e As EventArgs) Handles Botn_Bros1.Click
        Try
            Botn_Bros1.BackColor = SystemColors.ControlDarkDark
            CMmore.Show(Botn_Bros1, 28, 24)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the button color whenever the menu closes, whether an item was chosen or the menu
    ''' was dismissed.
    ''' </summary>
    Private Sub CMmore_Closed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripDropDownClosedEventArgs) Handles CMmore.Closed
        Botn_Bros1.BackColor = SystemColors.WindowText
    End Sub
End Class
