' A form for type-4 vouchers from dbo.TblKabd. On load it fills a bank list and the current
' vouchers into ZenmeRixDataSet, which BindingSource1 shows, and starts a new voucher when there
' are none. FillBrosMulti takes the ids picked in the BrosMulti dialog, reads their TblBros rows
' through the shared Qry object, and joins their numbers and ids into text boxes while it sums
' their amounts. The Old* fields hold the values from before an edit, and VatSum, MountSum and
' SkippedCount are the running results of a single FillBrosMulti pass.
Partial Public Class SandK
    Inherits System.Windows.Forms.Form

    Private ReadOnly Qry As New ClssQyery
    Private OldSandNo As String
    Private OldAmount As Double
    Private OldDofatIDMulti As String
    Private VatSum As Double
    Private MountSum As Double
    Private SkippedCount As Integer
    ''' <summary>
    ''' Every target box and all three totals are reset first, so the previous pick never adds to
    ''' this one. The filling itself runs only when the dialog returned OK and its comma-separated
    ''' id list is longer than one character.
    ''' </summary>
    Private Sub FillBrosMulti()
        Try
            AkdNoTx.Text = ""
            DofatIDTx.Text = ""
            DofatNoTx.Text = ""
            AmelIDTx.Text = ""
            AmelNoTX.Text = ""
            AmelNamATX.Text = ""
            MalkIDTx.Text = ""
            MalkNoTX.Text = ""
            MalkNamATX.Text = ""
            AqarIDTx.Text = 0
            AqarIDTx.Text = ""
            AqarNoTX.Text = ""
            AqarNamATX.Text = ""
            NamTx.Text = ""
            TypTx.Text = ""
            MoqablTx.Text = ""
            AqarIdMultiTx.Text = ""
            DofatIDMultiTx.Text = ""
            EgarNoTaxTx.Text = 0
            VatSum = 0
            MountSum = 0
            SkippedCount = 0
            If My.Forms.BrosMulti.DialogResult = System.Windows.Forms.DialogResult.OK Then
                If My.Forms.BrosMulti.BrosIdMultiPub.Length > 1 Then
                    Dim cntr As Integer = 0
                    Dim Rw As String = ""
                    ' Each entry is split on commas and has the dialog's type prefix removed
                    ' before it is parsed to an integer. Empty entries, such as after a trailing
                    ' comma, are ignored.
                    Dim BrArr As String() = My.Forms.BrosMulti.BrosIdMultiPub.Split(","c)
                    For Each Rw In BrArr
                        If Rw.Length > 0 Then
                            ' Only records with EgarTyp 3 are filled in. Any other id, including
                            ' one that fails to parse and becomes 0, is counted in SkippedCount and
                            ' reported as unpaid.
                            If Not Qry.IntFn("Select count(BrosId) from dbo.TblBros
                            Where Id = " & ToInt(Replace(Rw, My.Forms.BrosMulti.TypBrosPub, ""), 0) & "
                            and EgarTyp = 3", False) < 1 Then
                                Qry.RunQuery("Select * From dbo.TblBros
                                  Where Id = " & ToInt(Replace(Rw, My.Forms.BrosMulti.TypBrosPub, ""), 0) & "", False)
                                ' Fill Bros Info
                                Dim BrosRw As DataRow
                                ' The count check above found at least one matching row, so row 0
                                ' exists.
                                BrosRw = Qry.Tbl.Rows.Item(0)

                                Dim Cn As String = ""
                                Dim Cn2 As String = ""
                                ' The first accepted row sets the header fields: tenant, owner,
                                ' property and type. Each later row only adds a "-" separator and
                                ' resets AqarIDTx to 0.
                                If cntr > 0 Then
                                    Cn = "-"
                                    Cn2 = "_"
                                    AqarIDTx.Text = 0
                                ElseIf cntr = 0 Then
                                    AmelIDTx.Text = BrosRw("AmelId").ToString
                                    AmelNoTX.Text = BrosRw("AmelNo").ToString
                                    AmelNamATX.Text = BrosRw("AmelNamA").ToString

                                    NamTx.Text = AmelNamATX.Text
                                    MalkIDTx.Text = BrosRw("MalkId").ToString
                                    MalkNoTX.Text = BrosRw("MalkNo").ToString
                                    MalkNamATX.Text = BrosRw("MalkNamA").ToString

                                    DofatIDTx.Text = 0
                                    AqarIDTx.Text = BrosRw("AqarId").ToString
                                    TypTx.Text = My.Forms.BrosMulti.TypBrosPub
                                    AqarNoTX.Text = My.Forms.BrosMulti.AqarNoBrosPub
                                    AqarNamATX.Text = My.Forms.BrosMulti.AqarNamBrosPub
                                End If
                                ' If the accepted rows have EgarNo 5 and 7 and EgarId 12 and 13,
                                ' DofatNoTx becomes "5-7" and DofatIDMultiTx becomes "/12_/13_".
                                AkdNoTx.Text &= Cn & BrosRw("AqdNo").ToString
                                AqarIdMultiTx.Text &= TypTx.Text & BrosRw("AqarId").ToString & "_"
                                DofatIDMultiTx.Text &= "/" & BrosRw("EgarId").ToString & "_"
                                DofatNoTx.Text &= Cn & BrosRw("EgarNo").ToString

                                ' Only accepted rows add to the totals. EgarVat and MountEgarNoVat
                                ' are read as text and converted with ToDbl.
                                VatSum += ToDbl(BrosRw("EgarVat").ToString)
                                MountSum += ToDbl(BrosRw("MountEgarNoVat").ToString)
                                cntr += 1
                            Else
                                SkippedCount += 1
                            End If
                        End If
                    Next
                    ' The description is built from the joined numbers, the first row's tenant
                    ' name and the joined contract numbers.
                    MoqablTx.Text = "اخلاء " & DofatNoTx.Text & " بالايجار الي المستأجر " & AmelNamATX.Text & " بمقابل عقد ايجار رقم " & AkdNoTx.Text
                End If
            End If
            ' This also runs when the dialog was not OK, so the boxes then show zeros. With VatSum
            ' 15 and MountSum 115, the boxes show 100.00, 15.00 and 115.00.
            EgarNoTaxTx.Text = FormatNumber(MountSum - VatSum, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            VatTaxTx.Text = FormatNumber(VatSum, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            MountTx.Text = FormatNumber(MountSum, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            ' The formatted total is converted back to a Double and kept as OldAmount.
            OldAmount = MountTx.Text
            If SkippedCount > 0 Then ShowMessage("يوجد عدد " & SkippedCount & " متبرع تم استبعادة من المتبرعين لعدم دفع كمبيالة الايجار ", False, False, My.Resources.MsgInfo, Color.Blue)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub
    ''' <summary>The column name as the voucher table names it.</summary>
    Private Function FldNam(columnName As String) As String
        Return columnName
    End Function
    ''' <summary>
    ''' The rows are cleared first because Fill would otherwise add to the rows already in the
    ''' table.
    ''' </summary>
    Private Sub SndKabdTblAdpFill()

        ZenmeRixDataSet.Snd_Kabd.Rows.Clear()
        OleDbDataAdapter1.SelectCommand.Connection = Conn
        ' The output of PrintSelect is put in front of "*". The CmpId filter value is WorkYear
        ' followed by idsnd.
        OleDbDataAdapter1.SelectCommand.CommandText = "Select " & PrintSelect("PrintedCopy_") & "* From dbo.TblKabd AS B
         Where B.Typ=4 and B." & FldNam("CmpId") & " = " & WorkYear & idsnd & " Order By Id"
        OleDbDataAdapter1.Fill(ZenmeRixDataSet.Snd_Kabd)
    End Sub
    Private Sub SandK_Load(e As Object, n As EventArgs) Handles MyBase.Load
        Try
            ContextMenuStrip3.Renderer = New ToolStripProfessionalRenderer(New ControlDarkCls)
            ContextMenuStrip4.Renderer = New ToolStripProfessionalRenderer(New ControlDarkCls)
            ZenmeRixDataSet.Bank.Rows.Clear()
            OleDbDataAdapter8.SelectCommand.Connection = Conn
            OleDbDataAdapter8.SelectCommand.CommandText = "Select * From dbo.TblBank Order By Id"
            OleDbDataAdapter8.Fill(ZenmeRixDataSet.Bank)
            ' These buttons are switched off before Fun_Enable(True, False) runs further down.
            BNew.Enabled = False
            BEdt.Enabled = False
            BDelt.Enabled = False
            BFind.Enabled = False
            Tnql.Enabled = False
            BPrnt.Enabled = False
            ' Fun_Visble gets False for one exact pay-way text and True for any other.
            If PayWayCB.Text = "نقدا" Then
                Fun_Visble(False)
            Else
                Fun_Visble(True)
            End If
            ViowRowLbl.Text = PrintValue("PrintedCopy_")
            SndKabdTblAdpFill()
            Fun_Enable(True, False)
            ' When no voucher matches, the New button is clicked so the form opens on a new
            ' record.
            If BindingSource1.Count = 0 Then
                BNew.PerformClick()
            Else
                ' Moves toward the end of the list, which is sorted by Id.
                BindingSource1.Position = BindingSource1.Count
            End If
            TaxLb.Text = "نسبة الضريبة : " & VatPercent & " % "
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub
    Private Sub BNew_Click(e As Object, n As EventArgs) Handles BNew.Click
        Try
            ' Reads the highest type-4 Id for WorkYear, or 0 when there is none, before the new
            ' row is added.
            Dim Rw As String = Qry.TxtFn("Select isNUll(Max(Id),0) as SandNo From dbo.TblKabd  Where CmpId= " & WorkYear &
                                     " and typ =4", False)
            BindingSource1.AddNew()

            OldDofatIDMulti = ""
            DatDP.Value = Today
            OldSandNo = ""

            AkdNoTx.Focus()

            PayWayCB.SelectedIndex = 0
            Fun_Enable(False, True)
            Add_New.Text = "اضافة عقد "
            ' The number that ExtractNumber takes from the max Id is replaced by that number plus
            ' one. For example, "41" becomes "42" when ExtractNumber returns "41".
            SandNoTx.Text = Replace(Rw, ExtractNumber(Rw), CStr(ToInt(ExtractNumber(Rw), 0) + 1))
            Botn_Bros2.Focus()

            EgarNoTaxTx.Text = 0
        Catch ex As Exception
            ' Any exception in this handler, including one from AddNew, leaves the voucher number
            ' as "1".
            SandNoTx.Text = "1"
        End Try
    End Sub
    ''' <summary>
    ''' Runs after every list change. The caption and colour of BFind show whether BindingSource1
    ''' has a filter, and any error is ignored.
    ''' </summary>
    Private Sub UpdateFindButton(e As Object, n As EventArgs) Handles BindingSource1.ListChanged
        Try
            If BindingSource1.Filter = "" Then
                BFind.Text = "عرض اخر سند"
                BFind.BackColor = NavBCol
            Else
                BFind.Text = "عرض السند"
                BFind.BackColor = WinBCol
            End If
        Catch
        End Try
    End Sub

#Region "Functions & Sub"
    Private Sub BEdt_Click(e As Object, n As EventArgs) Handles BEdt.Click
        Try
            ' Saves the number, amount and joined ids from before editing in the Old* fields.
            ' OldAmount converts the formatted amount text back to a Double.
            OldSandNo = SandNoTx.Text
            OldAmount = MountTx.Text
            OldDofatIDMulti = DofatIDMultiTx.Text
            Fun_Enable(False, True)

            Add_New.Text = " تعديل عقد "
            ' Each date picker is checked only when its bound text box holds a valid date.
            If IsDate(DatTx.Text) Then
                DatDP.Checked = True
            Else
                DatDP.Checked = False
            End If
            If IsDate(SheqDatTx.Text) Then SheqDatDP.Checked = True Else SheqDatDP.Checked = False

        Catch Ex As Exception
            MsgBox(Ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub
#End Region
End Class
