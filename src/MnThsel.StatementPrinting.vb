Imports System.Data.SqlClient
Imports System.Text

Partial Public Class MnThsel
    Inherits UserControl
    ''' <summary>
    ''' Builds report queries for account statements and a tenant listing, then passes them to
    ''' ShowReport. Each query is made by joining fixed text with the current Gregorian and Hijri
    ''' dates, form state and the logged-in user number. BStatMent_Click checks the date range,
    ''' fills KashfTitle, DateFrom, DateTo and BackUpSubName, calls BasAcc and saves the dates to
    ''' settings. The print handlers read those fields later, so a statement must be prepared before
    ''' it is printed. Ftext picks what the statement print button does: print, open a drop-down
    ''' menu, or beep. Each drop-down restores its button's colour when it closes.
    ''' </summary>
    Dim KashfTitle As String
    Dim DateFrom As String
    Dim DateTo As String
    Dim SqlPart1 As String
    Dim SqlPart3 As String
    Dim SqlPart2 As String
    Dim AqarID As String
    Dim SqlPart8 As String
    Dim SqlPart7 As String
    Dim SqlPart10 As String
    Dim SqlPart9 As String
    Dim SqlPart4 As String
    Dim SqlPart5 As String
    Dim SqlPart6 As String
    ''' <summary>
    ''' Only the "AddNed" mode prints here. cond is built from a settings value with AqarID and its
    ''' integer form substituted into it. It is placed between SqlPart6 and SqlPart7, so the order
    ''' of the joined pieces decides the final SQL.
    ''' </summary>
    Private Sub RB_PrentKashfHsab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_PrentKashfHsab.Click
        Try
            Dim cond As String = ""

            If Ftext = "AddNed" Then
                If BackUpSubName.Contains("[Amakin].[Aqar_ID]") Then
                    cond = Replace(AppIni.GetString("", "", ""), "", AqarID & "" & CStr(ToInt(AqarID, 0)))
                Else
                    cond = Replace(AppIni.GetString("", "", ""), "", AqarID & "" & CStr(ToInt(AqarID, 0)))
                End If
                ' The pieces are joined in a fixed order: dates, title, range, SqlPart1 to
                ' SqlPart3, AqarID, SqlPart4 to SqlPart6, cond, SqlPart7 to SqlPart10, user
                ' number. Moving any piece changes the statement the adapter runs.
                FrmRepV.ComTA.SelectCommand.CommandText = "" & Now.ToString(DateFmt) & "" & ToHijri(Now, DateFmt) & "" & KashfTitle & "" & DateFrom & "" & DateTo & "" & SqlPart1 & "" & SqlPart2 & "" & SqlPart3 & "" & AqarID & "" & SqlPart4 & "" & SqlPart5 & "" & SqlPart6 & "" & cond & "" & SqlPart7 & "" & SqlPart8 & "" & SqlPart9 & "" & SqlPart10 & "" & DataModule.LoginUserNo
                ' RepSql and RepSubSql are shared values, and BStatMentAmel_Click resets RepSql.
                ' The HrktSndoq table receives the rows, and this is the only call here that
                ' passes True.
                ShowReport("", 0, "", "", RepSql, FrmRepV.AqareDS.HrktSndoq, "", True, RepSubSql, Nothing)
            ElseIf Ftext = "EditNed" Then
                ' In "EditNed" mode the button is darkened and MAWCStrip opens at its bottom-right
                ' corner (x = width, y = height). PRo1_Closed undoes the colour.
                RB_PrentKashfHsab.BackColor = SystemColors.ControlDarkDark : MAWCStrip.Show(RB_PrentKashfHsab, RB_PrentKashfHsab.Size.Width, RB_PrentKashfHsab.Size.Height)
            Else
                ' Any Ftext value other than the two modes only beeps.
                Beep()
            End If
        Catch ex As Exception
            ' Every handler here reports errors the same way: a right-aligned information box
            ' titled with the main window's text.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Prints the tenant listing from KashfTitle into the Dofat table. In any other Ftext state it
    ''' beeps instead.
    ''' </summary>
    Private Sub RB_PrintMostagry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_PrintMostagry.Click
        Try
            If Ftext = "" Then
                FrmRepV.ComTA.SelectCommand.CommandText = "" & Now.ToString(DateFmt) & "" & ToHijri(Now, DateFmt) & "" & KashfTitle & "" & DataModule.LoginUserNo
                ShowReport("", 0, "", "", RepSql, FrmRepV.AqareDS.Dofat, "", False, RepSubSql, Nothing)
            Else
                Beep()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the tenant listing, but the query uses BackUpSubName instead of KashfTitle. It
    ''' has no Handles clause, so it runs only where it is attached by hand.
    ''' </summary>
    Private Sub PrintAradKashfHsab(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If Ftext = "" Then
                FrmRepV.ComTA.SelectCommand.CommandText = "" & Now.ToString(DateFmt) & "" & ToHijri(Now, DateFmt) & "" & BackUpSubName & "" & DataModule.LoginUserNo
                ShowReport("", 0, "", "", RepSql, FrmRepV.AqareDS.Dofat, "", False, RepSubSql, Nothing)
            Else
                Beep()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TypTx_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypTx.TextChanged
        ' Ch_Box is shown only when TypTx holds one of the two listed type names exactly. Any
        ' other text hides it again.
        If TypTx.Text = "محلات" Or TypTx.Text = "ستراجية" Then Ch_Box.Visible = True Else Ch_Box.Visible = False
    End Sub

    ''' <summary>
    ''' Opens BCMStrip under the button and keeps the button darkened until PRo_Closed resets it.
    ''' </summary>
    Private Sub RB_ArdKashfHsab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_ArdKashfHsab.Click
        Try
            RB_ArdKashfHsab.BackColor = SystemColors.ControlDarkDark
            BCMStrip.Show(RB_ArdKashfHsab, RB_ArdKashfHsab.Size.Width, RB_ArdKashfHsab.Size.Height)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub PRo_Closed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripDropDownClosedEventArgs) Handles BCMStrip.Closed
        RB_ArdKashfHsab.BackColor = HeaderColor
    End Sub
    Private Sub PRo1_Closed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripDropDownClosedEventArgs) Handles MAWCStrip.Closed
        RB_PrentKashfHsab.BackColor = HeaderColor
    End Sub


    Private Sub BStatMent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BStatMent.Click
        Try
            ' A negative DateDiff from KashfHMn to KashfHTo means the end date comes before the
            ' start. The handler warns, focuses the end picker and leaves every field unchanged.
            If DateDiff("", KashfHMn.Value, KashfHTo.Value) < 0 Then ShowMessage("", False, False, My.Resources.Info, Color.Blue) : KashfHTo.Focus() : Exit Sub

            Dim AqarName As String
            ' AqarName stays blank when the property combo has no real selection (SelectedValue
            ' -1) or its text is empty.
            If CBAqarID.SelectedValue = -1 Or CBAqarID.Text = "" Then AqarName = "" Else AqarName = CBAqarID.Text

            ' If neither radio button is checked, the fields keep their earlier values, and the
            ' settings write below still runs with them.
            If RB_KH_Malak.Checked Then
                ' BackUpSubName carries the owner text, the range formatted with DateFmt and the
                ' property name. PrintAradKashfHsab reads it later.
                BackUpSubName = "" & CBMalkIDK.Text & String.Format("" & DateFmt & "" & DateFmt & "", KashfHMn.Value, KashfHTo.Value) & "" & AqarName
                KashfTitle = "" & CBMalkIDK.Text & "" & AqarName
                DateFrom = KashfHMn.Value.ToString(DateFmt)
                DateTo = KashfHTo.Value.ToString(DateFmt)
                BasAcc("", "" & ToInt(CBMalkIDK.SelectedValue, 0))

            ElseIf RB_KH_Mstagren.Checked Then
                BackUpSubName = "" & CBMalkIDK.Text & String.Format("" & DateFmt & "" & DateFmt & "", KashfHMn.Value, KashfHTo.Value) & "" & AqarName
                KashfTitle = "" & CBMalkIDK.Text & "" & AqarName
                DateFrom = KashfHMn.Value.ToString(DateFmt)
                DateTo = KashfHTo.Value.ToString(DateFmt)
                BasAcc("", "" & ToInt(CBMalkIDK.SelectedValue, 0))

            End If
            ' Saves the chosen range under the Stat_Rep_Sck section as Start and End. On a first
            ' call with no radio checked, DateFrom and DateTo are still unset.
            AppIni.WriteString("Stat_Rep_Sck", "Start", DateFrom) : AppIni.WriteString("Stat_Rep_Sck", "End", DateTo)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BStatMentAmel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BStatMentAmel.Click
        Try
            ' Clears the title state and sets RepSql for the current user. Then it switches Ftext
            ' to "EditNed", so the statement print button afterwards opens MAWCStrip instead of
            ' printing.
            BackUpSubName = "" : KashfTitle = "" : RepSql = "" & DataModule.LoginUserNo & ""
            ShowControl(New HrktSndoq) : Ftext = "EditNed"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub


End Class
