Partial Public Class ServcFil
    Inherits System.Windows.Forms.Form

    Private ReadOnly QryDo As ClssQyery
    Private LastKhadma As String
    Private SQLstr As String
    Private SQLstring As String

    Private Sub TrnReplc(ByVal Visb As Boolean, ByVal BdatTlb As Boolean)
        Try
            If Not UserAccDT.writable.Contains(Tag(229906)) Then Close()
            If UserAccDT.writable.Contains(Tag(229938)) Then BNew.Enabled = Visb
            If UserAccDT.writable.Contains(Tag(229968)) Then BEdt.Enabled = Visb
            If UserAccDT.writable.Contains(Tag(229998)) Then BDelt.Enabled = Visb
            If UserAccDT.writable.Contains(Tag(230028)) Then BFind.Enabled = Visb : Tnql.Enabled = Visb
            If UserAccDT.writable.Contains(Tag(230062)) Then BPrnt.Enabled = Visb
            BSav.Enabled = BdatTlb
            AmelBros.Enabled = BdatTlb
            Botn_Bros1.Enabled = BdatTlb
            DatDP.Enabled = BdatTlb
            MountTx.ReadOnly = Visb
            KhadmaNoTx.ReadOnly = Visb
            MontTX.ReadOnly = Visb
            ByanTx.ReadOnly = Visb
            KhadmaTypCb.Enabled = BdatTlb
            Add_New.Text = ""
            DatTx.Visible = Visb
            If BSav.Enabled Then
                BExt.Text = Tag(132728)
            Else : BExt.Text = Tag(132750)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            Close()
        End Try
    End Sub

    Private Sub FillTab()
        ServcFilDataSet.Servc_Fil.Rows.Clear()
        ServcFilTableAdapter.SelectCommand.Connection = AqarDBConn
        ServcFilTableAdapter.SelectCommand.CommandText = Tag(169264) & SltQuery(Tag(2892))
        ServcFilTableAdapter.SelectCommand.CommandText += Tag(328780) & CStr(WoResN)
        ServcFilTableAdapter.Fill(ServcFilDataSet.Servc_Fil)
    End Sub

    Private Sub ServiceFil_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            MenuStrip1.Renderer = New ToolStripProfessionalRenderer(New ControlDarkCls)
            Servc_FillDataSet.Servc_Fil.Rows.Clear()
            Servc_FillTableAdapter.SelectCommand.Connection = AqarDBConn
            Servc_FillTableAdapter.SelectCommand.CommandText = Tag(329270)
            BNew.Enabled = False
            BEdt.Enabled = False
            BDelt.Enabled = False
            BFind.Enabled = False
            Tnql.Enabled = False
            BPrnt.Enabled = False
            ViowRowLbl.Text = IscRcrd(Tag(2892))
            FillTab()
            TrnReplc(True, False)

            Servc_FillTableAdapter.Fill(Servc_FillDataSet.Servc_Fil)
            If Servc_FillBindingSource.Count = 0 Then
                BNew.PerformClick()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub BNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BNew.Click
        Try
            Dim kha As String = QryDo.TxtFn(Tag(329356) & WoResN & Tag(329464), False)
            Servc_FillBindingSource.AddNew()
            DatDP.Value = Today
            Add_New.Text = Tag(134290)
            LastKhadma = ""
            TrnReplc(False, True)
            KhadmaNoTx.Text = Replace(kha, ExtrNum(kha), IntVal(ExtrNum(kha), 0) + 1, 1, -1)

        Catch ex As Exception
            KhadmaNoTx.Text = CStr(1)
        End Try
    End Sub

    Private Sub MountTx_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MountTx.TextChanged
        Try
            MontTX.Text = Transf_Cls.ArbToEng(CDbl(MountTx.Text))
            If Not BSav.Enabled Then
                MountTx.Text = FormatNumber(DblVal(MountTx.Text), 2)
            End If

        Catch
            MountTx.Text = CStr(0)
        End Try
    End Sub

    Private Sub BFind_Click(sender As Object, e As EventArgs)
        Try
            If Servc_FillBindingSource.Filter = "" Then
                BFind.Text = Tag(147018)
                BFind.BackColor = Excl_NoEdt_Back
            Else
                BFind.Text = Tag(171274)
                BFind.BackColor = CalDColor
            End If
        Catch
        End Try
    End Sub

    Private Sub BEdt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BEdt.Click
        Try
            LastKhadma = KhadmaNoTx.Text
            TrnReplc(False, True)
            Add_New.Text = Tag(134414)
            If IsDate(DatTx.Text) Then
                DatDP.Checked = True
            Else : DatDP.Checked = False
            End If

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub BSav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSav.Click

        Try
            SQLstring = Tag(130146)
            DatTx.Text = DatDP.Value.ToString(DateFrmat)
            If KhadmaNoTx.Text.Length < 1 Then MsgBxStyl((Tag(329514)), False, False, ImgBuld, Color.Blue) : KhadmaNoTx.Focus() : Exit Sub
            If DblVal(MountTx.Text) = 0 Then MsgBxStyl((Tag(329558)), False, False, ImgBuld, Color.Blue) : MountTx.Focus() : Exit Sub
            If IntVal(AmelIDTx.Text, 0) = 0 Then MsgBxStyl((Tag(329604)), False, False, ImgBuld, Color.Blue) : AmelBros.PerformClick() : Exit Sub
            If KhadmaNoTx.Text = LastKhadma Then
            ElseIf QryDo.IntFn(Tag(329648) & KhadmaNoTx.Text & Tag(169704) & WoResN, False) >= 1 Then
                MsgBxStyl((Tag(329760)), False, False, ImgBuld, Color.Blue)
                Exit Sub
            End If
            If IntVal(KhadmaIDTx.Text, 0) < 1 Then
                SQLstring = QryDo.RunDml(Tag(329820) & IntVal(WoResN, 0) & Tag(130114) & IntVal(AqarResN, 0) & Tag(130120) & KhadmaNoTx.Text & Tag(130138), False)
                If SQLstring <> Tag(130146) Then Exit Sub
                KhadmaIDTx.Text = CStr(QryDo.IntFn(Tag(329944) & WoResN & Tag(330056) & KhadmaNoTx.Text & Tag(133862), False))
            End If
            SQLstr = Tag(330090) & WoResN & Tag(134540) & AqarResN & Tag(330158) & KhadmaNoTx.Text & Tag(330190) & CStrShnb(DatTx.Text, Tag(142192)) & Tag(150660) & DatTx.Text & Tag(330214) & KhadmaTypCb.Text & Tag(330250) & IntVal(AmelIDTx.Text, 0) & Tag(134484) & IntVal(AqarIDTx.Text, 0) & Tag(184604) & AqarNoTX.Text & Tag(150524) & AqarNamATX.Text & Tag(318544) & TypTx.Text & IntVal(AqarIDTx.Text, 0) & Tag(330278) & IntVal(MalkIDTx.Text, 0) & Tag(330308) & DblVal(MountTx.Text) & Tag(330332) & ByanTx.Text & Tag(134628) & TypTx.Text & Tag(330356) & IntVal(KhadmaIDTx.Text, 0)
            SQLstring = QryDo.RunDml((SQLstr), False)
            If SQLstring = Tag(130146) Then
                Dim Kdtd As String = KhadmaTypCb.Text
                Servc_FillDataSet.Servc_Fil.Rows.Clear()
                Servc_FillTableAdapter.Fill(Servc_FillDataSet.Servc_Fil)
                KhadmaTypCb.Text = (Kdtd)
                TrnReplc(True, False)
                Servc_FillBindingSource.EndEdit()
            Else : MsgBox(SQLstring, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
End Class
