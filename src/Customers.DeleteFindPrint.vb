' Holds the customer form's delete, find, print and keyboard handlers, plus the country and city
' lookups. Deletion asks for confirmation and then runs three count queries through Q1. It runs
' the delete command only when every count is zero, and StrEror carries the outcome into the
' Finally block. The find button and Panel5 work as a pair: BFind_Click shows or hides the panel,
' and Panel5_VisibleChanged swaps BFind's caption and colour and resizes the form. Key presses are
' routed to the same buttons through PerformClick, so each shortcut runs the button's own handler.
Partial Public Class Customers
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One query object, reused by the delete handler for all three counts and for the delete
    ''' command.
    ''' </summary>
    Private ReadOnly Q1 As New ClssQyery
    ''' <summary>
    ''' Set to the success text at the start of each delete, so the Finally block stays silent
    ''' unless something replaces it.
    ''' </summary>
    Dim StrEror As String

    Private Sub BDelt_Click(e As Object, n As EventArgs) Handles BDelt.Click
        Dim x, y, z As Integer, txt As String
        Try
            ' Cancelling the confirmation or being blocked by counts leaves this text unchanged,
            ' so no box appears. Only an exception or a different RunDml reply reaches the MsgBox.
            StrEror = "Record(s) Updated"
            ShowMessage("1038" & AmelNamATx.Text & "0134", False, True, My.Resources.WarnImg, Color.Red)
            If DialogMsg.DialogResult = DialogResult.OK Then
                ' All three counts use the same id. ToInt with a default of 0 turns non-numeric id
                ' text into 0 rather than throwing.
                x = Q1.IntFn("7802" & CStr(ToInt(AmelIDTx.Text, 0)), False)
                y = Q1.IntFn("7882" & CStr(ToInt(AmelIDTx.Text, 0)), False)
                z = Q1.IntFn("7980" & CStr(ToInt(AmelIDTx.Text, 0)), False)
                ' Any nonzero count blocks the delete. The message lists only the counts above
                ' zero, each followed by its own suffix: with x=2, y=0 and z=1, the text is "2"
                ' plus the first suffix, then "1" plus the third.
                If x + y + z > 0 Then
                    If x > 0 Then txt = x & "7564"
                    If y > 0 Then txt += y & "7778"
                    If z > 0 Then txt += z & "7768"
                    ShowMessage("7808" & txt, False, False, My.Resources.WarnImg, Color.Red)
                Else
                    ' The same customer id goes into all three parts of one command. "Record(s) Updated"
                    ' return means success.
                    StrEror = Q1.RunDml("6708" & CStr(ToInt(AmelIDTx.Text, 0)) & "6766" & CStr(ToInt(AmelIDTx.Text, 0)) & "6852" & CStr(ToInt(AmelIDTx.Text, 0)), False)
                    If StrEror = "Record(s) Updated" Then
                        ' The row leaves the binding source only after the command reports
                        ' success, so a failed delete keeps it on screen.
                        Me.CustomersBindingSource.RemoveCurrent()
                        ' Emptying the list triggers BNew's handler, the same one F2 reaches.
                        If Me.CustomersBindingSource.Count = 0 Then
                            Me.BNew.PerformClick()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            StrEror = ex.Message
        Finally
            ' Only the exact success text is silent; any other text, including an exception
            ' message, is shown.
            If StrEror = "Record(s) Updated" Then

            Else
                MsgBox(StrEror, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If
        End Try
    End Sub

    Private Sub BFind_Click(e As Object, n As EventArgs) Handles BFind.Click
        Try
            ' The caption decides the direction. Panel5_VisibleChanged sets it back to this value
            ' when the panel hides, and to another value when it shows.
            If BFind.Text = "1786" Then
                Panel5.Visible = True
                TypFld.SelectedIndex = 1
                SerchTx.Focus()
            Else
                SerchTx.Text = ""
                Panel5.Visible = False
                ' Closing the search also empties the filter, so the binding source lists every
                ' customer again.
                Me.CustomersBindingSource.Filter = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BPrnt_Click(e As Object, n As EventArgs) Handles BPrnt.Click
        Dim EstStr As String = ""
        Try
            ' The report query is built from the current date, in two formats, and WorkYear before
            ' the choice is made, so all three reports share it.
            FrmRepV.ReportTA.SelectCommand.CommandText = "4420" & Now.ToString(DateFmt) & "5594" & FormatDate(Now, DateFmt) & "1450" & WorkYear
            PrntTyp.MsgTxt.Text = "7130"
            PrntTyp.Cancel_Button.Visible = True
            PrntTyp.ShowDialog()
            ' OK, No and Ignore each choose a different report with a WorkYear-based filter. Any
            ' other result, such as Cancel, shows nothing.
            Select Case PrntTyp.DialogResult
                Case Windows.Forms.DialogResult.OK
                    EstStr = "7045" & WorkYear
                    ShowReport("8500", CStr(0), "2602", "8530", EstStr, FrmRepV.AqareDS.Customers, "4014", True, "", Nothing)
                Case Windows.Forms.DialogResult.No
                    EstStr = "8560" & WorkYear
                    ShowReport("8654", CStr(0), "2602", "8690", EstStr, FrmRepV.AqareDS.Customers, "4014", True, "", Nothing)
                Case Windows.Forms.DialogResult.Ignore
                    EstStr = "4186" & WorkYear
                    ShowReport("278", CStr(0), "2602", "8696", EstStr, FrmRepV.AqareDS.Customers, "4014", True, "", Nothing)
            End Select
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub

    Private Sub Customers_KeyDown(e As Object, n As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' A failure inside one button's handler is skipped instead of reaching the user from a key
        ' press.
        On Error Resume Next
        Select Case n.KeyCode
            Case Keys.Enter
                ' Enter is swallowed and replaced with a sent key sequence, so the form itself
                ' never sees Enter.
                n.SuppressKeyPress = True
                System.Windows.Forms.SendKeys.Send("7552")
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

    Private Sub Customers_KeyPress(e As Object, n As KeyPressEventArgs) Handles MyBase.KeyPress
        Try

            ' Input is restricted by the active control's name. Each group passes a different
            ' second argument to DigitsOnly.
            Select Case Me.ActiveControl.Name
                Case "1754", "1772", "420"
                    DigitsOnly(n, "")
                Case "5908", "0164", "2876", "2882", "2914"
                    DigitsOnly(n, "7548")
                Case "7328"
                    DigitsOnly(n, "5336")
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub CountryCb_SelectionChangeCommitted(e As Object, n As EventArgs) Handles CountryCb.SelectionChangeCommitted
        Try
            Dim FrmCntr As New Countries
            ' A value of -1 opens the Countries dialog. The list is then reloaded and the row that
            ' is current in that dialog becomes selected.
            If CountryCb.SelectedValue = -1 Then
                FrmCntr.ShowDialog()
                Me.ZenmeRixDataSet.Countries.Rows.Clear()
                Me.Tab_Abo_Amel_KafelTableAdapter1.Fill(Me.ZenmeRixDataSet.Countries)
                CountryCb.SelectedValue = FrmCntr.LstBx("ID", FrmCntr.FormBS.Position).Value
            End If
            Customers_Images_Cities_DataSet1BindingSource.Filter = "2580" & CountryCb.SelectedValue & "3274"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub CityCb_SelectionChangeCommitted(e As Object, n As EventArgs) Handles CityCb.SelectionChangeCommitted
        Try
            Dim FrmCity As New Cities
            If CityCb.SelectedValue = -1 Then
                ' The Cities dialog opens already filtered to the selected country.
                FrmCity.FormBS.Filter = "3316" & CountryCb.SelectedValue
                FrmCity.ShowDialog()
                Me.ZenmeRixDataSet.Cities.Rows.Clear()
                Me.OleDbDataAdapter3.Fill(Me.ZenmeRixDataSet.Cities)
                CityCb.SelectedValue = FrmCity.LstBx("ID", FrmCity.FormBS.Position).Value
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub Panel5_VisibleChanged(e As Object, n As EventArgs) Handles Panel5.VisibleChanged
        Try
            If Panel5.Visible = False Then
                FRec.Visible = False
                BFind.Text = "1786"
                BFind.BackColor = NavBCol
                ' Visibility drives FRec, BFind's caption and colour, and the form height: 525
                ' when closed and 575 when open, which makes room for the panel.
                Me.ClientSize = New System.Drawing.Size(890, 525)
            Else
                FRec.Visible = True
                BFind.Text = "6682"
                BFind.BackColor = WinBCol
                Me.ClientSize = New System.Drawing.Size(890, 575)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub


End Class
