Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO.File
Imports System.Net.Mail
Imports ExcelDataReader
Imports Microsoft.Reporting.WinForms
Partial Public Class MainAqar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Qry runs the scalar and update statements below, and UserLev is put in front of the table
    ''' name "Fesh" in every query here, so an empty UserLev means the table Fesh itself.
    ''' </summary>
    Dim Qry As New ClssQyery
    Dim UserLev As String = ""
    Dim DmlResult As String
    ''' <summary>
    ''' CustSrcWhere is the condition that LodCustInfo1 adds to its row query, and CustSrcFirndFld
    ''' picks the send path: "Tahvil" or "Adviz".
    ''' </summary>
    Dim CustSrcWhere As String
    Dim CustSrcFirndFld As String
    ''' <summary>
    ''' LodCustInfo1 sets ChkInvnTablDataLode to True when it ends, whether it succeeded or failed;
    ''' ChkInvnErr holds the exception message in the failed case.
    ''' </summary>
    Dim ChkInvnTablDataLode As Boolean
    Dim ChkInvnTablData As String
    Dim ChkInvnColum As String
    Dim ChkInvnErr As String
    ''' <summary>
    ''' These are per-pass counters that LodCustInfo1 resets: rows read, sends counted as
    ''' successful, and rows skipped or failed.
    ''' </summary>
    Dim ChkFescDSplay As Integer
    Dim ChkFescCnt As Integer
    Dim ChkPkCnt As Integer

    ''' <summary>
    ''' The three arguments are color names for the window, the nav background and the nav text.
    ''' They are applied to the fields and saved under the "List" section of the ini file, so the
    ''' same theme is used on the next start.
    ''' </summary>
    Sub SetThemeColors(ByVal fx As String, ByVal bx As String, ByVal SX As String)
        Try
            WinBCol = Color.FromName(fx)
            NavBCol = Color.FromName(bx)
            NavFCol = Color.FromName(SX)
            AppIni.WriteString("List", "WinBColor", fx)
            AppIni.WriteString("List", "NavBColor", bx)
            AppIni.WriteString("List", "NavFColor", SX)
            TablHom.BackColor = WinBCol
            HeadrBN.BackColor = WinBCol
            StatusStrip1.BackColor = WinBCol
            PnlEsharShow.BackColor = WinBCol
            ' One of the two menu clicks runs again after the new colors are set: MSeting if MHom
            ' is White, otherwise MHom. If that handler reads WinBCol, NavBCol or NavFCol, it gets
            ' the new values.
            If MHom.BackColor = Color.White Then
                MSeting.PerformClick()
            Else
                MHom.PerformClick()
            End If
            ' Every status item must be a ToolStripLabel (a ToolStripStatusLabel counts). Any
            ' other item type throws, and the message box in the Catch shows the error.
            For Each x As ToolStripLabel In StatusStrip1.Items
                x.ForeColor = NavFCol
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Text)
        End Try

    End Sub
    ''' <summary>
    ''' Each handler checks its own menu item and then applies a fixed color set. The item name does
    ''' not always match the colors, e.g. Thistle_ applies DarkViolet.
    ''' </summary>
    Private Sub HotTrack__Click(sender As Object, e As EventArgs) Handles HotTrack_.Click
        CheckColorItem(HotTrack_)
        SetThemeColors("HotTrack", "DeepSkyBlue", "FloralWhite")
    End Sub

    Private Sub DimGray__Click(sender As Object, e As EventArgs) Handles DimGray_.Click
        CheckColorItem(DimGray_)
        SetThemeColors("DimGray", "DarkSlateGray", "FloralWhite")
    End Sub

    Private Sub Brown__Click(sender As Object, e As EventArgs) Handles Brown_.Click
        CheckColorItem(Brown_)
        SetThemeColors("SaddleBrown", "Sienna", "FloralWhite")
    End Sub

    Private Sub Black__Click(sender As Object, e As EventArgs) Handles Black_.Click
        CheckColorItem(Black_)
        SetThemeColors("Black", "DarkSlateGray", "FloralWhite")
    End Sub

    Private Sub DarkOrange__Click(sender As Object, e As EventArgs) Handles DarkOrange_.Click
        CheckColorItem(DarkOrange_)
        SetThemeColors("DarkOrange", "OrangeRed", "FloralWhite")
    End Sub

    Private Sub Olive__Click(sender As Object, e As EventArgs) Handles Olive_.Click
        CheckColorItem(Olive_)
        SetThemeColors("Olive", "DarkOliveGreen", "FloralWhite")
    End Sub

    Private Sub DarkSeaGreen__Click(sender As Object, e As EventArgs) Handles DarkSeaGreen_.Click
        CheckColorItem(DarkSeaGreen_)
        SetThemeColors("DarkSeaGreen", "DarkOliveGreen", "FloralWhite")
    End Sub

    Private Sub DarkOrchid__Click(sender As Object, e As EventArgs) Handles DarkOrchid_.Click
        CheckColorItem(DarkOrchid_)
        SetThemeColors("DarkOrchid", "DarkViolet", "FloralWhite")
    End Sub

    Private Sub Silver__Click(sender As Object, e As EventArgs) Handles Silver_.Click
        CheckColorItem(Silver_)
        SetThemeColors("Silver", "DarkGray", "Black")

    End Sub

    Private Sub Wheat__Click(sender As Object, e As EventArgs) Handles Wheat_.Click
        CheckColorItem(Wheat_)
        SetThemeColors("Wheat", "DarkGray", "Black")
    End Sub

    Private Sub Thistle__Click(sender As Object, e As EventArgs) Handles Thistle_.Click
        CheckColorItem(Thistle_)
        SetThemeColors("DarkViolet", "DarkGray", "Black")
    End Sub

    Private Sub Tan__Click(sender As Object, e As EventArgs) Handles Tan_.Click
        CheckColorItem(Tan_)
        SetThemeColors("SandyBrown", "DarkGray", "Black")
    End Sub

    Private Sub SkyBlue__Click(sender As Object, e As EventArgs) Handles SkyBlue_.Click
        CheckColorItem(SkyBlue_)
        SetThemeColors("DeepSkyBlue", "DarkGray", "Black")
    End Sub

    Private Sub Crimson__Click(sender As Object, e As EventArgs) Handles Crimson_.Click
        CheckColorItem(Crimson_)
        SetThemeColors("DarkRed", "FireBrick", "FloralWhite")
    End Sub

    Private Sub ActiveCaption__Click(sender As Object, e As EventArgs) Handles ActiveCaption_.Click
        CheckColorItem(ActiveCaption_)
        SetThemeColors("CadetBlue", "DarkTurquoise", "Black")
    End Sub

    Private Sub DodgerBlue__Click(sender As Object, e As EventArgs) Handles DodgerBlue_.Click
        CheckColorItem(DodgerBlue_)
        SetThemeColors("MediumSlateBlue", "MediumBlue", "Black")
    End Sub

    Private Sub Purple__Click(sender As Object, e As EventArgs) Handles Purple_.Click
        CheckColorItem(Purple_)
        SetThemeColors("Purple", "DarkViolet", "FloralWhite")
    End Sub

    Private Sub Khaki__Click(sender As Object, e As EventArgs) Handles Khaki_.Click
        CheckColorItem(Khaki_)
        SetThemeColors("Khaki", "DarkGray", "Black")
    End Sub

    Private Sub DeepPink__Click(sender As Object, e As EventArgs) Handles DeepPink_.Click
        CheckColorItem(DeepPink_)
        SetThemeColors("DeepPink", "FireBrick", "Black")
    End Sub

    Private Sub DarkSlateGray__Click(sender As Object, e As EventArgs) Handles DarkSlateGray_.Click
        CheckColorItem(DarkSlateGray_)
        SetThemeColors("MediumSeaGreen", "ForestGreen", "FloralWhite")
    End Sub

#Region "comerice"
    ''' <summary>
    ''' Sets a picker to Now plus Nday days and passes it as both bounds to DateRangeFilter on the
    ''' column ShamsiDate. For example, Nday = 3 gives a one-day range three days ahead. The result
    ''' starts with "AND (", and any exception returns an empty string.
    ''' </summary>
    Private Function DaysRemain(ByVal ShamsiDate As String, ByVal Nday As Integer) As String
        Try
            Dim Dt3 As DateTimePicker = New DateTimePicker
            Dt3.Value = Now.AddDays(Nday)
            Dim Dt As DateTimePicker = Dt3
            Return "AND (" & DateRangeFilter(ShamsiDate, Dt, Dt, True)
        Catch ex As Exception
            Return ""
        End Try

    End Function
    ''' <summary>
    ''' Returns the largest Fesh among rows with a non-negative FValue, Drop null and Pak not '*',
    ''' which also match Cod and the AkodDays date window. It returns 0 when the query throws.
    ''' </summary>
    Private Function FescAdd(ByVal Cod As String) As Integer
        Try
            Return Qry.IntFn("SELECT Max(Fesh)FROM " &
                                  UserLev & "Fesh WHERE FValue>=0 AND Drop Is Null AND Pak<>'*' AND " &
                                  Cod & DaysRemain("FDate", AkodDays), False)


        Catch ex As Exception : Return 0 : End Try
    End Function

    ''' <summary>
    ''' Builds the same filter text as FescAdd without running it and adds a closing parenthesis
    ''' after the date condition. LodCustInfo1 runs this string itself.
    ''' </summary>
    Private Function BeforFindWthrAdd(ByVal Cod As String) As String
        Try
            Return "SELECT Max(Fesh)FROM " &
                                  UserLev & "Fesh WHERE FValue>=0 AND Drop Is Null AND Pak<>'*' AND " &
                                  Cod & DaysRemain("FDate", AkodDays) & ")"


        Catch ex As Exception : Return "" : End Try
    End Function
