Imports System.Data.OleDb
Imports System.Management

Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms


Partial Public Class Mrakez
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' AqarQry runs every check and statement in BSav_Click and the contract re-read in
    ''' AqdEgar_Click.
    ''' </summary>
    Private ReadOnly AqarQry As New ClssQyery

    ''' <summary>
    ''' BSav_Click runs the number check only when AqarNoTx differs from pfjINFuvjGw.
    ''' </summary>
    Private pfjINFuvjGw As String

    Private DmlSql As String
    Private DmlResult As String
    ''' <summary>
    ''' When FOkINyIFZ7s differs from the current name and is longer than two characters, BSav_Click
    ''' appends five statements pairing it with the new name.
    ''' </summary>
    Private FOkINyIFZ7s As String

    ''' <summary>
    ''' Each single quote is doubled so the value fits inside a quoted SQL literal: O'Neil becomes
    ''' O''Neil. Nothing is returned as Nothing.
    ''' </summary>
    Private Shared Function SqlText(value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Saving first copies the picker into DatTx. It then rejects a blank number, a zero owner ID
    ''' or a name under four characters, and checks a changed number. A new unit is inserted and its
    ''' ID read back, then one combined statement runs. Each early return keeps edit mode. Only a
    ''' success reply switches to browse mode and commits the binding source.
    ''' </summary>
    Private Sub BSav_Click(e As Object, n As EventArgs) Handles BSav.Click
        Dim AqarID As String = ""

        Try

            DmlResult = AppStrings.Lookup(130146)
            ' An unchecked picker saves an empty date, not the picker's current value.
            If DatDP.Checked = True Then
                DatTx.Text = DatDP.Value.ToString(DateFmt)
            Else
                DatTx.Text = ""
            End If

            If Trim(AqarNoTx.Text).Length < 1 Then
                ShowMessage(AppStrings.Lookup(184020), False, False, My.Resources.MsgInfo, Color.Blue)
                AqarNoTx.Focus()
                Return
            End If
            If ToInt(MalkIDTx.Text, 0) = 0 Then
                ShowMessage(AppStrings.Lookup(184064), False, False, My.Resources.MsgInfo, Color.Blue)
                ' A missing owner opens the owner lookup as well as warning.
                MalkBros.PerformClick()
                Return
            End If

            If AqarNamATx.Text.Length < 4 Then
                ShowMessage(AppStrings.Lookup(184110), False, False, My.Resources.MsgInfo, Color.Blue)
                AqarNamATx.Focus()
                Return
            End If


            If AqarNoTx.Text <> pfjINFuvjGw Then
                ' Any result of one or more from IntFn for this number and branch stops the save.
                If AqarQry.IntFn(AppStrings.Lookup(253156) & SqlText(AqarNoTx.Text) & AppStrings.Lookup(169704) & BranchId, False) >= 1 Then
                    ShowMessage(AppStrings.Lookup(184250), False, False, My.Resources.MsgInfo, Color.Blue)
                    Return
                End If
            End If


            ' AqarID keeps the ID from before any insert, so the check below can still tell a new
            ' unit after AqarIDTx is filled.
            AqarID = AqarIDTx.Text

            ' A blank ID gives 0 through ToInt, which marks a new unit. Its branch, owner and
            ' number are inserted first, and the new ID is read back by branch and number for the
            ' statement below.
            If ToInt(AqarIDTx.Text, 0) < 1 Then
                DmlResult = AqarQry.RunDml(AppStrings.Lookup(253254) & ToInt(BranchId, 0) & AppStrings.Lookup(130114) & ToInt(MalkIDTx.Text, 0) & AppStrings.Lookup(130120) & SqlText(AqarNoTx.Text) & AppStrings.Lookup(130138), False)
                If DmlResult <> AppStrings.Lookup(130146) Then
                    Return
                End If
                AqarIDTx.Text = AqarQry.IntFn(AppStrings.Lookup(253368) & BranchId & AppStrings.Lookup(184518) & SqlText(AqarNoTx.Text) & AppStrings.Lookup(133862), False)
            End If


            ' Every field is written, ending with AqarIDTx. Text goes through SqlText. Numbers go
            ' through ToInt or ToDbl, so blank becomes 0. Check boxes go through BoolToInt, and
            ' DatTx is sent both through FormatDate and as raw text.
            DmlSql = AppStrings.Lookup(253466) & ToInt(MalkIDTx.Text, 0) & AppStrings.Lookup(134510) & ToInt(BranchId, 0) & AppStrings.Lookup(134540) & ToInt(DataModule.LoginUserNo, 0) & AppStrings.Lookup(184604) & SqlText(AqarNoTx.Text) & AppStrings.Lookup(150524) & SqlText(AqarNamATx.Text) & AppStrings.Lookup(184632) & SqlText(SakNoTx.Text) & AppStrings.Lookup(150638) & FormatDate(DatTx.Text, AppStrings.Lookup(142192)) & AppStrings.Lookup(150660) & SqlText(DatTx.Text) & AppStrings.Lookup(184660) & SqlText(AqarStatCB.Text) & AppStrings.Lookup(184728) & SqlText(WaghhCB.Text) & AppStrings.Lookup(184756) & ToDbl(SomPricTx.Text) & AppStrings.Lookup(184786) & ToDbl(EgarPricTx.Text) & AppStrings.Lookup(184818) & ToDbl(VatTaxTx.Text) & AppStrings.Lookup(184842) & ToDbl(ShmalTolTx.Text) & AppStrings.Lookup(180010) & ToDbl(GnobTolTx.Text) & AppStrings.Lookup(180038) & ToDbl(ShrqTolTx.Text) & AppStrings.Lookup(180066) & ToDbl(GrbTolTx.Text) & AppStrings.Lookup(180092) & ToDbl(MesahTx.Text) & AppStrings.Lookup(253524) & SqlText(NotsTx.Text) & AppStrings.Lookup(170364) & SqlText(AdresATx.Text) & AppStrings.Lookup(180154) & ToInt(CountryCb.SelectedValue, 0) & AppStrings.Lookup(180188) & ToInt(CityCb.SelectedValue, 0) & AppStrings.Lookup(253548) & SqlText(AqarAgeTx.Text) & AppStrings.Lookup(253578) & SqlText(LoctionTx.Text) & AppStrings.Lookup(253618) & SqlText(CarStopCB.Text) & AppStrings.Lookup(249780) & SqlText(TashtebTypCB.Text) & AppStrings.Lookup(253650) & BoolToInt(MasadCB.Checked) & AppStrings.Lookup(253676) & BoolToInt(TakeefCB.Checked) & AppStrings.Lookup(253702) & ToInt(MardAddTx.Text, 0) & AppStrings.Lookup(253730) & ToInt(MoolAddTx.Text, 0) & AppStrings.Lookup(253758) & ToInt(TawbkAddTx.Text, 0) & AppStrings.Lookup(253788) & SqlText(AqarGhrdTX.Text) & AppStrings.Lookup(250002) & SqlText(AqarIDTx.Text)
            If FOkINyIFZ7s <> AqarNamATx.Text And FOkINyIFZ7s.Length > 2 Then DmlSql &= AppStrings.Lookup(253820) & SqlText(FOkINyIFZ7s) & AppStrings.Lookup(146728) & SqlText(AqarNamATx.Text) & AppStrings.Lookup(253924) & SqlText(FOkINyIFZ7s) & AppStrings.Lookup(146728) & SqlText(AqarNamATx.Text) & AppStrings.Lookup(254040) & SqlText(FOkINyIFZ7s) & AppStrings.Lookup(146728) & SqlText(AqarNamATx.Text) & AppStrings.Lookup(254156) & SqlText(FOkINyIFZ7s) & AppStrings.Lookup(146728) & SqlText(AqarNamATx.Text) & AppStrings.Lookup(254280) & SqlText(FOkINyIFZ7s) & AppStrings.Lookup(146728) & SqlText(AqarNamATx.Text) & AppStrings.Lookup(254398)
            ' For a new unit with a positive count in MardAddTx or MoolAddTx, the user is asked
            ' first, with AqarID reused as the message text. On OK, one statement per item is
            ' appended, numbered from 1. Counts 2 and 3 give items 1–2 with the first label and
            ' 3–5 with the second.
            If ToInt(AqarID, 0) < 1 And (ToInt(MardAddTx.Value, 0) > 0 Or ToInt(MoolAddTx.Value, 0) > 0) Then
                AqarID = AppStrings.Lookup(254408)
                If ToInt(MardAddTx.Value, 0) > 0 Then AqarID &= AppStrings.Lookup(254540) & ToInt(MardAddTx.Value, 0) & AppStrings.Lookup(254558)
                If ToInt(MoolAddTx.Value, 0) > 0 Then AqarID &= AppStrings.Lookup(254540) & ToInt(MoolAddTx.Value, 0) & AppStrings.Lookup(254574)
                ShowMessage(AqarID, False, True, My.Resources.MsgInfo, Color.Blue)
                If My.Forms.DialogMsg.DialogResult = Windows.Forms.DialogResult.OK Then
                    Dim TashtebNo As String = ""
                    For i = 1 To ToInt(MardAddTx.Value, 0) + ToInt(MoolAddTx.Value, 0)
                        If i <= ToInt(MardAddTx.Value, 0) Then
                            TashtebNo = AppStrings.Lookup(254590)
                        Else
                            TashtebNo = AppStrings.Lookup(254602)
                        End If
                        DmlSql &= AppStrings.Lookup(254614) & ToInt(AqarIDTx.Text, 0) & AppStrings.Lookup(146710) & ToInt(BranchId, 0) & AppStrings.Lookup(146710) & ToInt(DataModule.LoginUserNo, 0) & AppStrings.Lookup(146718) & i & AppStrings.Lookup(146728) & TashtebNo & AppStrings.Lookup(146728) & SqlText(AqarStatCB.Text) & AppStrings.Lookup(146728) & SqlText(WaghhCB.Text) & AppStrings.Lookup(146728) & SqlText(TashtebTypCB.Text) & AppStrings.Lookup(146740) & BoolToInt(TakeefCB.Checked) & AppStrings.Lookup(254996)
                    Next
                End If
            End If

            ' Everything built above runs in one RunDml call. On failure the reply is shown and
            ' the form stays in edit mode.
            DmlResult = AqarQry.RunDml(DmlSql, False)
            If DmlResult = AppStrings.Lookup(130146) Then
                GobtnsEgr(True, False)
                MrakezBindingSource.EndEdit()

            Else
                MsgBox(DmlResult, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)

            End If
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)

        End Try

    End Sub
    Private Sub BFind_Click(e As Object, n As EventArgs) Handles BFind.Click
        Dim position As Integer

        Try
            ' Searching works only while BFind shows one particular caption. On OK, the browse
            ' form's selected ID is found in one column and becomes the current row.
            If BFind.Text = AppStrings.Lookup(147018) Then
                ShowBrowse(AppStrings.Lookup(255062) & BranchId, AppStrings.Lookup(185876), AppStrings.Lookup(154266))
                If My.Forms.CustBros.DialogResult = Windows.Forms.DialogResult.OK Then

                    position = MrakezBindingSource.Find(AppStrings.Lookup(4758), SelectedCustId)
                    MrakezBindingSource.Position = position
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)

        End Try


    End Sub

    ''' <summary>
    ''' Each row change reformats the four amounts to two decimals and reapplies SetAqdStat from
    ''' MoagrahCB, so navigation matches what the browsing TextChanged handlers show.
    ''' </summary>
    Private Sub FormatAmounts(e As Object, n As EventArgs) Handles MrakezBindingSource.PositionChanged
        On Error Resume Next

        SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
        EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
        EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)

        If MoagrahCB.Checked Then
            SetAqdStat(True)
        Else
            SetAqdStat(False)
        End If
    End Sub
End Class
