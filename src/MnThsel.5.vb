Imports System.Data.SqlClient
Imports System.Text

Partial Public Class MnThsel
    Inherits UserControl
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
    Private Sub RB_PrentKashfHsab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_PrentKashfHsab.Click
        Try
            Dim cond As String = ""

            If GLB.Ftext = "AddNed" Then
                If GLB.BackUpSubName.Contains("[Amakin].[Aqar_ID]") Then
                    cond = Replace(GLB.AqarDB.GetString("", "", ""), "", AqarID & "" & SqlTools.SqlNum(GLB.S(AqarID, 0)))
                Else
                    cond = Replace(GLB.AqarDB.GetString("", "", ""), "", AqarID & "" & SqlTools.SqlNum(GLB.S(AqarID, 0)))
                End If
                FrmRepV.Tadkik.SelectCommand.CommandText = "" & Now.ToString(GLB.DTFo) & "" & GLB.ServerDateTim(Now, GLB.DTFo) & "" & KashfTitle & "" & DateFrom & "" & DateTo & "" & SqlPart1 & "" & SqlPart2 & "" & SqlPart3 & "" & AqarID & "" & SqlPart4 & "" & SqlPart5 & "" & SqlPart6 & "" & cond & "" & SqlPart7 & "" & SqlPart8 & "" & SqlPart9 & "" & SqlPart10 & "" & GLB.UserID
                GLB.ExecteSqlQuryOnServer("", 0, "", "", GLB.RepFilter, FrmRepV.SearchFileQuery.HrktSndoq, "", True, GLB.RepCompany, Nothing)
            ElseIf GLB.Ftext = "EditNed" Then
                RB_PrentKashfHsab.BackColor = SystemColors.ControlDarkDark : PRo1.Show(RB_PrentKashfHsab, RB_PrentKashfHsab.Size.Width, RB_PrentKashfHsab.Size.Height)
            Else
                Beep()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub RB_PrintMostagry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_PrintMostagry.Click
        Try
            If GLB.Ftext = "" Then
                FrmRepV.Tadkik.SelectCommand.CommandText = "" & Now.ToString(GLB.DTFo) & "" & GLB.ServerDateTim(Now, GLB.DTFo) & "" & KashfTitle & "" & GLB.UserID
                GLB.ExecteSqlQuryOnServer("", 0, "", "", GLB.RepFilter, FrmRepV.SearchFileQuery.Dofat, "", False, GLB.RepCompany, Nothing)
            Else
                Beep()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub PrintAradKashfHsab(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If GLB.Ftext = "" Then
                FrmRepV.Tadkik.SelectCommand.CommandText = "" & Now.ToString(GLB.DTFo) & "" & GLB.ServerDateTim(Now, GLB.DTFo) & "" & GLB.BackUpSubName & "" & GLB.UserID
                GLB.ExecteSqlQuryOnServer("", 0, "", "", GLB.RepFilter, FrmRepV.SearchFileQuery.Dofat, "", False, GLB.RepCompany, Nothing)
            Else
                Beep()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TypTx_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypTx.TextChanged
        If TypTx.Text = "محلات" Or TypTx.Text = "ستراجية" Then Ch_Box.Visible = True Else Ch_Box.Visible = False
    End Sub

    Private Sub RB_ArdKashfHsab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_ArdKashfHsab.Click
        Try
            RB_ArdKashfHsab.BackColor = SystemColors.ControlDarkDark
            PRo.Show(RB_ArdKashfHsab, RB_ArdKashfHsab.Size.Width, RB_ArdKashfHsab.Size.Height)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub PRo_Closed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripDropDownClosedEventArgs)
        RB_ArdKashfHsab.BackColor = GLB.BtnColor
    End Sub
    Private Sub PRo1_Closed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripDropDownClosedEventArgs)
        RB_PrentKashfHsab.BackColor = GLB.BtnColor
    End Sub


    Private Sub BStatMent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BStatMent.Click
        Try
            If DateDiff("", KashfHMn.Value, KashfHTo.Value) < 0 Then GLB.MLB("", False, False, My.Resources.Info, Color.Blue) : KashfHTo.Focus() : Exit Sub

            Dim AqarName As String
            If CBAqarID.SelectedValue = -1 Or CBAqarID.Text = "" Then AqarName = "" Else AqarName = CBAqarID.Text

            If RB_KH_Malak.Checked Then
                GLB.BackUpSubName = "" & CBMalkIDK.Text & String.Format("" & GLB.DTFo & "" & GLB.DTFo & "", KashfHMn.Value, KashfHTo.Value) & "" & AqarName
                KashfTitle = "" & CBMalkIDK.Text & "" & AqarName
                DateFrom = KashfHMn.Value.ToString(GLB.DTFo)
                DateTo = KashfHTo.Value.ToString(GLB.DTFo)
                DskFld("", "" & GLB.S(CBMalkIDK.SelectedValue, 0))

            ElseIf RB_KH_Mstagren.Checked Then
                GLB.BackUpSubName = "" & CBMalkIDK.Text & String.Format("" & GLB.DTFo & "" & GLB.DTFo & "", KashfHMn.Value, KashfHTo.Value) & "" & AqarName
                KashfTitle = "" & CBMalkIDK.Text & "" & AqarName
                DateFrom = KashfHMn.Value.ToString(GLB.DTFo)
                DateTo = KashfHTo.Value.ToString(GLB.DTFo)
                DskFld("", "" & GLB.S(CBMalkIDK.SelectedValue, 0))

            End If
            GLB.AqarDB.WriteString("Stat_Rep_Sck", "Start", DateFrom) : GLB.AqarDB.WriteString("Stat_Rep_Sck", "End", DateTo)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BStatMentAmel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BStatMentAmel.Click
        Try
            GLB.BackUpSubName = "" : KashfTitle = "" : GLB.RepFilter = "" & GLB.UserID & ""
            ShowMaskType(New StatMentBalnc) : GLB.Ftext = "EditNed"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub


End Class
