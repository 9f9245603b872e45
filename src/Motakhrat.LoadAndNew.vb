' Loads rows into ZenmeRixDataSet.Motakhrat and switches the form between a browse state and an
' entry state. Load disables every command button, fills the table through ConSum, then calls
' BtnChk(True, False) to browse. BNew and BEdt call BtnChk(False, True) to unlock the inputs.
' BtnChk re-enables a command only when SettForm.SignAqar contains its matching entry, so Load's
' disabling must come first.
Imports System.Data.SqlClient
Imports System.Math

Partial Public Class Motakhrat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' B marks the browse state and B1 the entry state, and callers pass opposite values. Commands
    ''' without a matching SignAqar entry keep their prior state.
    ''' </summary>
    Sub BtnChk(ByVal B As Boolean, ByVal B1 As Boolean)
        Try
            If Not SettForm.SignAqar.Contains(Siawi(229718)) Then Me.Close()

            If SettForm.SignAqar.Contains(Siawi(229750)) Then Me.BNew.Enabled = B
            If SettForm.SignAqar.Contains(Siawi(229780)) Then Me.BEdt.Enabled = B
            If SettForm.SignAqar.Contains(Siawi(229810)) Then Me.BDelt.Enabled = B
            If SettForm.SignAqar.Contains(Siawi(229840)) Then
                Me.BFind.Enabled = B
                Me.Tnql.Enabled = B
            End If
            If SettForm.SignAqar.Contains(Siawi(229874)) Then Me.BPrnt.Enabled = B

            Me.BPay.Enabled = B
            Me.BrosAmel.Enabled = B1
            Me.BSav.Enabled = B1

            Me.DatSand.Enabled = B1
            Me.DatSandTx.Visible = B
            Me.DatDP.Enabled = B1
            Me.DatTx.Visible = B
            Me.SheqDatDP.Enabled = B1

            Me.SandNoTx.ReadOnly = B
            Me.MountTx.ReadOnly = B
            Me.MontTX.ReadOnly = B
            Me.MoqablTx.ReadOnly = B
            Me.SheqNoTx.ReadOnly = B

            Me.BankTx.Enabled = B1
            Me.PayWayCB.Enabled = B1
            Me.BankNew.Enabled = B1

            Me.Add_New.Text = ""
            Me.SheqDatDP.ShowCheckBox = B1
            Me.SheqDatTx.Visible = B
            ' The BExt caption follows BSav, so it differs between the entry and browse states.
            If Me.BSav.Enabled Then Me.BExt.Text = Siawi(132728) Else Me.BExt.Text = Siawi(132750)
            If Me.PayWayCB.SelectedIndex < 0 Then Me.PayWayCB.SelectedIndex = 0
        Catch ex As Exception
            ' Any failure here shows the message and closes the form.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            Me.Close()
        End Try
    End Sub


    Private Sub ConSum()

        ' Clearing first keeps a repeated call from adding rows on top of the earlier load.
        ZenmeRixDataSet.Motakhrat.Rows.Clear()

        OleDbDataAdapter8.SelectCommand.Connection = Conn
        ' WorkYear is appended last, so the result depends on the current working-year value.
        OleDbDataAdapter8.SelectCommand.CommandText = Siawi(169264) & PrintSelect(Siawi(2808)) & Siawi(338490) & WorkYear
        OleDbDataAdapter8.Fill(ZenmeRixDataSet.Motakhrat)

    End Sub

    Private Sub Motakhrat_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            TolBtn.Renderer = New ToolStripProfessionalRenderer(New ControlDarkCls)

            Me.BNew.Enabled = False
            Me.BEdt.Enabled = False
            Me.BDelt.Enabled = False
            Me.BFind.Enabled = False
            Me.Tnql.Enabled = False
            Me.BPrnt.Enabled = False
            ' This uses the same key that ConSum passes to PrintSelect.
            Me.ViowRowLbl.Text = PrintValue(Siawi(2808))

            ConSum()

            SheqPanl.Visible = False
            BtnChk(True, False)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub BNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BNew.Click
        Try
            BtnChk(False, True)
            ' AddNew runs after the inputs are unlocked, and DatSand then defaults the new row's
            ' date to today.
            MotakhratBindingSource.AddNew()
            Me.Add_New.Text = Siawi(134290)
            Me.DatSand.Value = Today
            ' This is placed after BtnChk(False, True) so that BrosAmel is already enabled when
            ' clicked.
            BrosAmel.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub MountTx_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MountTx.TextChanged
        Try
            ' Non-numeric or empty text makes CDbl throw, and the catch resets the amount to 0.
            ' Both that reset and the browse-state reformatting re-raise this handler.
            Me.MontTX.Text = NumToWords(CDbl(Me.MountTx.Text))
            If Not Me.BSav.Enabled Then Me.MountTx.Text = FormatNumber(ToDbl(Me.MountTx.Text), 2)

        Catch ex As Exception
            Me.MountTx.Text = 0
        End Try
    End Sub

    ''' <summary>
    ''' This runs on every ListChanged of the binding source, not on a text change.
    ''' </summary>
    Private Sub Tnql_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MotakhratBindingSource.ListChanged
        Try
            ' The caption and colour of BFind show whether a filter is active. Errors are ignored.
            If MotakhratBindingSource.Filter = "" Then
                Me.BFind.Text = Siawi(147018)
                Me.BFind.BackColor = NavBCol
            Else
                Me.BFind.Text = Siawi(171274)
                Me.BFind.BackColor = WinBCol
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BEdt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BEdt.Click
        Try
            BtnChk(False, True)
            Me.Add_New.Text = Siawi(134414)
            ' Each picker is checked only when its bound text holds a valid date, so empty dates
            ' stay unchecked while editing.
            If IsDate(Me.DatTx.Text) Then Me.DatDP.Checked = True Else Me.DatDP.Checked = False
            If IsDate(Me.SheqDatTx.Text) Then Me.SheqDatDP.Checked = True Else Me.SheqDatDP.Checked = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
End Class