#End Region
    Private Sub LodCustInfo1()
        Dim Cmd As String
        Dim KrD As String
        Dim Dtt As DataTable
        Dim AdapHi As OleDbDataAdapter
        Dim FscvNo As String
        Dim ColIdHTML As String
        Try
            ' The flags and counters are reset before the query runs, so values from a previous
            ' pass never mix with this one.
            ChkInvnErr = ""
            ChkInvnTablDataLode = False

            Dtt = New DataTable
            AdapHi = New OleDbDataAdapter()
            ChkInvnTablData = BeforFindWthrAdd(CustSrcWhere)
            ChkFescCnt = 0
            ChkPkCnt = 0
            ChkFescDSplay = 0
            ' The message template comes from the ini key Cred. It is copied into Cmd for each
            ' row, so the placeholders replaced for one row never carry over to the next.
            KrD = AppIni.GetString("List", "Cred", "")
            AdapHi.SelectCommand = New OleDbCommand(ChkInvnTablData, Conn)
            AdapHi.Fill(Dtt)
            FscvNo = ""
            ColIdHTML = ""
            For Each row As DataRow In Dtt.Rows
                ChkFescDSplay += 1
                Cmd = KrD
                ' Builds an HTML table-row opening from the row's own colors and the form's font.
                ' PCod is the FescAdd result for that row's FDate.
                ChkInvnColum = ("<tr PCod=" & CStr(FescAdd(row("FDate").ToString)) & "  style='background-color:" & row("Backcolor").ToString & "; color:" & row("Forecolor").ToString & "; font-family:'" & Font.Name & "'; font-size:" & Font.Size & "pt'>" & Chr(10 + 3))

                ' A Discription of seven characters or fewer means no message is sent, and the row
                ' counts toward ChkPkCnt.
                If row("Discription").ToString.Length > 7 Then
                    Cmd = Strings.Replace(Cmd, "!RPTCustOpn!", row("Name").ToString)
                    Cmd = Strings.Replace(Cmd, "!RPTCustFirstName!", row("Discription").ToString)
                    Cmd = Strings.Replace(Cmd, "!RPTCustLastName!", row("AccNo").ToString)
                    ' FormatNumber with 0 decimals rounds and groups the amount, e.g. 1234.6
                    ' becomes 1,235 under a culture that groups with commas.
                    Cmd = Strings.Replace(Cmd, "!RPTCustAddress!", FormatNumber(row("Amnt").ToString, 0))
                    Cmd = Strings.Replace(Cmd, "!RPTCustPostalCode!", row("Num").ToString)
                    Cmd = Strings.Replace(Cmd, "!RPTCustPhone!", row("Pcod").ToString)
                    ColIdHTML = ""
                    ' "Tahvil" sends through SendSms and later updates the Cred column; "Adviz"
                    ' sends through SendSmsWeb and updates Debt.
                    If CustSrcFirndFld = "Tahvil" Then
                        FscvNo = SendSms(row("Pcod").ToString, Cmd)
                        ColIdHTML = "Cred"
                    ElseIf CustSrcFirndFld = "Adviz" Then
                        ColIdHTML = "Debt"
                        FscvNo = SendSmsWeb(row("Pcod").ToString, Cmd)
                    End If

                    ' A send counts as successful only when the returned text is exactly "Sms Send
                    ' Succefuly " (with the trailing space) or "1".
                    If FscvNo = "Sms Send Succefuly " Or FscvNo = "1" Then

                        ChkFescCnt += 1

                        ' Raises the counter column by one for this row ID. The text value is
                        ' converted to a number before adding, e.g. "2" + 1 stores 3.
                        DmlResult = Qry.RunDml("Update " & UserLev & "Fesh Set " & " " & ColIdHTML & "=" & (row(ColIdHTML).ToString + 1) & "  WHere ID ='" & row("ID").ToString & "'", False)

                    Else
                        ChkPkCnt += 1

                    End If
                Else
                    ChkPkCnt += 1

                End If
            Next
            ChkInvnTablDataLode = True
        Catch ex As Exception
            ChkInvnTablDataLode = True
            ChkInvnErr = ex.Message
        End Try

    End Sub

End Class
