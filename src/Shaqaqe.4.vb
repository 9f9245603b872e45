Partial Public Class Shaqaqe
    Inherits System.Windows.Forms.Form

    Private ReadOnly Q As ClssQyery
    Private OldAqarNo As String
    Private SQLStr As String
    Private SqlUNo As String
    Private ccc As String

    Private Sub BSav_Click(ByVal e As Object, ByVal n As EventArgs) Handles BSav.Click
        Try
            ccc = StringTable.Text(130146)
            SkipDtgClick = False
            If VL1(AmaerIDTx.Text, 0) = 0 Then
                ShowMsg(StringTable.Text(258464), False, False, MsgImage(), Color.Blue)
                MalkBros.PerformClick()
                Return
            End If
            If Trim(AqarNoTx.Text).Length < 1 Then
                ShowMsg(StringTable.Text(262402), False, False, MsgImage(), Color.Blue)
                AqarNoTx.Focus()
                Return
            End If
            Dim CK As Integer = 0
            If Not AqarNoTx.Text = Me.OldAqarNo Then CK = Q.IntFn(StringTable.Text(262444) & VL1(AmaerIDTx.Text, 0) & StringTable.Text(249444) & Me.AqarNoTx.Text & StringTable.Text(169704) & IDval, False)
            If CK >= 1 Then
                ShowMsg(StringTable.Text(184250), False, False, MsgImage(), Color.Blue)
                Return
            End If
            If VL1(Me.AqarIDTx.Text, 0) < 1 Then
                ccc = (Q.RunDml(StringTable.Text(262544) & VL1(AmaerIDTx.Text, 0) & StringTable.Text(130114) & VL1(IDval, 0) & StringTable.Text(130120) & Me.AqarNoTx.Text & StringTable.Text(130138), False))
                If ccc = StringTable.Text(130146) Then
                    Me.AqarIDTx.Text = Q.IntFn(StringTable.Text(262662) & VL1(AmaerIDTx.Text, 0) & StringTable.Text(248972) & IDval & StringTable.Text(184518) & Me.AqarNoTx.Text & StringTable.Text(133862), False)
                Else
                    Return
                End If
            End If
            Me.SQLStr = StringTable.Text(262760) & VL1(AmaerIDTx.Text, 0) & StringTable.Text(134510) & VL1(IDval, 0) & StringTable.Text(134540) & VL1(UsrID, 0) &
                StringTable.Text(184604) & AqarNoTx.Text & StringTable.Text(184660) & AqarStatCB.Text & StringTable.Text(184728) & WaghhCB.Text &
                StringTable.Text(249780) & TashtebTypCB.Text & StringTable.Text(249818) & CkVal(TakeefCB.Checked) &
                StringTable.Text(180092) & NumVal(MesahTx.Text) & StringTable.Text(260768) & VL1(TabeqNoTx.Text, 0) &
                StringTable.Text(249846) & NumVal(SomPricTx.Text) & StringTable.Text(184786) & NumVal(EgarPricTx.Text) &
                StringTable.Text(184818) & NumVal(VatTaxTx.Text) &
                StringTable.Text(262822) & VL1(MagalsAddTx.Value, 0) & StringTable.Text(262854) & VL1(NomAddTx.Value, 0) &
                StringTable.Text(262880) & VL1(MaishaAddTx.Value, 0) & StringTable.Text(262912) & VL1(MatabkhAddTx.Value, 0) &
                StringTable.Text(249932) & VL1(HamamatAddTx.Value, 0) & StringTable.Text(262946) & VL1(SharfatAddTx.Value, 0) &
                StringTable.Text(262980) & VL1(GrafSumTx.Value, 0) & StringTable.Text(263008) & CkVal(MatabkhRofofCB.Checked) &
                StringTable.Text(260880) & CkVal(GazeCB.Checked) & StringTable.Text(249966) & KahrbaadadTx.Text &
                StringTable.Text(260902) & AsasCB.Text & StringTable.Text(170494) & NotsTx.Text & StringTable.Text(250002) & AqarIDTx.Text
            If SqlUNo <> AmarNamTx.Text & StringTable.Text(249258) & AsasCB.Text & StringTable.Text(130172) & AqarNoTx.Text And SqlUNo.Length > 2 Then
                Me.SQLStr &= StringTable.Text(185044) & AmarNamTx.Text & StringTable.Text(249258) & AsasCB.Text & StringTable.Text(130172) & AqarNoTx.Text & StringTable.Text(185112) & SqlUNo &
                    StringTable.Text(185152) & AmarNamTx.Text & StringTable.Text(249258) & AsasCB.Text & StringTable.Text(130172) & AqarNoTx.Text & StringTable.Text(185112) & SqlUNo &
                    StringTable.Text(185230) & AmarNamTx.Text & StringTable.Text(249258) & AsasCB.Text & StringTable.Text(130172) & AqarNoTx.Text & StringTable.Text(185112) & SqlUNo &
                    StringTable.Text(185308) & AmarNamTx.Text & StringTable.Text(249258) & AsasCB.Text & StringTable.Text(130172) & AqarNoTx.Text & StringTable.Text(185112) & SqlUNo &
                    StringTable.Text(185394) & AmarNamTx.Text & StringTable.Text(249258) & AsasCB.Text & StringTable.Text(130172) & AqarNoTx.Text & StringTable.Text(185112) & SqlUNo &
                    StringTable.Text(185474)
            End If
            ccc = Q.RunDml(Me.SQLStr, False)
            If ccc = StringTable.Text(130146) Then
                EnableCtrls(True, False)
                GetBS().EndEdit()
            Else
                Call MsgBox(ccc, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
            End If
        Catch s As Exception
            Call MsgBox(s.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub BEdt_Click(e As Object, n As EventArgs) Handles BEdt.Click
        Try
            Me.SqlUNo = AmarNamTx.Text & StringTable.Text(249258) & AsasCB.Text & StringTable.Text(130172) & AqarNoTx.Text
            Me.OldAqarNo = AqarNoTx.Text
            EnableCtrls(False, True)
            Add_New.Text = StringTable.Text(134414)
            AqdEgar.Enabled = False
            If MoagrahCB.Checked Then MalkBros.Enabled = False
        Catch s As Exception
            Call MsgBox(s.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub BFind_Click(e As Object, n As EventArgs) Handles BFind.Click
        Try
            If BFind.Text = StringTable.Text(147018) Then
                ShowBrowse(StringTable.Text(263046) & IDval, StringTable.Text(185876), StringTable.Text(154266))
                If MainAqar.CustBros.DialogResult = DialogResult.OK Then
                    Dim i As Integer = GetBS().Find(StringTable.Text(4758), SelectedID)
                    GetBS().Position = i
                End If
            End If
        Catch s As Exception
            Call MsgBox(s.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try

    End Sub

    Private Sub FormatPrices(e As Object, n As EventArgs)
        On Error Resume Next
        Me.SomPricTx.Text = FormatNumber(NumVal(Me.SomPricTx.Text), 2)
        Me.EgarPricTx.Text = FormatNumber(NumVal(Me.EgarPricTx.Text), 2)
        Me.VatTaxTx.Text = FormatNumber(NumVal(Me.VatTaxTx.Text), 2)
        Me.EgarNoTaxTx.Text = FormatNumber(NumVal(Me.EgarNoTaxTx.Text), 2)
        If MoagrahCB.Checked Then Call FndEgr(True) Else Call FndEgr(False)

    End Sub

    Private Sub Frm_KeyPress(e As Object, n As KeyPressEventArgs)
        On Error Resume Next
        Select Case Me.ActiveControl.Name
            Case StringTable.Text(183320), StringTable.Text(185900)
                KeyFilter(n, "")
            Case StringTable.Text(183474), StringTable.Text(138378), StringTable.Text(178812), StringTable.Text(178858), StringTable.Text(178836), StringTable.Text(178792), StringTable.Text(178774), StringTable.Text(138470)
                KeyFilter(n, StringTable.Text(134408))

        End Select
    End Sub

End Class
