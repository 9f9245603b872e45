Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports ExcelDataReader
Imports System.Data.OleDb
Imports ZenmeRix.ClssQyery
Partial Public Class Motakhrat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' MainQry serves the worker lookups, ShowBrosRow and the voucher number in BPay. BnkQur1
    ''' serves only MkhassLst.
    ''' </summary>
    Private ReadOnly MainQry As New ClssQyery
    Private ReadOnly BnkQur1 As New ClssQyery

    ''' <summary>
    ''' Enter is swallowed and replaced by a Tab, so it moves focus instead of reaching the control.
    ''' The function keys click the toolbar buttons. The arrow keys navigate records, with Left
    ''' going to MovNxt and Right going to Movprv.
    ''' </summary>
    Private Sub M_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                e.SuppressKeyPress = True
                SendKeys.Send(vbTab)
            Case Keys.F2
                BNew.PerformClick()
            Case Keys.F3
                BEdt.PerformClick()
            Case Keys.F5
                BSav.PerformClick()
            Case Keys.F7
                BFind.PerformClick()
            Case Keys.F8
                BDelt.PerformClick()
            Case Keys.F11
                BPrnt.PerformClick()
            Case Keys.Escape
                BExt.PerformClick()
            Case Keys.Left
                MovNxt.PerformClick()
            Case Keys.Up
                MovLast.PerformClick()
            Case Keys.Right
                Movprv.PerformClick()
            Case Keys.Down
                MovFrst.PerformClick()
        End Select
    End Sub
    Private Sub M_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        On Error Resume Next
        ' Keys typed while one of the listed picker buttons has focus pass through DigitsOnly.
        Select Case Me.ActiveControl.Name
            Case MkhassLst.Name, MardLst.Name, WrshLst.Name, AradyLst.Name, MazraLst.Name, EstrahaLst.Name, VillLst.Name, MostodaLst.Name, Mahal.Name, Shaqaq.Name, Grf.Name, BrosAmel.Name, Amar.Name
                DigitsOnly(e)
        End Select
    End Sub
    Private Sub SheqDatDP_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SheqDatDP.ValueChanged
        ' The text copy uses DateFmt, and VbsBtn writes that text into the SQL.
        SheqDatTx.Text = SheqDatDP.Value.ToString(DateFmt)
    End Sub
    Private Sub MountTx_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles MountTx.Validated
        ' On leaving the box the amount is reformatted to two decimals, for example 1500 becomes
        ' 1,500.00 under a culture that groups thousands with commas.
        MountTx.Text = FormatNumber(ToDbl(MountTx.Text), 2)
    End Sub
    Private Sub NaqdyPanl_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NaqdyPanl.VisibleChanged
        ' The cheque panel lives inside the payment flow, so closing the payment panel always
        ' closes it too.
        If Me.NaqdyPanl.Visible = False Then
            SheqPanl.Visible = False
        End If
    End Sub
    Private Sub SheqPanl_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SheqPanl.VisibleChanged
        If SheqPanl.Visible = False Then
            ' Showing the cheque panel makes the client area 48 pixels taller (420 − 372). Hiding
            ' it restores the smaller height.
            Me.ClientSize = New Size(855, 372)
        Else
            Me.ClientSize = New Size(855, 420)
        End If
    End Sub
    Private Sub BankNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BankNew.Click
        Try
            Dim frm As New Bank
            frm.ShowDialog()
            ' The bank list is reloaded after the modal Bank form closes so that newly added banks
            ' appear. It is cleared first because Fill appends.
            Me.ZenmeRixDataSet.Bank.Rows.Clear()
            Me.OleDbDataAdapter2.Fill(Me.ZenmeRixDataSet.Bank)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub PayWayCB_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PayWayCB.TextChanged
        On Error Resume Next
        ' Cash hides the cheque panel. Any other method shows the panel, relabels its captions
        ' with the method's name and checks the date picker. The integers are converted to
        ' Boolean, so 0 is False and 1 is True.
        If PayWayCB.Text = "كاش" Then
            SheqPanl.Visible = 0
        Else
            SheqNoLb.Text = PayWayCB.Text & " رقم"
            Sheq_DatLb.Text = "تاريخ " & PayWayCB.Text & " "
            SheqPanl.Visible = 1
            SheqDatDP.Checked = 1
        End If
    End Sub
    Private Sub BrosAmel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BrosAmel.Click
        Try
            ' The button stays darkened while its menu is open. BrosDropDown_Closed restores
            ' HeaderColor.
            BrosAmel.BackColor = SystemColors.ControlDarkDark
            ContextMenuStrip1.Show(BrosAmel, 28, 24)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BrosDropDown_Closed(ByVal sender As Object, ByVal e As ToolStripDropDownClosedEventArgs) Handles ContextMenuStrip1.Closed
        BrosAmel.BackColor = HeaderColor
    End Sub
    Private Sub ShowBrosRow()
        On Error Resume Next
        ' Fields are filled only when the browse dialog returned OK and IntFn on the same
        ' procedure call gives 1. AqarIdMultiLb joins TypID and Prop_No with a trailing space, so
        ' TypID 3 and Prop_No 17 give "317 ".
        If CustBros.DialogResult = DialogResult.OK Then
            If MainQry.IntFn("EXEC CoOwner35_GetRowById " & SelectedCustId, False) = 1 Then
                MainQry.RunQuery("EXEC CoOwner35_GetRowById " & SelectedCustId, False)
                Dim rowX = MainQry.Tbl.Rows(0)
                AmelIDTx.Text = rowX("intgr").ToString
                AmelNoTX.Text = rowX("Cust_No").ToString
                AmelNamATX.Text = rowX("CusANam").ToString
                MalkIDTx.Text = rowX("BrosID").ToString
                MalkNoTX.Text = rowX("Bros_No").ToString
                MalkNamATX.Text = rowX("BrosANam").ToString
                AqarIDTx.Text = rowX("Prop_No").ToString
                AqarNoTX.Text = rowX("PrpNo").ToString
                AqarNamATX.Text = rowX("PrpBrosANam").ToString
                TypTx.Text = rowX("TypID").ToString
                AqarIdMultiLb.Text = rowX("TypID").ToString & rowX("Prop_No").ToString & " "
            End If
        End If
    End Sub

    Private Sub SearchLookup(ByVal fieldName As String, ByVal colName As String, ByVal tblName As String)
        Try
            ' The first browse lists rows whose fieldName equals WorkYear. After OK, a count above
            ' 1 opens a second browse using colName and tblName for display. Otherwise the IntFn
            ' result becomes SelectedCustId directly. ShowBrosRow re-checks CustBros.DialogResult,
            ' so the second browse must also end in OK.
            ShowBrowse("Select * From CoOwner35_GetRowById WHERE " & fieldName & "=" & WorkYear, "BrosID", "BrosNam")
            If CustBros.DialogResult = DialogResult.OK Then
                If (MainQry.IntFn("Select * From CoOwner35_GetRowById " & SelectedCustId & " WHERE " & fieldName & "=" & WorkYear, False)) > 1 Then
                    ShowMessage(MainQry.intgr & "====CustBros : " & CustBros.BrosNam.Text, False, False, My.Resources.MsgInfo, Color.Blue)
                    ShowBrowse("Select * From CoOwner35_GetRowById " & SelectedCustId & " WHERE " & fieldName & "=" & WorkYear, colName, tblName)
                    If CustBros.DialogResult = DialogResult.OK Then
                        If DialogMsg.DialogResult = DialogResult.OK Then
                            ShowBrosRow()
                        End If
                    End If
                Else
                    SelectedCustId = MainQry.IntFn("Select * From CoOwner35_GetRowById " & SelectedCustId & " WHERE " & fieldName & "=" & WorkYear, False)
                    ShowBrosRow()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub Amar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Amar.Click
        SearchLookup("Cust_No", "AmelNamA", "AmltbNo")
    End Sub

    Private Sub Shaqaq_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Shaqaq.Click
        SearchLookup("shaqaNo", "shaqaNam", "ShaqaTb")
    End Sub

    Private Sub Grf_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Grf.Click
        SearchLookup("grfNo", "grfNam", "GrfTb")
    End Sub

    Private Sub Mahal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Mahal.Click
        SearchLookup("MahalNo", "MahalNam", "MahalsTb")
    End Sub
    Private Sub VillLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VillLst.Click
        SearchLookup("VillNo", "VillNam", "VillTb")
    End Sub
    Private Sub EstrahaLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EstrahaLst.Click
        SearchLookup("EstrahaNo", "EstrahaNam", "EstrahaTb")
    End Sub
    Private Sub MazraLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MazraLst.Click
        SearchLookup("mazraaNo", "mazraaNam", "mazraaTb")
    End Sub
    Private Sub AradyLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AradyLst.Click
        SearchLookup("AradyNo", "AradyNam", "AradyTb")
    End Sub
    Private Sub WrshLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WrshLst.Click
        SearchLookup("WrshNo", "WrshNam", "WrshTb")
    End Sub
    Private Sub MostodaLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MostodaLst.Click
        SearchLookup("MostodaNo", "MostodaNam", "MostodaTb")
    End Sub
    Private Sub Mrakez_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Mrakez.Click
        SearchLookup("CityNo", "CityNam", "MrkzTb")
    End Sub
    Private Sub MardLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MardLst.Click
        SearchLookup("Cust_No", "AmelNamA", "AmltbNo")
    End Sub
    Private Sub BPay_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BPay.Click
        Try
            ' Entering payment mode shows NaqdyPanl and sets today's date. The next voucher number
            ' comes from the number embedded in the stored voucher text, incremented in place. For
            ' example, if ExtractNumber gives 41 from R-41, the box gets R-42.
            BtnChk(False, True)
            Dim RDorP As String = MainQry.TxtFn("Select * From PaySand Where  SandTyp " & "=" & WorkYear, False)
            Add_New.Text = "دفع"
            NaqdyPanl.Visible = True
            DatDP.Value = Today
            SandNoTx.Text = Replace(RDorP, ExtractNumber(RDorP), (ToInt(ExtractNumber(RDorP), 0) + 1))
        Catch ex As Exception
            MalkNoTX.Text = 1
        End Try
    End Sub
    Private Sub MkhassLst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MkhassLst.Click
        Try
            ' Picking directly sets only the worker fields. The owner and property fields are
            ' cleared, because this choice carries no property.
            ShowBrowse("Select * From Mkhass_No" & "=" & WorkYear, "BrosID", "BrosNam")
            If CustBros.DialogResult = DialogResult.OK Then
                BnkQur1.RunQuery("Select * From Mkhass_No" & "=" & SelectedCustId, False)
                Dim row = BnkQur1.Tbl.Rows(0)
                AmelIDTx.Text = SelectedCustId
                AmelNoTX.Text = row("Cust_No").ToString
                AmelNamATX.Text = row("CusANam").ToString
                MalkIDTx.Text = ""
                MalkNoTX.Text = ""
                MalkNamATX.Text = ""
                AqarIDTx.Text = ""
                AqarNoTX.Text = ""
                AqarNamATX.Text = ""

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub ShowRows(ByVal rowCount As Integer)
        Try
            ' The count goes to the Printing section under the same key that ConSum passes to
            ' PrintSelect, so it must be written before the reload. A count of 0 is what the All
            ' item passes.
            AppIni.WriteString("Printing", Siawi(2808), ToInt(CStr(rowCount), 0))
            ' WaitForm runs ConSum while its dialog is shown modally over this form. Afterwards
            ' the label shows the stored value, and the list moves to the last row.
            Using dialog As New WaitForm(AddressOf ConSum)
                dialog.ShowDialog(Me)
            End Using
            ViowRowLbl.Text = PrintValue(Siawi(2808))
            MotakhratBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub TSM1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM1.Click
        ShowRows(1)
    End Sub
    Private Sub TSM5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TSM5.Click
        ShowRows(5)
    End Sub
End Class
