' Drives a voucher form over the Snd_Sarf table, switching it between a browse mode and an edit
' mode. Loading fills the bank list and the current year's vouchers, then jumps to the last
' record, or starts a new one when there are none. ThisIsReadOnly is the single switch between
' modes: browse passes (True, False) and edit passes (False, True). BNew and BEdt enter edit mode;
' SSand holds the voucher number being edited, or empty for a new one.
Imports System.Data.SqlClient
Imports System.Management

Partial Public Class SandS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cursor_State controls the browse buttons and read-only text boxes. Butn_State controls the
    ''' edit-only controls. Each browse button is enabled only if SettForm.SignAqar contains its
    ''' code.
    ''' </summary>
    Private Sub ThisIsReadOnly(ByVal Cursor_State As Boolean, ByVal Butn_State As Boolean)
        Try
            ' Close does not end this method, so the remaining lines still run on a closing form.
            If SettForm.SignAqar.Contains("227564") = False Then Me.Close()
            If SettForm.SignAqar.Contains("227594") Then Me.BNew.Enabled = Cursor_State
            If SettForm.SignAqar.Contains("227622") Then Me.BEdt.Enabled = Cursor_State
            If SettForm.SignAqar.Contains("227650") Then Me.BDelt.Enabled = Cursor_State
            ' In a single-line If, both statements after Then are conditional, so Tnql shares
            ' BFind's code.
            If SettForm.SignAqar.Contains("227678") Then Me.BFind.Enabled = Cursor_State : Me.Tnql.Enabled = Cursor_State
            If SettForm.SignAqar.Contains("227710") Then Me.BPrnt.Enabled = Cursor_State

            Me.BSav.Enabled = Butn_State
            Me.AmelBros.Enabled = Butn_State
            Me.BSyana.Enabled = Butn_State
            Me.MalkBros.Enabled = Butn_State
            Me.BankNew.Enabled = Butn_State
            Me.Botn_Bros1.Enabled = Butn_State
            Me.DatDP.Enabled = Butn_State
            Me.SheqDatDP.Enabled = Butn_State

            Me.SandNoTx.ReadOnly = Cursor_State
            Me.NamTx.ReadOnly = Cursor_State
            Me.MountTx.ReadOnly = Cursor_State
            Me.MontTX.ReadOnly = Cursor_State
            Me.MoqablTx.ReadOnly = Cursor_State
            Me.SheqNoTx.ReadOnly = Cursor_State
            Me.ComisionTx.ReadOnly = Cursor_State

            Me.PayWayCB.Enabled = Butn_State
            Me.BankTx.Enabled = Butn_State

            ' Cleared on every switch; BNew and BEdt set their own caption after calling this.
            Me.Add_New.Text = ""
            Me.DatTx.Visible = Cursor_State
            Me.SheqDatDP.ShowCheckBox = Butn_State
            Me.SheqDatTx.Visible = Cursor_State

            ' The exit button's caption follows BSav, so it reads as cancel while editing and as
            ' exit while browsing.
            If Me.BSav.Enabled = True Then
                Me.BExt.Text = "إلغاء"
            Else
                Me.BExt.Text = "خروج"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
            Me.Close()
        End Try
    End Sub

    Private Sub Snd_Sarf_LoadFun()
        ' Clearing first keeps repeated loads from duplicating rows in the table.
        ZenmeRixDataSet.Snd_Sarf.Rows.Clear()
        VillTableAdapter.SelectCommand.Connection = Conn
        ' WorkYear is concatenated into the SQL, so only the working year's rows are loaded, and
        ' only those with Snd_Mozakker=0, Snd_FirstRe=-1 and a positive Snd_Rkm.
        VillTableAdapter.SelectCommand.CommandText = "Select " & PrintSelect("2966") & "Snd_Rkm,Snd_Num,Snd_Mozakker,Snd_Nam,Snd_Dat,Snd_Br,Snd_Mont,Snd_Moqabl,Snd_Mount,Snd_SheqNo,Snd_SheqDat,Snd_ComInterest,Interest,PwsntID from Snd_Sarf where Snd_Mozakker=0 and Snd_FirstRe=-1 and Snd_Rkm>0 and Yer=" & WorkYear & ""
        VillTableAdapter.Fill(ZenmeRixDataSet.Snd_Sarf)
    End Sub

    Private Sub Me_ReadOnly(ByVal Enbl As Boolean)
        On Error Resume Next
        ' On Error Resume Next means a failure here is silently ignored.
        Me.SheqPanl.Visible = Enbl
    End Sub

    Private Sub SandS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.TolBtn.Renderer = New ToolStripProfessionalRenderer(New ControlDarkCls)

            ZenmeRixDataSet.Bank.Rows.Clear()
            BanksTableAdapter.SelectCommand.Connection = Conn
            BanksTableAdapter.SelectCommand.CommandText = "Select Bnk_ID,Bnk_Bank from Bank"
            BanksTableAdapter.Fill(ZenmeRixDataSet.Bank)

            Me.BNew.Enabled = False
            Me.BEdt.Enabled = False
            Me.BDelt.Enabled = False
            Me.BFind.Enabled = False
            Me.Tnql.Enabled = False
            Me.BPrnt.Enabled = False
            ' The cheque panel is hidden for the cash option. For any other payment way, its
            ' labels are built from that option's text.
            If Me.PayWayCB.Text = "نقدي" Then
                Me_ReadOnly(False)
            Else
                Me.SheqNoLb.Text = Me.PayWayCB.Text & " رقم :"
                Me.Sheq_DatLb.Text = "تاريخ " & Me.PayWayCB.Text & " :"
                Me_ReadOnly(True)
            End If
            ThisIsReadOnly(True, False)

            Me.ViowRowLbl.Text = PrintValue("2966")
            Call Snd_Sarf_LoadFun()
            ' Setting Position to Count moves the binding source to its last row.
            Me.SandsBS.Position = Me.SandsBS.Count
            ' With no rows, a new voucher is started at once.
            If Me.SandsBS.Count = 0 Then Me.BNew.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BNew.Click
        Try
            ' This fetches the highest voucher number for the year before AddNew. Any failure,
            ' such as there being no rows, falls to the Catch, which numbers the voucher 1.
            Dim MaxSrf As String = SicUse.TxtFn("Select Max(Snd_Rkm) from Snd_Sarf where Yer=" & WorkYear & "", False)
            Me.SandsBS.AddNew()
            Me.PayWayCB.SelectedIndex = 0
            Me.DatDP.Value = Today()
            SSand = ""
            Me.AmelBros.Focus()
            ThisIsReadOnly(False, True)
            Me.Add_New.Text = "إضافة جديد"
            ' Every occurrence of the extracted numeric part is replaced by that value plus one;
            ' for example, an extracted "12" becomes "13", so "12" gives "13".
            Me.SandNoTx.Text = Replace(MaxSrf, ExtractNumber(MaxSrf), ToInt(ExtractNumber(MaxSrf), 0) + 1)
        Catch
            Me.SandNoTx.Text = 1
        End Try
    End Sub

    Private Sub MountTx_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MountTx.TextChanged
        Try
            ' CDbl throws on empty or non-numeric text. The Catch then writes 0, which raises this
            ' event again and yields the words for zero.
            Me.MontTX.Text = NumToWords(CDbl(Me.MountTx.Text))
            If Me.BSav.Enabled = False Then
                ' Formatting to two decimals happens only while browsing, so typing during an edit
                ' is not reformatted.
                Me.MountTx.Text = FormatNumber(ToDbl(Me.MountTx.Text), 2)
            End If
        Catch
            Me.MountTx.Text = 0
        End Try
    End Sub

    Private Sub Tnql_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tnql.TextChanged
        Try
            ' The caption and colour show whether a filter is active, so the same button either
            ' queries or brings back all rows.
            If Me.SandsBS.Filter = "" Then
                Me.BFind.Text = "إستعلام"
                Me.BFind.BackColor = NavBCol
            Else
                Me.BFind.Text = "جلب الكل"
                Me.BFind.BackColor = WinBCol
            End If
        Catch

        End Try
    End Sub

    Private Sub BEdt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BEdt.Click
        Try
            ' SSand keeps the current voucher number while editing; BNew sets it to empty instead.
            SSand = SandNoTx.Text
            ThisIsReadOnly(False, True)
            Add_New.Text = "تعديل الموجود"
            ' Each date picker's check box is ticked only when its text box holds a valid date.
            If IsDate(Me.DatTx.Text) = True Then
                Me.DatDP.Checked = True
            Else
                Me.DatDP.Checked = False
            End If
            If IsDate(Me.SheqDatTx.Text) = True Then
                Me.SheqDatDP.Checked = True
            Else
                Me.SheqDatDP.Checked = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

End Class
