Imports System.Globalization
Imports KZ1Vm1fChfdj8egJV0
Partial Public Class SandK
    Inherits System.Windows.Forms.Form

    Private ReadOnly NZW1gYZosaL As ClssQyery
    Private ReadOnly XFZ1gH0QWDS As ClssQyery
    Private Sub Amar2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Amar2.Click
        wXZ1XvbYDCP(2516, 154164)
    End Sub

    Private Sub Shaqaq2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Shaqaq2.Click
        wXZ1XvbYDCP(2914, 154192)
    End Sub

    Private Sub Grf2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grf2.Click
        wXZ1XvbYDCP(2880, 154216)
    End Sub

    Private Sub Mahal2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mahal2.Click
        wXZ1XvbYDCP(2690, 154242)
    End Sub

    Private Sub VillLst2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VillLst2.Click
        wXZ1XvbYDCP(3018, 154266)
    End Sub

    Private Sub EstrahaLst2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EstrahaLst2.Click
        wXZ1XvbYDCP(2674, 154292)
    End Sub

    Private Sub MazraLst2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MazraLst2.Click
        wXZ1XvbYDCP(2730, 154324)
    End Sub

    Private Sub AradyLst2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AradyLst2.Click
        wXZ1XvbYDCP(272, 154352)
    End Sub

    Private Sub WrshLst2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WrshLst2.Click
        wXZ1XvbYDCP(3034, 154376)
    End Sub

    Private Sub MostodaLst2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MostodaLst2.Click
        wXZ1XvbYDCP(2788, 154402)
    End Sub

    Private Sub Mrakez2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mrakez2.Click
        wXZ1XvbYDCP(2830, 154432)
    End Sub

    Private Sub MardLst2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MardLst2.Click
        wXZ1XvbYDCP(2718, 154458)
    End Sub

    Private Sub AmelNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AmelNew.Click
        Try
            Dim Cust As New Customers
            Cust.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub Bbill_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bbill.Click
        Try
            Dim SandNo As String = ""
            Dim Loqta As String = ""
            Dim Qts As String = ""
            Dim Mont As String = ""
            If True Then
                Dim DtL22 As DataTable
                Dim DtLR2 As DataRow

                Dim DtL2 As DataTable
                Dim DtLR As DataRow
                Dim AmelAddress As String = ""
                Dim MalkPhone As String = ""
                Dim AmelPhone As String = ""
                Dim MalkAddress As String = ""
                Dim MalkMoqabel As String = ""
                Dim EqaratDet As String = ""
                Dim EqaratType As String = ""
                Dim WhdaType As String = ""
                Dim WhdaNo As String = ""
                Dim CboType As String = ""
                Dim SlemAlWhda As String = ""
                Dim AqarAdress As String = ""

                Dim PartyDet As String = ""
                uRFabLZUbe3().HrktSndoq.Rows.Clear()

                aDVFTumh3l5().AddNew()
                aDVFTumh3l5().Current(114242) = QOmIT2SrgwF(MountTx.Text)
                aDVFTumh3l5().Current(114230) = QOmIT2SrgwF(VatTaxTx.Text)
                aDVFTumh3l5().Current(114256) = QOmIT2SrgwF(EgarNoTaxTx.Text)
                aDVFTumh3l5().Current(89274) = MoqablTx.Text
                aDVFTumh3l5().EndEdit()
                khXI7CSlTiA = QOmIT2SrgwF(MountTx.Text)
                QOmIT2SrgwF(VatTaxTx.Text)


                If aDVFTumh3l5().Count < 1 Then
                    iQKITu1UCm4(284752, False, False, Ik9euk1VLTFsdKqwSJ.Dajg8cXjqtAQHnbFNw.xYrIRNQSbN(), Color.Blue)
                    Exit Sub
                End If

                Mont = MontTX.Text
                Dim TbmSL As String = aP4IJMm0OkN.GetString(141166, 284016, "")


                SandNo = SandNoTx.Text

                Dim AmoutTax As Double


                uMDI7qwtysn = DatDP.Value.Add(Now.TimeOfDay).ToString("yyyy-M-d HH:mm:ss.ff", Globalization.CultureInfo.InvariantCulture)
                DtL2 = XFZ1gH0QWDS.RunQuery(402406 & l0OITBmKRam(MalkIDTx.Text, 0), False)
                If DtL2.Rows.Count > 0 Then
                    DtLR = DtL2.Rows(0)
                    MalkPhone = DtLR(8646).ToString()
                    XHvI70jR4H6 = MalkPhone
                    MalkAddress = DtLR(25940).ToString()
                    MalkMoqabel = Trim(DtLR(25876).ToString())
                    ax0I7YBgqbi = MalkAddress
                    Dim JoinTxt As New List(Of String)

                    Dim def As String = DtLR(8236).ToString().Trim()
                    If def <> "" Then
                        JoinTxt.Add(def)
                    End If
                    def = DtLR(305726).ToString().Trim()
                    If def <> "" Then
                        JoinTxt.Add(def)
                    End If
                    def = DtLR(305748).ToString().Trim()
                    If def <> "" Then
                        JoinTxt.Add(def)
                    End If


                    AqarAdress = String.Join(CStr(129074), JoinTxt)

                End If

                DtL22 = NZW1gYZosaL.RunQuery(305776 & l0OITBmKRam(AmelIDTx.Text, 0), False)
                If DtL22.Rows.Count > 0 Then
                    DtLR2 = DtL22.Rows(0)
                    AmelPhone = DtLR2(25940).ToString()
                    AmelAddress = Trim(DtLR2(25876).ToString())
                    Dim JoinTxt As New List(Of String)

                    Dim def As String = DtLR2(8236).ToString().Trim()
                    If def <> "" Then
                        JoinTxt.Add(def)
                    End If
                    def = DtLR2(305726).ToString().Trim()
                    If def <> "" Then
                        JoinTxt.Add(def)
                    End If
                    def = DtLR2(305748).ToString().Trim()
                    If def <> "" Then
                        JoinTxt.Add(def)
                    End If

                    EqaratType = String.Join(CStr(129074), JoinTxt)
                End If

                AmoutTax = WsFI7Auq0Ld
                If QOmIT2SrgwF(VatTaxTx.Text) = 0 Then
                    AmoutTax = 0
                End If


                FrmRepV.QTuFsJ7iCM6().SelectCommand.CommandText = 306496 & uMDI7qwtysn & 140366 & mXqITtGKXhl(DatDP.Value, UnHIJ0oCD5G) & 285860 & SqlText(SandNo) & 285906 & SqlText(NamTx.Text) & 285938 & AmoutTax & 285988 & AmoutTax & 140510 & SqlText(Mont) & 286064 & SqlText(TbmSL) & 286096 & WhdaType & 286128 & AmoutTax & 286160 & SqlText(EqaratType) & 286192 & SqlText(AmelPhone) & 286224 & SqlText(AmelAddress) & 286258 & SqlText(MalkPhone) & 286292 & SqlText(MalkAddress) & 286326 & SqlText(MalkMoqabel) & 286360 & EqaratDet & 286394 & CboType & 286428 & SlemAlWhda & 286462 & WhdaNo & 286496 & SqlText(AqarAdress) & 286530 & ByEIJ2G4YE5


                RLr1XcBP7FM(286616, 3112, 286632, uRFabLZUbe3().HrktSndoq, 141010, False, "")

            End If
        Catch ex As Exception
            dEQIT5RDK3l(ex.Message)
        End Try
    End Sub

    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

End Class
