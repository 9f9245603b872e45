' Splits a contract total into dated instalments and shows them in a grid bound to
' AqareDS.DofatTble. On load the form fills AqareDS.Dofat for the work year, then fills the
' DofatTble rows for the ID in DofatIDTx, and formats the totals. The period buttons and OkTx all
' lead into CreateNewDofat with a DateAdd/DateDiff interval and a step; it rebuilds DofatTble and
' recalculates the sums through CalcDofatSums. While BSav is enabled, moving through the grid
' copies the current instalment into the edit fields. BExt either reloads the stored rows or
' closes the form.
Partial Public Class DofatEgr
    Inherits Form

    ''' <summary>
    ''' Collects positive values read from the grid before each rebuild, each prefixed with ", ". It
    ''' grows across calls to CreateNewDofat, and nothing in this form resets it.
    ''' </summary>
    Dim ELGEPA_TXT_RAPORT As String

    ''' <summary>
    ''' e is a DateAdd/DateDiff interval ("d", "ww" or "m") and n is the number of those units per
    ''' instalment, so ("m", 3) makes one row every three months from StartEgarTx to EndEgarTx.
    ''' </summary>
    Private Sub CreateNewDofat(ByVal e As String, ByVal n As Integer)
        Try
            If ToDbl(MonteTx.Text) = 0 Then
                ShowMessage(GlobStm(138924), False, False, My.Resources.MsgInfo, Color.Blue)
                MonteTx.Focus()
                Exit Sub
            End If
            If Me.StartEgarTx.Value > Me.EndEgarTx.Value Then
                ShowMessage(GlobStm(138980), False, False, My.Resources.MsgInfo, Color.Blue)
                Exit Sub
            End If
            ' A positive integer in MsddDG stops the method before anything is cleared, so the
            ' current rows stay as they are.
            If ToInt(MsddDG.Text, 0) > 0 Then
                ShowMessage(GlobStm(139066), False, False, My.Resources.MsgInfo, Color.Blue)
                Exit Sub
            End If
            If (Me.PanelEdt.Visible) Then Me.PanelEdt.Visible = False
            ' Interval "d" makes DatePart return the day of the month, so these two values compare
            ' the start and end day numbers; the week arguments have no effect for "d".
            Dim WeekStart As Object = DatePart("d", Me.StartEgarTx.Value, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
            Dim WeekEnd As Object = DatePart("d", Me.EndEgarTx.Value, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
            Dim CountEg As Object
            ' When the end day number is below the start day number, the partial period is not
            ' counted; otherwise one is added. Monthly from 15 Jan to 14 Jan of the next year:
            ' DateDiff is 12 and 15 > 14, so there are 12 instalments. From 1 Jan to 31 Dec: 11 +
            ' 1 = 12.
            If WeekStart > WeekEnd Then
                CountEg = DateDiff(e, Me.StartEgarTx.Value, Me.EndEgarTx.Value) \ n
            Else
                CountEg = DateDiff(e, Me.StartEgarTx.Value, Me.EndEgarTx.Value) \ n + 1
            End If
            ' The total is split evenly and truncated with Fix. For example, 1000 over 3 gives
            ' CalcMonte 333.33 and EgarMonte 333. VAT is split the same way.
            Dim CalcMonte As Object = Me.MonteTx.Text / CountEg
            Dim EgarMonte As Object = Fix(CalcMonte)
            Dim VatTaxx As Object = Me.VatTaxTx.Text / CountEg
            Dim CalcVat As Object = Fix(VatTaxx)
            ' MontNonVat holds the instalment without VAT: the VAT-inclusive amount minus its VAT
            ' share.
            Dim AddNoVat As Object = EgarMonte - CalcVat
            Dim RemSpce As Integer = 0
            ' Before the table is cleared, each real row's value in column GlobStm(45356) is read
            ' by RemSpce. RemSpce counts only non-placeholder rows, so it stays equal to the grid
            ' row index.
            For Each Rw As DataGridViewRow In DofatTbleDGV.Rows
                If Not Rw.IsNewRow Then
                    Dim KeepVal As Integer = ToInt(DofatTbleDGV.Item(GlobStm(45356), RemSpce).Value.ToString, 0)
                    If KeepVal > 0 Then
                        ELGEPA_TXT_RAPORT &= ", " & KeepVal
                    End If
                    RemSpce += 1
                End If
            Next
            ' After the bound table is cleared, each DofatTbleBS.AddNew creates grid row Osh,
            ' which the loop then fills; DofatNo starts at 1.
            Me.AqareDS.DofatTble.Rows.Clear()
            For Osh As Object = 0 To CountEg - 1
                Me.DofatTbleBS.AddNew()
                DofatTbleDGV.Item("DofatNo", Osh).Value = Osh + 1
                ' Each start date steps n units from StartEgarTx: with ("m", 3), row index 2
                ' starts six months after the start.
                DofatTbleDGV.Item(GlobStm(45428), Osh).Value = DateAdd(e, n * Osh, Me.StartEgarTx.Value).ToString(DateFmt)
                ' An end date, the day before the next row's start, is filled only when AkdTyplb
                ' shows the same label that OkTx maps to "d".
                If Me.AkdTyplb.Text = "يومى" Then
                    DofatTbleDGV.Item(GlobStm(45446), Osh).Value = DateAdd(e, n * (Osh + 1), Me.StartEgarTx.Value).AddDays(-1).ToString(DateFmt)
                End If
                DofatTbleDGV.Item("Monte", Osh).Value = EgarMonte
                DofatTbleDGV.Item("VatTax", Osh).Value = CalcVat
                DofatTbleDGV.Item("MontNonVat", Osh).Value = AddNoVat
            Next
            If Me.AkdTyplb.Text = "يومى" Then
                ' The last end date is set to EndEgarTx instead of the computed date.
                DofatTbleDGV.Item(GlobStm(45446), CountEg - 1).Value = EndEgarTx.Value.ToString(DateFmt)
            End If
            ' The last row takes up the truncated fractions: (333.33 − 333) × 3 + 333 = 334, up to
            ' floating-point rounding. So 333 + 333 + 334 gives back the full 1000, and that row's
            ' net amount is this total minus its adjusted VAT.
            DofatTbleDGV.Item("Monte", CountEg - 1).Value = ((CalcMonte - EgarMonte) * CountEg) + EgarMonte
            DofatTbleDGV.Item("VatTax", CountEg - 1).Value = ((VatTaxx - CalcVat) * CountEg) + CalcVat
            DofatTbleDGV.Item("MontNonVat", CountEg - 1).Value = (((CalcMonte - EgarMonte) * CountEg) + EgarMonte) - (((VatTaxx - CalcVat) * CountEg) + CalcVat)

            ' With a single instalment the grid holds that row plus its new-row placeholder. In
            ' that case a row is added, given DofatNo 1 and removed again before the method moves
            ' back to the first row.
            If DofatTbleDGV.RowCount <= 2 Then Me.DofatTbleBS.AddNew() : Me.DofatTbleDGV.Item("DofatNo", 1).Value = 1 : Me.DofatTbleBS.RemoveCurrent()
            Me.DofatTbleBS.MoveFirst()
            CalcDofatSums()
            ' The beep signals that the total did not divide evenly, so the last row differs from
            ' the others.
            If CalcMonte <> EgarMonte Then Beep()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub BoradKeyD_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' Errors raised by the shortcut clicks are ignored. Enter is swallowed and replaced by the
        ' keystrokes in GlobStm(132770); the other keys click toolbar buttons, for example F5
        ' clicks BSav.
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter : e.SuppressKeyPress = True : SendKeys.Send(GlobStm(132770))
            Case Keys.Insert : Me.OkBut.PerformClick()
            Case Keys.F3 : Me.BEdt.PerformClick()
            Case Keys.F5 : Me.BSav.PerformClick()
            Case Keys.F8 : Me.BDelt.PerformClick()
            Case Keys.F11 : Me.BPrnt.PerformClick()
            Case Keys.Escape : Me.BExt.PerformClick()
        End Select
    End Sub

    Private Sub DofatEgr_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            Me.AqareDS.Dofat.Rows.Clear()
            Me.AqareDS.DofatTble.Rows.Clear()
            Me.DofatTa.SelectCommand.Connection = Conn
            Me.DofatTbleTA.SelectCommand.Connection = Conn
            ' The Dofat query is built by appending WorkYear and dofat_feltr to the text of
            ' GlobStm(139276).
            Me.DofatTa.SelectCommand.CommandText = GlobStm(139276) & WorkYear & dofat_feltr
            Me.SpltDofat.Enabled = False
            Me.BEdt.Enabled = False
            Me.BDelt.Enabled = False
            Me.BPrnt.Enabled = False
            BtnCtrl(True, False)
            Me.DofatTa.Fill(Me.AqareDS.Dofat)
            ' This runs after Dofat is filled and reads DofatIDTx at that moment; Val turns a
            ' blank or non-numeric ID into 0. The command text stays set, and BExt_Click reuses it
            ' to reload.
            Me.DofatTbleTA.SelectCommand.CommandText = "SELECT * FROM DofatTbles WHERE DofatID = " & Val(Me.DofatIDTx.Text)
            Me.DofatTbleTA.Fill(Me.AqareDS.DofatTble)
            CalcDofatSums()
            Me.TaxEgarLb.Text = "نسبة الضريبة  : " & VatPercent & "% ضمن قيمة الايجار."
            ' Rewrites the three totals with two decimal places.
            MonteTx.Text = FormatNumber(ToDbl(MonteTx.Text), 2)
            VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
            EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub SalesAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OkTx.Click
        Try
            ' A count below 1 or an empty period type only beeps.
            If ToInt(RqmTx.Text, 0) < 1 Or TypTx.Text = "" Then
                Beep()
                Exit Sub
            End If
            Dim Typ As String = ""
            If TypTx.Text = "يومى" Then
                Typ = "d"
            ElseIf TypTx.Text = "اسبوعى" Then
                Typ = "ww"
            ElseIf TypTx.Text = "شهرى" Then
                Typ = "m"
            ElseIf TypTx.Text = "سنوى" Then
                Typ = "yyyy"
            End If

            ' Yearly periods are converted to months so that DateAdd and DateDiff work in months:
            ' RqmTx 2 gives CreateNewDofat("m", 24). RqmTx.Text is converted to Integer
            ' implicitly.
            If Typ = "yyyy" Then
                CreateNewDofat("m", 12 * RqmTx.Text)
            Else
                CreateNewDofat(Typ, RqmTx.Text)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub BExt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BExt.Click
        Try
            ' When BExt shows the GlobStm(132728) caption, it drops the grid rows, refills
            ' DofatTble with the command set in DofatEgr_Load and resets the buttons instead of
            ' closing the form.
            If Me.BExt.Text = GlobStm(132728) Then
                Me.AqareDS.DofatTble.Rows.Clear()
                Me.DofatTbleTA.Fill(Me.AqareDS.DofatTble)
                BtnCtrl(True, False)
            Else
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub SearchDofat_CurrentChanged(sender As Object, e As EventArgs) Handles DofatTbleBS.CurrentChanged
        Try
            ' Fields are copied only while BSav is enabled; a DatMen or DatToo text that is not a
            ' valid date falls back to today.
            If Me.BSav.Enabled = True Then
                Me.DofatNoTx.Text = ToInt(DofatTbleBS.Current("DofatNo").ToString, 0)
                If IsDate(DatMen.Text) Then
                    Me.DatMnP.Value = CDate(DatMen.Text).ToShortDateString
                Else : Me.DatMnP.Value = Today
                End If
                If IsDate(DatToo.Text) Then
                    Me.DatToP.Value = CDate(DatToo.Text).ToShortDateString
                Else : Me.DatToP.Value = Today
                End If
                Me.MontNonVatTx.Text = ToDbl(DofatTbleBS.Current("MontNonVat").ToString)
                Me.VatTaxDofTx.Text = ToDbl(DofatTbleBS.Current("VatTax").ToString)
                Me.MonteTxDof.Text = ToDbl(DofatTbleBS.Current("Monte").ToString)
                Me.WsfTx.Text = DofatTbleBS.Current("Wsf").ToString
            End If
        Catch ex As Exception
            ' Any failure, such as having no current row, resets every edit field, including
            ' SandNoTx, which the normal path never changes.
            Me.DofatNoTx.Text = 0
            Me.DatMnP.Value = Today
            Me.DatToP.Value = Today
            Me.MontNonVatTx.Text = 0
            Me.VatTaxDofTx.Text = 0
            Me.MonteTxDof.Text = 0
            Me.SandNoTx.Text = 0
            Me.WsfTx.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' DY1 to DY3 make an instalment every 1, 2 or 3 days; the WEK and MONTH buttons below do the
    ''' same with "ww" and "m".
    ''' </summary>
    Private Sub YomiBtton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DY1.Click
        CreateNewDofat("d", 1)
    End Sub

    Private Sub ShhryBtton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DY2.Click
        CreateNewDofat("d", 2)
    End Sub

    Private Sub YmsMonehaBton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DY3.Click
        CreateNewDofat("d", 3)
    End Sub

    Private Sub WekMntPBtton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WEK1.Click
        CreateNewDofat("ww", 1)
    End Sub

    Private Sub ThlathTZEGRbton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WEK2.Click
        CreateNewDofat("ww", 2)
    End Sub

    Private Sub SAfEGRbton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles WEK3.Click
        CreateNewDofat("ww", 3)
    End Sub

    Private Sub SHHRKRbton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MONTH1.Click
        CreateNewDofat("m", 1)
    End Sub

    Private Sub THlthashHEgr_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MONTH2.Click
        CreateNewDofat("m", 2)
    End Sub

    Private Sub RBA3ashHEgr_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MONTH3.Click
        CreateNewDofat("m", 3)
    End Sub

    Private Sub KMASHHEgr_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MONTH4.Click
        CreateNewDofat("m", 4)
    End Sub

    ''' <summary>
    ''' Six months per instalment: from 1 Jan to 31 Dec, DateDiff gives 11, and 11 \ 6 + 1 = 2
    ''' instalments.
    ''' </summary>
    Private Sub SNAgramashHEgr_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MONTH6.Click
        CreateNewDofat("m", 6)
    End Sub

End Class
