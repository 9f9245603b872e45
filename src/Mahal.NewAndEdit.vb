' Drives the new, edit, cancel and close modes of a shop-unit record form whose fields are bound
' through MahalBindingSource. EnableForm is the single switch between browse mode and edit mode,
' and every button handler calls it after changing the binding source. BNew proposes the next unit
' number from the largest existing one for the same owner and WorkYear. BEdt keeps the current
' description and number in CusNameNo and CusNo before editing starts. The key handler maps the
' Enter, function, Escape and arrow keys onto the form's buttons.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Drawing.Imaging
Imports System.Management
Imports System.Security.Cryptography
Imports ExcelDataReader
Partial Public Class Mahal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the scalar text query that BNew_Click uses to read the current highest unit number.
    ''' </summary>
    Private ReadOnly Qry As New ClssQyery
    Private AqarNoOldTx As String
    ''' <summary>
    ''' The filter is cleared in browse mode and set to the image filter in edit mode.
    ''' </summary>
    Private ReadOnly OpenImg As New OpenFileDialog
    ''' <summary>
    ''' Holds the activity combo text while the Mahal table is refilled, so the refill does not lose
    ''' the selection.
    ''' </summary>
    Private STMahl As String
    Private MuntqSrch As String

    ''' <summary>
    ''' Callers pass opposite flags: e True with n False gives browse mode, and e False with n True
    ''' gives edit mode. Without code 117 in SettForm.SignAqar the form closes. Each other
    ''' permission code gates one button, and a button whose code is missing keeps its current
    ''' Enabled state.
    ''' </summary>
    Private Sub EnableForm(ByVal e As Boolean, ByVal n As Boolean) 'الكنترولز الخاصة بالفورم 
        Try
            If Not SettForm.SignAqar.Contains("117") Then Close()
            If SettForm.SignAqar.Contains("118") Then BNew.Enabled = e
            If SettForm.SignAqar.Contains("120") Then BEdt.Enabled = e
            If SettForm.SignAqar.Contains("122") Then BDelt.Enabled = e
            If SettForm.SignAqar.Contains("123") Then
                BFind.Enabled = e
                Tnql.Enabled = e
            End If
            If SettForm.SignAqar.Contains("125") Then BPrnt.Enabled = e

            BSav.Enabled = n
            BReport.Enabled = e
            MalkNew.Enabled = n
            MalkBros.Enabled = n
            MesahTx.ReadOnly = e
            AqarNoTx.ReadOnly = e
            WaghhCB.Enabled = n
            TashtebTypCB.Enabled = n
            NshatMahalCB.Enabled = n
            SomPricTx.ReadOnly = e
            HamamatTx.Enabled = n
            KahrbaadadTx.Enabled = n
            MdakhlAddTx.Enabled = n
            TakeefCB.Enabled = n
            AqarStatCB.Enabled = n
            RomAddTx.Enabled = n
            EgarNoTaxTx.ReadOnly = e
            AqarNoTx.ReadOnly = e
            NotsTx.ReadOnly = e
            Add_New.Text = ""
            EgarNoTaxTx.ReadOnly = e
            AqdEgar.Enabled = e
            ' BExt_Click reads this caption to choose between cancelling the edit and closing the
            ' form.
            If BSav.Enabled = True Then
                BExt.Text = "الغاء"
            Else
                BExt.Text = "اغلاق"
            End If
            Dim country As Integer = CityCb.SelectedValue
            If e = True Then
                OpenImg.Filter = ""
            Else
                OpenImg.Filter = "ملفات صور (*.jpg;*.jpeg;*.png)| *.jpg;*.jpeg;*.png|" &
                    "All Files (*.*)|*.*" & ToInt(CStr(CountryCb.SelectedValue), 0) & "ID="
            End If
            CityCb.SelectedValue = country
            STMahl = NshatMahalCB.Text
            ' The Mahal table is cleared and then refilled, so the activity list reloads without
            ' duplicate rows.
            AqarElecDataSet1.Mahal.Rows.Clear()
            OleDbDataAdapter11.Fill(AqarElecDataSet1.Mahal)
            NshatMahalCB.Text = STMahl
        Catch ex As Exception
        End Try
    End Sub


    Private Sub BNew_Click(sender As Object, e As EventArgs) Handles BNew.Click

        Try
            ' The query runs before AddNew, while AmaerIDTx still shows the current owner, and is
            ' limited to that owner and WorkYear.
            Dim str As String = Qry.TxtFn("Select Max(AqarNo) from D002Mahal where MalkID=" & ToInt(AmaerIDTx.Text, 0) & " and Domain='" & WorkYear & "'", False)
            ' Area, rent price and owner are captured here because AddNew clears the bound fields;
            ' they are written back after it.
            Dim sompric As Double = ToDbl(EgarPricTx.Text)
            Dim mesah As Double = ToDbl(MesahTx.Text)
            Dim amaerid As Integer = ToInt(AmaerIDTx.Text, 0)
            CusNameNo = ""
            MahalBindingSource.AddNew()
            AqarStatCB.Text = "متاح"
            CusNo = ""
            AqarNoTx.Focus()
            EnableForm(False, True)
            Add_New.Text = "اضافة جديد"
            MesahTx.Text = mesah
            EgarPricTx.Text = sompric
            AmaerIDTx.Text = amaerid
            ' Each occurrence of the extracted numeric part is replaced by that number plus one.
            ' For example, if "B-7" yields "7", the result is "B-8".
            AqarNoTx.Text = Replace(str, ExtractNumber(str), ToInt(ExtractNumber(str), 0) + 1)
        Catch
            ' Any exception in the block, including a lookup that returns nothing, sets the
            ' proposed number to 1.
            AqarNoTx.Text = 1
        End Try
    End Sub


    Private Sub MoagrahCB_CheckedChanged(ByVal e As Object, ByVal n As EventArgs) Handles MoagrahCB.CheckedChanged
        Try
            If MoagrahCB.Checked = True Then
                FldsEptyAkod(True)
            ElseIf MoagrahCB.Checked = False Then
                FldsEptyAkod(False)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' The browse list is limited to customers with CustOrigin=1 in the current WorkYear. Only an
    ''' OK result copies the chosen id into AmaerIDTx.
    ''' </summary>
    Private Sub MalkBros_Click(ByVal e As Object, ByVal n As EventArgs) Handles MalkBros.Click
        Try
            ShowBrowse("CustOrigin=1 and Domain='" & WorkYear & "'", "Cust_ID", "FullName")
            If CustBros.DialogResult = DialogResult.OK Then AmaerIDTx.Text = SelectedCustId
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub


    Private Sub BEdt_Click(ByVal e As Object, ByVal n As EventArgs) Handles BEdt.Click
        Try
            ' Keeps the unit's description and original number so they are still available after
            ' the fields are edited.
            CusNameNo = AmarNamTx.Text & "  في المحلة " & NshatMahalCB.Text & " رقم " & AqarNoTx.Text
            CusNo = AqarNoTx.Text
            EnableForm(False, True)
            Add_New.Text = "تعديل"
            AqdEgar.Enabled = False
            ' When the unit is marked as leased, the owner browse stays locked while editing.
            If MoagrahCB.Checked = True Then MalkBros.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TakeefCB_CheckedChanged(ByVal e As Object, ByVal n As EventArgs) Handles TakeefCB.CheckedChanged
        Try
            If TakeefCB.Checked = True Then
                TakeefCB.Text = "عليها تكليف "
            Else
                TakeefCB.Text = "لا يوجد تكليف"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BExt_Click(ByVal e As Object, ByVal n As EventArgs) Handles BExt.Click
        Try
            If BExt.Text = "الغاء" Then
                ' Pending changes are reverted, and the form then returns to browse mode. If no
                ' rows remain, for example after cancelling the first new record in an empty
                ' table, the form closes.
                MahalBindingSource.CancelEdit()
                EnableForm(True, False)
                If MahalBindingSource.Count = 0 Then
                    Close()
                End If
            Else
                Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub Mahal_KeyDown(ByVal e As Object, ByVal n As KeyEventArgs) Handles Me.KeyDown
        ' A failure in any PerformClick below is ignored, so a key press never raises an error.
        On Error Resume Next
        Select Case n.KeyCode
            Case Keys.Enter
                n.SuppressKeyPress = True
                ' Enter is turned into Tab, which moves the focus to the next field.
                SendKeys.Send("{Tab}")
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
            Case Keys.F9
                BPrnt.PerformClick()
            Case Keys.Escape
                BExt.PerformClick()
            ' The arrow keys are mirrored: Left moves next, Right moves previous, Up goes to the
            ' last record and Down to the first.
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


End Class
