Partial Public Class Shaqaqe
    Inherits System.Windows.Forms.Form

    Private ReadOnly Q As New ClssQyery
    Private OldAqarNo As String
    Private SQLStr As String
    Private SqlUNo As String
    Private ccc As String

    Private Sub BSav_Click(ByVal e As Object, ByVal n As EventArgs) Handles BSav.Click
        Try
            ccc = StringTable.Text(130146)
            ' StateFlag is cleared on every save attempt, before any of the checks below can stop
            ' it.
            StateFlag = False
            ' A building has to be chosen first. An ID of 0, including non-numeric text, opens the
            ' building browser and ends the save, so nothing is written.
            If ToInt(AmaerIDTx.Text, 0) = 0 Then
                ShowMessage(StringTable.Text(258464), False, False, My.Resources.MsgInfo, Color.Blue)
                MalkBros.PerformClick()
                Return
            End If
            ' Trim makes an apartment number of only spaces count as empty.
            If Trim(AqarNoTx.Text).Length < 1 Then
                ShowMessage(StringTable.Text(262402), False, False, My.Resources.MsgInfo, Color.Blue)
                AqarNoTx.Focus()
                Return
            End If
            Dim CK As Integer = 0
            ' The duplicate count runs only when the number differs from the one captured by BEdt.
            ' An unchanged number leaves CK at 0, so a record is never counted as its own
            ' duplicate.
            If Not AqarNoTx.Text = Me.OldAqarNo Then CK = Q.IntFn(StringTable.Text(262444) & ToInt(AmaerIDTx.Text, 0) & StringTable.Text(249444) & Me.AqarNoTx.Text & StringTable.Text(169704) & BranchId, False)
            If CK >= 1 Then
                ShowMessage(StringTable.Text(184250), False, False, My.Resources.MsgInfo, Color.Blue)
                Return
            End If
            ' An ID below 1 marks a record never saved. A row is first inserted with building,
            ' branch and number, and its ID is then read back by those same three values. This
            ' gives the update below a row to target.
            If ToInt(Me.AqarIDTx.Text, 0) < 1 Then
                ccc = (Q.RunDml(StringTable.Text(262544) & ToInt(AmaerIDTx.Text, 0) & StringTable.Text(130114) & ToInt(BranchId, 0) & StringTable.Text(130120) & Me.AqarNoTx.Text & StringTable.Text(130138), False))
                If ccc = StringTable.Text(130146) Then
                    Me.AqarIDTx.Text = Q.IntFn(StringTable.Text(262662) & ToInt(AmaerIDTx.Text, 0) & StringTable.Text(248972) & BranchId & StringTable.Text(184518) & Me.AqarNoTx.Text & StringTable.Text(133862), False)
                Else
                    ' If the insert result does not match the text held in ccc, the save ends with
                    ' no message.
                    Return
                End If
            End If
            ' One statement writes every field, keyed by AqarIDTx at its end. Check boxes pass
            ' through BoolToInt, and numeric boxes through ToDbl or ToInt, so text that is not a
            ' number is written as the fallback value.
            Me.SQLStr = StringTable.Text(262760) & ToInt(AmaerIDTx.Text, 0) & StringTable.Text(134510) & ToInt(BranchId, 0) & StringTable.Text(134540) & ToInt(DataModule.LoginUserNo, 0) &
                StringTable.Text(184604) & AqarNoTx.Text & StringTable.Text(184660) & AqarStatCB.Text & StringTable.Text(184728) & WaghhCB.Text &
                StringTable.Text(249780) & TashtebTypCB.Text & StringTable.Text(249818) & BoolToInt(TakeefCB.Checked) &
                StringTable.Text(180092) & ToDbl(MesahTx.Text) & StringTable.Text(260768) & ToInt(TabeqNoTx.Text, 0) &
                StringTable.Text(249846) & ToDbl(SomPricTx.Text) & StringTable.Text(184786) & ToDbl(EgarPricTx.Text) &
                StringTable.Text(184818) & ToDbl(VatTaxTx.Text) &
                StringTable.Text(262822) & ToInt(MagalsAddTx.Value, 0) & StringTable.Text(262854) & ToInt(NomAddTx.Value, 0) &
                StringTable.Text(262880) & ToInt(MaishaAddTx.Value, 0) & StringTable.Text(262912) & ToInt(MatabkhAddTx.Value, 0) &
                StringTable.Text(249932) & ToInt(HamamatAddTx.Value, 0) & StringTable.Text(262946) & ToInt(SharfatAddTx.Value, 0) &
                StringTable.Text(262980) & ToInt(GrafSumTx.Value, 0) & StringTable.Text(263008) & BoolToInt(MatabkhRofofCB.Checked) &
                StringTable.Text(260880) & BoolToInt(GazeCB.Checked) & StringTable.Text(249966) & KahrbaadadTx.Text &
                StringTable.Text(260902) & AsasCB.Text & StringTable.Text(170494) & NotsTx.Text & StringTable.Text(250002) & AqarIDTx.Text
            ' SqlUNo joins building name, AsasCB and number. When that label has changed since
            ' BEdt and one was captured (longer than 2 characters), five more statements are
            ' appended. Each carries the new label followed by the old one.
            If SqlUNo <> AmarNamTx.Text & StringTable.Text(249258) & AsasCB.Text & StringTable.Text(130172) & AqarNoTx.Text And SqlUNo.Length > 2 Then
                Me.SQLStr &= StringTable.Text(185044) & AmarNamTx.Text & StringTable.Text(249258) & AsasCB.Text & StringTable.Text(130172) & AqarNoTx.Text & StringTable.Text(185112) & SqlUNo &
                    StringTable.Text(185152) & AmarNamTx.Text & StringTable.Text(249258) & AsasCB.Text & StringTable.Text(130172) & AqarNoTx.Text & StringTable.Text(185112) & SqlUNo &
                    StringTable.Text(185230) & AmarNamTx.Text & StringTable.Text(249258) & AsasCB.Text & StringTable.Text(130172) & AqarNoTx.Text & StringTable.Text(185112) & SqlUNo &
                    StringTable.Text(185308) & AmarNamTx.Text & StringTable.Text(249258) & AsasCB.Text & StringTable.Text(130172) & AqarNoTx.Text & StringTable.Text(185112) & SqlUNo &
                    StringTable.Text(185394) & AmarNamTx.Text & StringTable.Text(249258) & AsasCB.Text & StringTable.Text(130172) & AqarNoTx.Text & StringTable.Text(185112) & SqlUNo &
                    StringTable.Text(185474)
            End If
            ' The update and any appended statements go to the database in a single RunDml call.
            ccc = Q.RunDml(Me.SQLStr, False)
            If ccc = StringTable.Text(130146) Then
                ' Only on success does the form lock and the binding commit the edited row. On
                ' failure the result text is shown and the form stays editable.
                LockForm(True, False)
                TasgelAqarBindingSource.EndEdit()
            Else
                Call MsgBox(ccc, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
            End If
        Catch s As Exception
            Call MsgBox(s.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub BEdt_Click(e As Object, n As EventArgs) Handles BEdt.Click
        Try
            ' The label and number are captured before unlocking, because BSav compares against
            ' them to find renames and duplicates.
            Me.SqlUNo = AmarNamTx.Text & StringTable.Text(249258) & AsasCB.Text & StringTable.Text(130172) & AqarNoTx.Text
            Me.OldAqarNo = AqarNoTx.Text
            LockForm(False, True)
            Add_New.Text = StringTable.Text(134414)
            AqdEgar.Enabled = False
            ' For an apartment marked as rented, the building browser stays disabled, so its
            ' building cannot be changed while editing.
            If MoagrahCB.Checked Then MalkBros.Enabled = False
        Catch s As Exception
            Call MsgBox(s.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub BFind_Click(e As Object, n As EventArgs) Handles BFind.Click
        Try
            If BFind.Text = StringTable.Text(147018) Then
                ShowBrowse(StringTable.Text(263046) & BranchId, StringTable.Text(185876), StringTable.Text(154266))
                If CustBros.DialogResult = DialogResult.OK Then
                    ' After an OK in the browse dialog, the binding looks up the chosen ID in the
                    ' column named by the table entry and moves to that row.
                    Dim i As Integer = TasgelAqarBindingSource.Find(StringTable.Text(4758), SelectedCustId)
                    TasgelAqarBindingSource.Position = i
                End If
            End If
        Catch s As Exception
            Call MsgBox(s.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Runs on every record move. Each assignment also raises that box's TextChanged handler, which
    ''' in view mode only reformats. On Error Resume Next lets a failing line be skipped while the
    ''' rest still run, including the rented-state update at the end.
    ''' </summary>
    Private Sub FormatPrices(e As Object, n As EventArgs) Handles TasgelAqarBindingSource.PositionChanged
        On Error Resume Next
        Me.SomPricTx.Text = FormatNumber(ToDbl(Me.SomPricTx.Text), 2)
        Me.EgarPricTx.Text = FormatNumber(ToDbl(Me.EgarPricTx.Text), 2)
        Me.VatTaxTx.Text = FormatNumber(ToDbl(Me.VatTaxTx.Text), 2)
        Me.EgarNoTaxTx.Text = FormatNumber(ToDbl(Me.EgarNoTaxTx.Text), 2)
        If MoagrahCB.Checked Then Call SetAkdState(True) Else Call SetAkdState(False)

    End Sub

    ''' <summary>
    ''' Keys are filtered by the active control's name. Controls in the first group allow digits
    ''' with no extra character, and those in the second allow one extra character. A missing
    ''' ActiveControl is passed over by On Error Resume Next.
    ''' </summary>
    Private Sub Frm_KeyPress(e As Object, n As KeyPressEventArgs) Handles Me.KeyPress
        On Error Resume Next
        Select Case Me.ActiveControl.Name
            Case StringTable.Text(183320), StringTable.Text(185900)
                DigitsOnly(n, "")
            Case StringTable.Text(183474), StringTable.Text(138378), StringTable.Text(178812), StringTable.Text(178858), StringTable.Text(178836), StringTable.Text(178792), StringTable.Text(178774), StringTable.Text(138470)
                DigitsOnly(n, StringTable.Text(134408))

        End Select
    End Sub

End Class
