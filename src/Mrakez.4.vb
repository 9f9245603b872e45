Imports System.Data.OleDb
Imports System.Management

Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms


Partial Public Class Mrakez
    Inherits System.Windows.Forms.Form

    Private ReadOnly W3fINAhfywX As ClssQyery

    Private pfjINFuvjGw As String

    Private wtHINvsfUEy As String
    Private PurINk7XubB As String
    Private FOkINyIFZ7s As String

    Private Shared Function SqlText(value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function

    Private Sub BSav_Click(e As Object, n As EventArgs) Handles BSav.Click
        Dim AqarID As String = ""

        Try

            PurINk7XubB = AppStrings.Lookup(130146)
            If DatDP.Checked = True Then
                DatTx.Text = DatDP.Value.ToString(PublicMod.DateFormat)
            Else
                DatTx.Text = ""
            End If

            If Trim(AqarNoTx.Text).Length < 1 Then
                PublicMod.RMsgBox(AppStrings.Lookup(184020), False, False, vbOKOnly + vbDefaultButton2 + vbApplicationModal + MsgBoxStyle.MsgBoxRight, Color.Blue)
                AqarNoTx.Focus()
                Return
            End If
            If PublicMod.ToInt(MalkIDTx.Text, 0) = 0 Then
                PublicMod.RMsgBox(AppStrings.Lookup(184064), False, False, vbOKOnly + vbDefaultButton2 + vbApplicationModal + MsgBoxStyle.MsgBoxRight, Color.Blue)
                MalkBros.PerformClick()
                Return
            End If

            If AqarNamATx.Text.Length < 4 Then
                PublicMod.RMsgBox(AppStrings.Lookup(184110), False, False, vbOKOnly + vbDefaultButton2 + vbApplicationModal + MsgBoxStyle.MsgBoxRight, Color.Blue)
                AqarNamATx.Focus()
                Return
            End If


            If AqarNoTx.Text <> pfjINFuvjGw Then
                If W3fINAhfywX.IntFn(AppStrings.Lookup(253156) & SqlText(AqarNoTx.Text) & AppStrings.Lookup(169704) & PublicMod.BranchID, False) >= 1 Then
                    PublicMod.RMsgBox(AppStrings.Lookup(184250), False, False, vbOKOnly + vbDefaultButton2 + vbApplicationModal + MsgBoxStyle.MsgBoxRight, Color.Blue)
                    Return
                End If
            End If


            AqarID = AqarIDTx.Text

            If PublicMod.ToInt(AqarIDTx.Text, 0) < 1 Then
                PurINk7XubB = W3fINAhfywX.RunDml(AppStrings.Lookup(253254) & PublicMod.ToInt(PublicMod.BranchID, 0) & AppStrings.Lookup(130114) & PublicMod.ToInt(MalkIDTx.Text, 0) & AppStrings.Lookup(130120) & SqlText(AqarNoTx.Text) & AppStrings.Lookup(130138), False)
                If PurINk7XubB <> AppStrings.Lookup(130146) Then
                    Return
                End If
                AqarIDTx.Text = W3fINAhfywX.IntFn(AppStrings.Lookup(253368) & PublicMod.BranchID & AppStrings.Lookup(184518) & SqlText(AqarNoTx.Text) & AppStrings.Lookup(133862), False)
            End If


            wtHINvsfUEy = AppStrings.Lookup(253466) & PublicMod.ToInt(MalkIDTx.Text, 0) & AppStrings.Lookup(134510) & PublicMod.ToInt(PublicMod.BranchID, 0) & AppStrings.Lookup(134540) & PublicMod.ToInt(PublicMod.UserID, 0) & AppStrings.Lookup(184604) & SqlText(AqarNoTx.Text) & AppStrings.Lookup(150524) & SqlText(AqarNamATx.Text) & AppStrings.Lookup(184632) & SqlText(SakNoTx.Text) & AppStrings.Lookup(150638) & PublicMod.ConvDate(DatTx.Text, AppStrings.Lookup(142192)) & AppStrings.Lookup(150660) & SqlText(DatTx.Text) & AppStrings.Lookup(184660) & SqlText(AqarStatCB.Text) & AppStrings.Lookup(184728) & SqlText(WaghhCB.Text) & AppStrings.Lookup(184756) & PublicMod.ToDbl(SomPricTx.Text) & AppStrings.Lookup(184786) & PublicMod.ToDbl(EgarPricTx.Text) & AppStrings.Lookup(184818) & PublicMod.ToDbl(VatTaxTx.Text) & AppStrings.Lookup(184842) & PublicMod.ToDbl(ShmalTolTx.Text) & AppStrings.Lookup(180010) & PublicMod.ToDbl(GnobTolTx.Text) & AppStrings.Lookup(180038) & PublicMod.ToDbl(ShrqTolTx.Text) & AppStrings.Lookup(180066) & PublicMod.ToDbl(GrbTolTx.Text) & AppStrings.Lookup(180092) & PublicMod.ToDbl(MesahTx.Text) & AppStrings.Lookup(253524) & SqlText(NotsTx.Text) & AppStrings.Lookup(170364) & SqlText(AdresATx.Text) & AppStrings.Lookup(180154) & PublicMod.ToInt(CountryCb.SelectedValue, 0) & AppStrings.Lookup(180188) & PublicMod.ToInt(CityCb.SelectedValue, 0) & AppStrings.Lookup(253548) & SqlText(AqarAgeTx.Text) & AppStrings.Lookup(253578) & SqlText(LoctionTx.Text) & AppStrings.Lookup(253618) & SqlText(CarStopCB.Text) & AppStrings.Lookup(249780) & SqlText(TashtebTypCB.Text) & AppStrings.Lookup(253650) & PublicMod.BoolToInt(MasadCB.Checked) & AppStrings.Lookup(253676) & PublicMod.BoolToInt(TakeefCB.Checked) & AppStrings.Lookup(253702) & PublicMod.ToInt(MardAddTx.Text, 0) & AppStrings.Lookup(253730) & PublicMod.ToInt(MoolAddTx.Text, 0) & AppStrings.Lookup(253758) & PublicMod.ToInt(TawbkAddTx.Text, 0) & AppStrings.Lookup(253788) & SqlText(AqarGhrdTX.Text) & AppStrings.Lookup(250002) & SqlText(AqarIDTx.Text)
            If FOkINyIFZ7s <> AqarNamATx.Text And FOkINyIFZ7s.Length > 2 Then wtHINvsfUEy &= AppStrings.Lookup(253820) & SqlText(FOkINyIFZ7s) & AppStrings.Lookup(146728) & SqlText(AqarNamATx.Text) & AppStrings.Lookup(253924) & SqlText(FOkINyIFZ7s) & AppStrings.Lookup(146728) & SqlText(AqarNamATx.Text) & AppStrings.Lookup(254040) & SqlText(FOkINyIFZ7s) & AppStrings.Lookup(146728) & SqlText(AqarNamATx.Text) & AppStrings.Lookup(254156) & SqlText(FOkINyIFZ7s) & AppStrings.Lookup(146728) & SqlText(AqarNamATx.Text) & AppStrings.Lookup(254280) & SqlText(FOkINyIFZ7s) & AppStrings.Lookup(146728) & SqlText(AqarNamATx.Text) & AppStrings.Lookup(254398)
            If PublicMod.ToInt(AqarID, 0) < 1 And (PublicMod.ToInt(MardAddTx.Value, 0) > 0 Or PublicMod.ToInt(MoolAddTx.Value, 0) > 0) Then
                AqarID = AppStrings.Lookup(254408)
                If PublicMod.ToInt(MardAddTx.Value, 0) > 0 Then AqarID &= AppStrings.Lookup(254540) & PublicMod.ToInt(MardAddTx.Value, 0) & AppStrings.Lookup(254558)
                If PublicMod.ToInt(MoolAddTx.Value, 0) > 0 Then AqarID &= AppStrings.Lookup(254540) & PublicMod.ToInt(MoolAddTx.Value, 0) & AppStrings.Lookup(254574)
                PublicMod.RMsgBox(AqarID, False, True, vbOKOnly + vbDefaultButton2 + vbApplicationModal + MsgBoxStyle.MsgBoxRight, Color.Blue)
                If My.Forms.DialogMsg.DialogResult = Windows.Forms.DialogResult.OK Then
                    Dim TashtebNo As String = ""
                    For i = 1 To PublicMod.ToInt(MardAddTx.Value, 0) + PublicMod.ToInt(MoolAddTx.Value, 0)
                        If i <= PublicMod.ToInt(MardAddTx.Value, 0) Then
                            TashtebNo = AppStrings.Lookup(254590)
                        Else
                            TashtebNo = AppStrings.Lookup(254602)
                        End If
                        wtHINvsfUEy &= AppStrings.Lookup(254614) & PublicMod.ToInt(AqarIDTx.Text, 0) & AppStrings.Lookup(146710) & PublicMod.ToInt(PublicMod.BranchID, 0) & AppStrings.Lookup(146710) & PublicMod.ToInt(PublicMod.UserID, 0) & AppStrings.Lookup(146718) & i & AppStrings.Lookup(146728) & TashtebNo & AppStrings.Lookup(146728) & SqlText(AqarStatCB.Text) & AppStrings.Lookup(146728) & SqlText(WaghhCB.Text) & AppStrings.Lookup(146728) & SqlText(TashtebTypCB.Text) & AppStrings.Lookup(146740) & PublicMod.BoolToInt(TakeefCB.Checked) & AppStrings.Lookup(254996)
                    Next
                End If
            End If

            PurINk7XubB = W3fINAhfywX.RunDml(wtHINvsfUEy, False)
            If PurINk7XubB = AppStrings.Lookup(130146) Then
                EnableControls(True, False)
                MainBinding().EndEdit()

            Else
                MsgBox(PurINk7XubB, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)

            End If
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)

        End Try

    End Sub
    Private Sub BFind_Click(e As Object, n As EventArgs) Handles BFind.Click
        Dim position As Integer

        Try
            If BFind.Text = AppStrings.Lookup(147018) Then
                PublicMod.ShowSearch(AppStrings.Lookup(255062) & PublicMod.BranchID, AppStrings.Lookup(185876), AppStrings.Lookup(154266))
                If My.Forms.CustBros.DialogResult = Windows.Forms.DialogResult.OK Then

                    position = MainBinding().Find(AppStrings.Lookup(4758), PublicMod.SelectedID)
                    MainBinding().Position = position
                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)

        End Try


    End Sub

    Private Sub FormatAmounts(e As Object, n As EventArgs)
        On Error Resume Next

        SomPricTx.Text = FormatNumber(PublicMod.ToDbl(SomPricTx.Text), 2)
        EgarPricTx.Text = FormatNumber(PublicMod.ToDbl(EgarPricTx.Text), 2)
        VatTaxTx.Text = FormatNumber(PublicMod.ToDbl(VatTaxTx.Text), 2)
        EgarNoTaxTx.Text = FormatNumber(PublicMod.ToDbl(EgarNoTaxTx.Text), 2)

        If MoagrahCB.Checked Then
            SetRentFields(True)
        Else
            SetRentFields(False)
        End If
    End Sub
End Class
