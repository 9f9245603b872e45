' Deletes, prints and browses receipt records for the SandK form, which is bound to
' BindingSource1. Delete asks for confirmation and then sends one SQL batch through _Cls.RunDml:
' the receipt row, any linked repeat rows, and a log-event insert. Print fills report headers from
' the current fields and hands the composed text to ShowReport. The list buttons all go through
' BrosByTable. It chains the CustBros, DialogMsg and BrosMulti dialogs and reads each one's
' DialogResult after it closes. R2VNum carries a number from one browse to the next.
Imports System.Data.SqlClient
Imports QRCoder
Imports Microsoft.Reporting.WinForms
Imports System.Management
Imports Microsoft.VisualBasic.Compatibility

Partial Public Class SandK
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Query helper shared by every database call on this form. BrosByTable also reads its intgr
    ''' member after IntFn runs.
    ''' </summary>
    Private ReadOnly _Cls As New ClssQyery
    ''' <summary>
    ''' Scratch strings shared across handlers. Each handler reassigns them before use, so no value
    ''' carries over between clicks.
    ''' </summary>
    Dim Tsql, ResultI As String
    ''' <summary>
    ''' Kept between BrosByTable calls. Each call embeds the current value in its IntFn and
    ''' ShowBrowseMulti text, and the single-match branch overwrites it.
    ''' </summary>
    Private R2VNum As Integer

    ''' <summary>
    ''' Doubles every single quote so free text can sit inside a '...' SQL literal. For example,
    ''' O'Neil becomes O''Neil. Values are spliced into SQL text rather than passed as parameters,
    ''' so every text field must go through this.
    ''' </summary>
    Private Shared Function SqlTx(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    Private Sub BExt_Click(sender As Object, e As EventArgs) Handles BExt.Click
        Try
            ' The "Close" caption (Fun_Enable, edit mode) marks the edit state: the pending edit is
            ' dropped and the form closes only if no record is left to show.
            If BExt.Text = "Close" Then
                BindingSource1.CancelEdit()
                Fun_Enable(True, False)
                If BindingSource1.Count = 0 Then
                    Close()
                End If
            Else
                Close()
            End If
        Catch ex As Exception
            ' Errors are shown to the user and never rethrown, so the form stays open.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BDelt_Click(sender As Object, e As EventArgs) Handles BDelt.Click
        Try
            ResultI = FrmLang._LangStr._SavSucc
            Tsql = ""

            ShowMessage(FrmLang._LangStr._DelSandk & vbCr & String.Concat(FrmLang._LangStr._SandNo, ": ", SandNoTx.Text, ", ", FrmLang._LangStr._Nam, ": ", NamTx.Text), False, True, My.Resources.MsgError, System.Drawing.Color.Red)
            ' Nothing is deleted unless the confirmation dialog closes with OK.
            If DialogMsg.DialogResult = DialogResult.OK Then
                ' A non-numeric ID becomes 0 through ToInt's fallback, so the statement then
                ' matches ID 0.
                Tsql = String.Concat("DELETE FROM ", DBTbl._DBTbl.Settings_Sandk, " WHERE ", DBTbl._DBTbl.Settings_Sandk_ID, " = ", CStr(ToInt(SandIDTx.Text, 0)))
                ' Linked repeat IDs are removed only when the multi-ID text carries the marker
                ' string. The text is split on commas and the marker is stripped from each piece.
                ' For example, "<marker>12,<marker>15," yields deletes for 12 and 15, and the
                ' empty piece after the last comma is skipped.
                If DofatIDMultiTx.Text.Contains(FrmLang._LangStr._DosArabic) Then
                    Dim ttext As String = ""
                    Dim words As String() = DofatIDMultiTx.Text.Split(New Char() {","c})

                    For Each ttext In words
                        If ttext.Length > 0 Then
                            Tsql &= String.Concat("; DELETE FROM ", DBTbl._DBTbl.Settings_Sandk_repeat, " WHERE ", DBTbl._DBTbl.Settings_Sandk_ID, " = ", CStr(ToInt(Replace(ttext, FrmLang._LangStr._DosArabic, ""), 0)))
                        End If
                    Next
                End If

                ' The log row goes in the same batch as the deletes, so it is written only if the
                ' batch runs. Values map to the column list by position, and each free-text value
                ' passes through SqlTx.
                Tsql &= String.Concat(" ;INSERT INTO ", DBTbl._DBTbl.Settings_LogEvent, " (", DBTbl._DBTbl.Settings_LogEvent_User, ",", DBTbl._DBTbl.Settings_LogEvent_Doing, ",", DBTbl._DBTbl.Settings_LogEvent_ID,
                ",", DBTbl._DBTbl.Settings_LogEvent_Date, ",", DBTbl._DBTbl.Settings_LogEvent_Tip, ",", DBTbl._DBTbl.Settings_LogEvent_IDNam, ",",
                DBTbl._DBTbl.Settings_LogEvent_Name, ",", DBTbl._DBTbl.Settings_LogEvent_Moun, ",", DBTbl._DBTbl.Settings_LogEvent_SandNo, ",", DBTbl._DBTbl.Settings_LogEvent_SandDate, "," & DBTbl._DBTbl.Settings_LogEvent_SandInfo & ") VALUES(",
                CStr(WorkYear), ",", CStr(BranchId), ",", CStr(ToInt(SandIDTx.Text, 0)), ",'", CStr(Now), "','", SqlTx(Text), "','",
                SqlTx(AqarNamATX.Text), "','", SqlTx(NamTx.Text), "','", SqlTx(MountTx.Text), "','", SqlTx(SandNoTx.Text), "','", SqlTx(DatTx.Text), "','", SqlTx(MoqablTx.Text), "')")

                ' The success check is an exact match on the helper's "Record(s) Updated" reply.
                ' Any other reply, including an error text, is shown to the user and the grid row
                ' is kept.
                ResultI = _Cls.RunDml(Tsql, False)
                If ResultI = "Record(s) Updated" Then
                    BindingSource1.RemoveCurrent()
                    ' Once the last record is gone, the New button is clicked in code so the form
                    ' is left in entry mode instead of on an empty record.
                    If BindingSource1.Count = 0 Then
                        BNew.PerformClick()
                    End If
                Else
                    MsgBox(ResultI, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BFind_Click(sender As Object, e As EventArgs) Handles BFind.Click
        Try
            ' The button caption selects the mode. With the show-all caption it loads the receipts
            ' left-joined to their name table. With any other caption it only clears the current
            ' filter, so every loaded row shows again.
            If BFind.Text = FrmLang._LangStr._DispAll Then
                SearchFilterSource("select ST.*,SeN.NAME FROM" & " " & DBTbl._DBTbl.Settings_Sandk & " ST LEFT JOIN " & " " & DBTbl._DBTbl.Settings_SandNam & " SeN ON  ST.sandnamID=SeN.ID",
                          DBTbl._DBTbl.Settings_Sandk, BindingSource1, "ID", "[Settings_Sandk_ID]", "SandNo", True, False, False)
            Else
                BindingSource1.Filter = ""
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BPrnt_Click(sender As Object, e As EventArgs) Handles BPrnt.Click
        Try

            Dim UsDesc, BankTxt, SheqNoTx1, SheqDatTx1 As String
            Dim BankNamTx, ServQaimNumTx, ServQaimDateTx As String
            Dim QaimNum As Double
            UsDesc = ""
            ServQaimDateTx = ""
            QaimNum = 0
            ServQaimNumTx = ""

            SheqNoTx1 = FrmLang._LangStr._Shek
            BankTxt = FrmLang._LangStr._MaBank
            SheqDatTx1 = ""
            BankNamTx = ""
            ' A positive VAT amount switches the cheque caption and date label to their VAT
            ' versions. It also appends CompanyVatNo to the invoice label and takes the printed
            ' amount from the pre-tax field. Otherwise QaimNum stays 0.
            If ToDbl(VatTaxTx.Text) > 0 Then
                SheqNoTx1 = FrmLang._LangStr._VatSheq
                ServQaimNumTx = "(" & FrmLang._LangStr._SandFaturNo & " - " & FrmLang._LangStr._VatTx & ")" & CompanyVatNo
                ServQaimDateTx = FrmLang._LangStr._VatSheqDat
                QaimNum = ToDbl(EgarNoTaxTx.Text)
            End If

            ' Totals are stored in shared variables outside this method, set before the report is
            ' built.
            SumTotal = ToDbl(MountTx.Text)
            SumVat = ToDbl(VatTaxTx.Text)

            ' Index 0 of the payment-way list keeps the default bank text. Any later index takes
            ' the cheque number, date and bank from the form's labels.
            If PayWayCB.SelectedIndex > 0 Then
                BankTxt = SheqNoLb.Text
                SheqDatTx1 = Sheq_DatLb.Text
                BankNamTx = BankLb.Text
            End If

            ' The header adapter's command text is replaced with the concatenated bank and cheque
            ' values plus WorkYear before the report loads.
            FrmRepV.HeadrTA.SelectCommand.CommandText =
            String.Concat("", BankTxt, "", SheqDatTx1, "", BankNamTx, "", CStr(WorkYear))

            ' The agent line is printed only when the Settings_Acc user-name switch is non-zero.
            ' Otherwise UsDesc stays empty.
            If AppIni.GetInteger(DBTbl._DBTbl.Settings_Acc, DBTbl._DBTbl.Settings_Acc_UsrNam, 0) = 0 Then
                UsDesc = ""
            Else
                UsDesc = String.Concat(FrmLang._LangStr._BkelNam, MalkNamATX.Text, "")
            End If

            ' Builds the receipt's description sentence from the tenant, property, months, period
            ' and amount. It ends with the user name and the receipt ID. Tsql is reused here as
            ' report text, not SQL.
            Tsql = String.Concat(FrmLang._LangStr._Mrmz, AmelNamATX.Text,
                    ". " & FrmLang._LangStr._YstlmGar, UsDesc, ",'", AqarNamATX.Text,
                      ", " & FrmLang._LangStr._MNty & " ", MontTX.Text, FrmLang._LangStr._Fatra, ServQaimDateTx, FrmLang._LangStr._Bmblg, CStr(QaimNum),
                      FrmLang._LangStr._KymaTbY, ServQaimNumTx, "", SheqNoTx1, "", MainAqar.UsrNamTx.Text,
                      "", SandIDTx.Text)

            If AppIni.GetInteger(DBTbl._DBTbl.Settings_Acc, DBTbl._DBTbl.Settings_Acc_Use, 0) = 0 Then
                ShowReport(String.Empty, SandNoTx.Text, "Snd_Kabd", "", Tsql, FrmRepV.AqareDS.Snd_Kabd,
                            DBTbl._DBTbl.Settings_Acc, False, "", Nothing)
            Else
                ShowReport(String.Empty, SandNoTx.Text, "Snd_Kabd", "", Tsql, FrmRepV.AqareDS.Snd_Kabd,
                            DBTbl._DBTbl.Settings_Acc, False, "", Nothing)
            End If

        Catch ex As Exception
            ' Print failures go to the report error display instead of a message box.
            ShowReportError(ex.Message)
        End Try
    End Sub
    Private Sub Botn_Bros2_Click(sender As Object, e As EventArgs) Handles Botn_Bros2.Click
        Try

            ' The statement text is passed to ShowBrowse with the wrong-number and confirm
            ' prompts. The customer search runs afterwards whatever the browse result.
            ShowBrowse(String.Concat("UPDATE ", DBTbl._DBTbl.Settings_Sandk, " SET SandNo = '' WHERE SandNo = ", CStr(WorkYear)),
                         FrmLang._LangStr._WrongNumMsgSNo, FrmLang._LangStr._IsNumCorrect)

            fun_SearchCustBros()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Handles every list button; the table and list names are passed in. A confirmed pick sets
    ''' R2vRes. IntFn then decides the path. More than one match opens the multi-select browser.
    ''' Otherwise R2VNum is set and a single search runs.
    ''' </summary>
    Private Sub BrosByTable(ByVal tblName As String, ByVal listName As String)
        Dim R2vRes As Boolean
        Try
            ShowBrowse(String.Concat("UPDATE ", tblName, " SET SandNo = '' WHERE SandNo = ", CStr(WorkYear)),
                       FrmLang._LangStr._WrongNumMsgSNo, FrmLang._LangStr._IsNumCorrect)
            If CustBros.DialogResult = DialogResult.OK Then
                ShowMessage(String.Concat(FrmLang._LangStr._QBros, CustBros.BrosNam.Text), False, True, My.Resources.MsgInfo, System.Drawing.Color.Blue)
                ' Only OK and No continue; any other dialog result ends silently. OK selects the
                ' customer search and No selects the other search.
                Select Case DialogMsg.DialogResult
                    Case DialogResult.OK, DialogResult.No
                        If DialogMsg.DialogResult = DialogResult.OK Then
                            R2vRes = True
                        ElseIf DialogMsg.DialogResult = DialogResult.No Then
                            R2vRes = False
                        End If

                        ' A count above 1 goes to the multi-selection path. For 1 or less, the
                        ' else branch stores a new R2VNum instead.
                        If _Cls.IntFn(String.Concat("", CStr(R2VNum), "", tblName, "", CStr(WorkYear)), False) > 1 Then
                            ' This ShowMessage replaces DialogMsg's result, so the check further
                            ' down reads this second answer, not the first.
                            ShowMessage(String.Concat("", CStr(_Cls.intgr), FrmLang._LangStr._QBros, CustBros.BrosNam.Text), False, False, My.Resources.MsgInfo, System.Drawing.Color.Blue)
                            ShowBrowseMulti(String.Concat(FrmLang._LangStr._LastR2VNum, CStr(R2VNum), "", tblName, "", CStr(WorkYear)), Replace(tblName, FrmLang._LangStr._Filepdf, ""), listName)
                            If BrosMulti.DialogResult = DialogResult.OK Then
                                If DialogMsg.DialogResult = DialogResult.OK Then
                                    If R2vRes Then
                                        ' MultiPub equal to 1 runs the single customer search even
                                        ' on the multi path. Any other value fills the multi list.
                                        If BrosMulti.MultiPub = 1 Then
                                            fun_SearchCustBros()
                                        Else
                                            FillBrosMulti()
                                        End If
                                    Else
                                        fun_SearchAsaseMultiMane3()
                                    End If
                                End If
                            End If


                        Else
                            R2VNum = _Cls.IntFn(String.Concat(FrmLang._LangStr._FirstR2VNum, CStr(R2VNum),
                                    "", tblName, "", CStr(WorkYear)), False)
                            If R2vRes Then
                                fun_SearchCustBros()
                            Else
                                fun_SearchAsaseMultiMane3()
                            End If
                        End If
                End Select
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' The next four list buttons use the _Ganzs table and differ only in the list name shown.
    ''' </summary>
    Private Sub Amar_Click(sender As Object, e As EventArgs) Handles Amar.Click
        BrosByTable(FrmLang._LangStr._Ganzs, FrmLang._LangStr._Amr)
    End Sub
    Private Sub Shaqaq_Click(sender As Object, e As EventArgs) Handles Shaqaq.Click
        BrosByTable(FrmLang._LangStr._Ganzs, FrmLang._LangStr._Shkk)
    End Sub
    Private Sub Grf_Click(sender As Object, e As EventArgs) Handles Grf.Click
        BrosByTable(FrmLang._LangStr._Ganzs, FrmLang._LangStr._Grff)
    End Sub
    Private Sub Mahal_Click(sender As Object, e As EventArgs) Handles Mahal.Click
        BrosByTable(FrmLang._LangStr._Ganzs, FrmLang._LangStr._CustmName)
    End Sub
    ''' <summary>
    ''' The last five list buttons use the _Wrshk table, each with its own list name.
    ''' </summary>
    Private Sub VillLst_Click(sender As Object, e As EventArgs) Handles VillLst.Click
        BrosByTable(FrmLang._LangStr._Wrshk, FrmLang._LangStr._Villges)
    End Sub
    Private Sub EstrahaLst_Click(sender As Object, e As EventArgs) Handles EstrahaLst.Click
        BrosByTable(FrmLang._LangStr._Wrshk, FrmLang._LangStr._CustmsNam8)
    End Sub
    Private Sub MazraLst_Click(sender As Object, e As EventArgs) Handles MazraLst.Click
        BrosByTable(FrmLang._LangStr._Wrshk, FrmLang._LangStr._CustmsNam)
    End Sub
    Private Sub AradyLst_Click(sender As Object, e As EventArgs) Handles AradyLst.Click
        BrosByTable(FrmLang._LangStr._Wrshk, FrmLang._LangStr._CustmsNam1)
    End Sub
    Private Sub WrshLst_Click(sender As Object, e As EventArgs) Handles WrshLst.Click
        BrosByTable(FrmLang._LangStr._Wrshk, FrmLang._LangStr._Mydanzrktsk)
    End Sub
End Class
