Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports ExcelDataReader
Imports System.Data.OleDb
Imports System.Management
Partial Public Class Mydany
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CMD is a second query helper, used here only by BDelt_Click.
    ''' </summary>
    Private ReadOnly CMD As New ClssQyery
    ''' <summary>
    ''' UpdQry receives the delete result text. DelQry gathers removed detail ids as ",id" for
    ''' PostThrUp, and MYdanyEdit resets DelQry and InsrtQry on every mode switch.
    ''' </summary>
    Dim UpdQry As String
    Dim DelQry As String
    Dim InsrtQry As String
    ''' <summary>
    ''' MYdanyEdit switches the form between browse and edit. Enteble turns the record buttons on,
    ''' and VLE turns on saving, the detail panel and row adding and removal. Callers pass (True,
    ''' False) to browse and (False, True) to edit.
    ''' </summary>
    Sub MYdanyEdit(ByVal Enteble As Boolean, ByVal VLE As Boolean)
        Try
            BNew.Enabled() = Enteble
            BEdt.Enabled = Enteble
            BDelt.Enabled() = Enteble
            BFind.Enabled = Enteble
            BPrnt.Enabled() = Enteble

            BSav.Enabled = VLE
            GroupBox1.Enabled = VLE
            DatTx.Visible = Enteble
            ' Resetting DelQry here keeps deletions from an abandoned edit out of the next save.
            DelQry = ""
            InsrtQry = ""

            MydanyDDGV.MultiSelect = Enteble
            ' BExt_Click compares the caption with the same string 132728 to choose between
            ' cancelling and closing, so the two must stay in step.
            If BSav.Enabled Then
                BExt.Text = (AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(132728))
            Else
                BExt.Text = (AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(132750))
            End If

            MydanyDDGV.AllowUserToAddRows() = VLE
            MydanyDDGV.AllowUserToDeleteRows() = VLE
            PanelEdt.Visible = VLE

            Tnql.Enabled = Enteble

        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Each LoadAutoComplete call refills the shared AutoCompleteList, so the list must be assigned
    ''' to its text box before the next call loads another one.
    ''' </summary>
    Sub FillAutoSug()
        LoadAutoComplete(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(148540) & WorkYear)
        MozfTx.AutoCompleteCustomSource() = AutoCompleteList

        LoadAutoComplete(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(148654) & WorkYear)
        AdrssTx.AutoCompleteCustomSource() = AutoCompleteList

        LoadAutoComplete(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(148770) & WorkYear)
        Mob1Tx.AutoCompleteCustomSource() = AutoCompleteList

        LoadAutoComplete(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(148884) & WorkYear)
        Mob2Tx.AutoCompleteCustomSource() = AutoCompleteList
    End Sub
    ''' <summary>
    ''' On Enter, any control except the one named by 147216 gets its key suppressed and the keys
    ''' from 132770 sent in its place. Function keys click toolbar buttons, so a disabled button
    ''' ignores its key, and F4, F6, F9 and F10 do nothing.
    ''' </summary>
    Private Sub Mydany_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        On Error Resume Next
        Select Case e.KeyCode

            Case Keys.Enter
                If Me.ActiveControl.Name <> AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(147216) Then
                    e.SuppressKeyPress = True
                    SendKeys.Send(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(132770))
                End If
            Case Keys.F2
                BNew.PerformClick()
            Case Keys.F3
                BEdt.PerformClick()
            Case Keys.F4
            Case Keys.F5
                BSav.PerformClick()
            Case Keys.F6
            Case Keys.F7
                BFind.PerformClick()
            Case Keys.F8
                BDelt.PerformClick()
            Case Keys.F9
            Case Keys.F10
            Case Keys.F11
                BPrnt.PerformClick()
            Case Keys.Escape
                BExt.PerformClick()
        End Select
    End Sub
    ''' <summary>
    ''' The detail rows are cleared first so that Fill reloads them rather than adding to rows
    ''' already held.
    ''' </summary>
    Private Sub FillMydanyD()
        ZenmeRixDataSet.MydanyD.Rows.Clear()
        OleDbDataAdapter2.SelectCommand.Connection() = Conn
        OleDbDataAdapter2.SelectCommand.CommandText() = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(148998)
        OleDbDataAdapter2.Fill(ZenmeRixDataSet.MydanyD)
    End Sub
    ''' <summary>
    ''' The order is: clear the headers, point the adapter at WorkYear, enter browse mode, fill the
    ''' headers, then fill the details. With no records, a new entry starts at once.
    ''' </summary>
    Private Sub Mydany_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ZenmeRixDataSet.Mydany.Rows.Clear()
            OleDbDataAdapter1.SelectCommand.Connection() = Conn
            OleDbDataAdapter1.SelectCommand.CommandText() = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(149060) & WorkYear
            BNew.Enabled() = False
            BEdt.Enabled() = False
            BDelt.Enabled() = False
            BPrnt.Enabled() = False
            MYdanyEdit(True, False)


            OleDbDataAdapter1.Fill(ZenmeRixDataSet.Mydany)

            FillMydanyD()
            If MydanyBS.Count() = 0 Then
                ' The earlier MYdanyEdit(True, False) call has enabled BNew, so PerformClick takes
                ' effect.
                BNew.PerformClick()
            End If
        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' In edit mode, this cancels the edit and returns to browse mode. It then closes the form if
    ''' no records remain, or otherwise reloads the details to discard unsaved detail changes. In
    ''' browse mode it just closes the form.
    ''' </summary>
    Private Sub BExt_Click(sender As Object, e As EventArgs) Handles BExt.Click
        Try
            If BExt.Text = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(132728) Then

                MydanyBS.CancelEdit()
                MYdanyEdit(True, False)
                If MydanyBS.Count() = 0 Then
                    Me.Close()
                Else
                    FillMydanyD()
                End If

            Else
                Me.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' After the user confirms, one RunDml call uses the header id twice. Only a reply equal to
    ''' 130146 removes the row, and an emptied list starts a new entry. Any other reply is shown to
    ''' the user.
    ''' </summary>
    Private Sub BDelt_Click(sender As Object, e As EventArgs) Handles BDelt.Click
        Try
            UpdQry = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146)
            ShowMessage(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(149610), False, True, My.Resources.MsgError, Color.Red)
            If My.Forms.DialogMsg.DialogResult = DialogResult.OK Then
                UpdQry = CMD.RunDml(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(149664) & ToInt(IDTx.Text, 0) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(149726) & ToInt(IDTx.Text, 0), False)
                If UpdQry = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146) Then
                    MydanyBS.RemoveCurrent()
                    If MydanyBS.Count() = 0 Then BNew.PerformClick()
                Else
                    MsgBox(UpdQry, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub

    Private Sub BPrnt_Click(sender As Object, e As EventArgs) Handles BPrnt.Click
        Try
            ' Single quotes in each field are doubled so the values stay inside their literals.
            ' The current date goes in twice, once in DateFmt and once through ToHijri.
            FrmRepV.ComTA.SelectCommand.CommandText() = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140308) & Now.ToString(DateFmt) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140366) & ToHijri(Now, DateFmt) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140392) & AqarNamATx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140420) & MalkTx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140450) & AmelTx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140480) & DatTx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140510) & DatDB.Value.ToString(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(149798)) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140540) & N_oTx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140568) & AdrssTx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140598) & Mob1Tx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(140628) & Mob2Tx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(149810) & MozfTx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(149840) & AqarNoTx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(149872) & MountTx.Text.Replace("'", "''") & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(149904) & WorkYear
            ShowReport(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(149988), IDTx.Text, AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3188), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(150012), AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(150048) & IDTx.Text, FrmRepV.AqareDS.MydanyD, AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(141010), False, "", Nothing)
        Catch ex As Exception
            ' Report errors go to ShowReportError instead of the message box used elsewhere.
            ShowReportError(ex.Message)
        End Try
    End Sub
End Class
