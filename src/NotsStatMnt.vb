Imports System.ComponentModel
Public Class NotsStatMnt
    ''' <summary>
    ''' Centring runs after InitializeComponent because the panel and form sizes are only set once
    ''' the designer code has built the controls.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        FormCls.JustationControls(Me, Me.Panel1)
    End Sub
    ''' <summary>
    ''' F5 and Escape reuse the Save and Exit button handlers, and On Error Resume Next drops any
    ''' error raised by either click.
    ''' </summary>
    Private Sub Form_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.F5 : Me.BSav.PerformClick()
            Case Keys.Escape : Me.BExt.PerformClick()
        End Select
    End Sub
    Private Sub BSav_Click(sender As Object, e As EventArgs) Handles BSav.Click
        Try
            ' The ini key is chosen from the menu's caption: a caption matching NotsMalk saves
            ' under NotsMalk.Name, and any other caption, including one never set by ChekClicks,
            ' saves under NotsAmel.Name.
            If Me.StateMent.Text = NotsMalk.Text Then
                AppIni.WriteString("StateMent", NotsMalk.Name, NoteTx.Text)
            Else
                AppIni.WriteString("StateMent", NotsAmel.Name, NoteTx.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub NotsStatMnt_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.BExt.PerformClick()
    End Sub

    Private Sub BExt_Click(sender As Object, e As EventArgs) Handles BExt.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps exactly one dropdown item checked and mirrors its caption into StateMent, which is
    ''' what BSav_Click compares against to pick the save key.
    ''' </summary>
    Private Sub ChekClicks(ByVal idd As ToolStripMenuItem)
        Try
            Dim Mnu As ToolStripMenuItem
            For Each Mnu In Me.StateMent.DropDownItems
                Mnu.Checked = False
            Next
            idd.Checked = True
            Me.StateMent.Text = idd.Text
            ' Loads the note saved for the chosen item from the StateMent section, falling back to
            ' an empty box when none exists.
            NoteTx.Text = AppIni.GetString("StateMent", idd.Name, "")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub NotsMalk_Click(sender As Object, e As EventArgs) Handles NotsMalk.Click
        Call Me.ChekClicks(Me.NotsMalk)
    End Sub
    Private Sub NotsAmel_Click(sender As Object, e As EventArgs) Handles NotsAmel.Click
        Call Me.ChekClicks(Me.NotsAmel)
    End Sub
    Private Sub ButInsrt_Click(sender As Object, e As EventArgs) Handles ButInsrt.Click
        Try
            NoteTx.Text = NoteTx.Text.Insert(NoteTx.SelectionStart, "")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
End Class

''' <summary>Layout helper the statement-notes form calls: centres its panel in the form.</summary>
Module FormCls
    Public Sub JustationControls(frm As Form, pnl As Control)
        ' Integer division halves the spare space, and Math.Max pins an oversized panel to the
        ' edge: client 800 and panel 600 give 100, while panel 900 gives -50, clamped to 0.
        pnl.Left = Math.Max(0, (frm.ClientSize.Width - pnl.Width) \ 2)
        pnl.Top = Math.Max(0, (frm.ClientSize.Height - pnl.Height) \ 2)
    End Sub
End Module
