' A form partial that fills its fields from browse dialogs and quick-pick menus. Each record-type
' menu item calls AqarBrosClicked with fixed keys. That method builds a query around the chosen
' type and WorkYear, shows BrosMulti, and copies the picked ids, names, owner lookups and amounts
' into the text boxes. The term buttons set the end date from the start date through VacCalc.
' AmelBros reads the shared CustBros dialog and SelectedCustId. AkdNewFm stores a count in AppIni,
' refreshes through a WaitForm and then jumps to the last bound record.
Partial Public Class Akod
    Inherits Form

    ''' <summary>
    ''' Query helper created once per form instance and used only to look up the owner's number and
    ''' name by id.
    ''' </summary>
    Private ReadOnly Qry As New ClssQyery

    ''' <summary>
    ''' e is the type key passed by each menu handler and is spliced into the query text, and n is
    ''' only passed through to ShowBrowseMulti. If e matches no Case, Typ stays empty and that empty
    ''' text is still passed to the browse.
    ''' </summary>
    Private Sub AqarBrosClicked(e As String, n As String)
        Try
            Dim Typ As String = ""
            Select Case e
                Case Kyem.GetItem(272), Kyem.GetItem(2516), Kyem.GetItem(2674), Kyem.GetItem(2830), Kyem.GetItem(2730), Kyem.GetItem(2788), Kyem.GetItem(3018), Kyem.GetItem(3034)
                    Typ = Kyem.GetItem(326142) & e & Kyem.GetItem(326414) & WorkYear
                Case Kyem.GetItem(2914), Kyem.GetItem(2880)
                    Typ = Kyem.GetItem(151592) & e & Kyem.GetItem(151610) & e & Kyem.GetItem(326478) & e & Kyem.GetItem(151746) & e & Kyem.GetItem(326570) & e & Kyem.GetItem(151746) & e & Kyem.GetItem(326664) & e & Kyem.GetItem(151938) & e & Kyem.GetItem(151980) & e & Kyem.GetItem(326858) & e & Kyem.GetItem(152014) & WorkYear
                Case Kyem.GetItem(2690)
                    Typ = Kyem.GetItem(151592) & e & Kyem.GetItem(151610) & e & Kyem.GetItem(326478) & e & Kyem.GetItem(152038) & e & Kyem.GetItem(151778) & e & Kyem.GetItem(326478) & e & Kyem.GetItem(152038) & e & Kyem.GetItem(326664) & e & Kyem.GetItem(151938) & e & Kyem.GetItem(151980) & e & Kyem.GetItem(326858) & e & Kyem.GetItem(152014) & WorkYear
                Case Kyem.GetItem(2718)
                    Typ = Kyem.GetItem(151592) & e & Kyem.GetItem(151610) & e & Kyem.GetItem(326892) & e & Kyem.GetItem(152178) & e & Kyem.GetItem(326986) & e & Kyem.GetItem(152178) & e & Kyem.GetItem(327084) & e & Kyem.GetItem(152296) & e & Kyem.GetItem(152322) & e & Kyem.GetItem(152388) & e & Kyem.GetItem(152432) & e & Kyem.GetItem(326858) & e & Kyem.GetItem(152014) & WorkYear
            End Select
            ' The dialog's results are read only when BrosMulti returns OK, so any other result
            ' leaves every field on this form unchanged.
            ShowBrowseMulti(Typ, e, n)
            If BrosMulti.DialogResult = DialogResult.OK Then
                ' A MultiPub above 1 means several records were picked, so the single id is set to
                ' 0 and the combined ids live in AqarIdMultiTx. A value of 1, 0 or one that does
                ' not convert keeps BrosIdPub as the single id.
                If ToInt(BrosMulti.MultiPub, 0) > 1 Then
                    AqarIDTx.Text = CStr(0)
                Else
                    AqarIDTx.Text = BrosMulti.BrosIdPub
                End If
                TypTx.Text = e
                AqarNoTx.Text = BrosMulti.AqarNoBrosPub
                AqarNamATx.Text = BrosMulti.AqarNamBrosPub
                AqarIdMultiTx.Text = BrosMulti.BrosIdMultiPub
                MultiTx.Text = BrosMulti.MultiPub
                MalkIDTx.Text = BrosMulti.MalkIdBrosPub
                ' The owner id is passed through ToInt before use, so only an integer string is
                ' appended to the two lookup queries below.
                Dim MalkId As String = CStr(ToInt(MalkIDTx.Text, 0))
                MalkNoTx.Text = Qry.TxtFn(Kyem.GetItem(327178) & MalkId, False)
                MalkNamATx.Text = Qry.TxtFn(Kyem.GetItem(327272) & MalkId, False)
                ' The pre-tax amount is the total less VAT. For example, a PricEgarPub of 1150 and
                ' a VatTaxPub of 150 show 1000.00 here, 150.00 for VAT and 1150.00 as the total,
                ' grouped by regional settings.
                EgarNoTaxTx.Text = FormatNumber((BrosMulti.PricEgarPub - BrosMulti.VatTaxPub), 2)
                VatTaxTx.Text = FormatNumber(BrosMulti.VatTaxPub, 2)
                MonteTx.Text = FormatNumber(BrosMulti.PricEgarPub, 2)
            End If
        Catch ex As Exception
            ' Any failure in the browse or the lookups is only shown in a right-aligned message
            ' box titled with MainAqar.Text. Fields already set before the failure keep their new
            ' values.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Each list handler passes a fixed pair of keys. Amar2 and Mrakez2 share the same second key
    ''' but send different type keys.
    ''' </summary>
    Private Sub Amar2_Click(e As Object, n As EventArgs) Handles Amar2.Click
        AqarBrosClicked(Kyem.GetItem(2516), Kyem.GetItem(154432))
    End Sub

    Private Sub Shaqaq2_Click(e As Object, n As EventArgs) Handles Shaqaq2.Click
        AqarBrosClicked(Kyem.GetItem(2914), Kyem.GetItem(154192))
    End Sub

    Private Sub Grf2_Click(e As Object, n As EventArgs) Handles Grf2.Click
        AqarBrosClicked(Kyem.GetItem(2880), Kyem.GetItem(154216))
    End Sub

    Private Sub Mahal2_Click(e As Object, n As EventArgs) Handles Mahal2.Click
        AqarBrosClicked(Kyem.GetItem(2690), Kyem.GetItem(154242))
    End Sub

    Private Sub Mrakez2_Click(e As Object, n As EventArgs) Handles Mrakez2.Click
        AqarBrosClicked(Kyem.GetItem(2830), Kyem.GetItem(154432))
    End Sub

    Private Sub MardLst2_Click(e As Object, n As EventArgs) Handles MardLst2.Click
        AqarBrosClicked(Kyem.GetItem(2718), Kyem.GetItem(154458))
    End Sub

    Private Sub VillLst2_Click(e As Object, n As EventArgs) Handles VillLst2.Click
        AqarBrosClicked(Kyem.GetItem(3018), Kyem.GetItem(327370))
    End Sub

    ''' <summary>
    ''' The button stays darkened while ContextMenuStrip3 is open at offset 28,24 from its corner.
    ''' AddBrosStrip_Closed restores HeaderColor, so the two handlers work as a pair.
    ''' </summary>
    Private Sub Butadd_Click(e As Object, n As EventArgs) Handles Butadd.Click
        Try
            Butadd.BackColor = System.Drawing.SystemColors.ControlDarkDark
            ContextMenuStrip3.Show(Butadd, 28, 24)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub AddBrosStrip_Closed(e As Object, n As ToolStripDropDownClosedEventArgs) Handles ContextMenuStrip3.Closed
        Butadd.BackColor = HeaderColor
    End Sub

    ''' <summary>
    ''' e is the DateAdd interval and n is the count of intervals. With On Error Resume Next, a
    ''' failing DateAdd or a date the picker rejects leaves End_egarDP unchanged and raises no
    ''' message.
    ''' </summary>
    Private Sub VacCalc(e As String, n As Integer)
        On Error Resume Next
        ' The end date is start plus n intervals of the given kind, less one day, so each term
        ' covers whole periods ending one day short. A 1-year term starting on day 10 ends on day
        ' 9 of the same month a year later.
        End_egarDP.Value = DateAdd(e, n, Start_egarDP.Value).AddDays(-1)
    End Sub

    ''' <summary>
    ''' The 3- and 6-period buttons share one interval key, while the yearly buttons from 1 to 5 use
    ''' another.
    ''' </summary>
    Private Sub TM3m_Click(e As Object, n As EventArgs) Handles TM3m.Click
        VacCalc(Kyem.GetItem(139998), 3)
    End Sub

    Private Sub TM6m_Click(e As Object, n As EventArgs) Handles TM6m.Click
        VacCalc(Kyem.GetItem(139998), 6)
    End Sub

    Private Sub TM1y_Click(e As Object, n As EventArgs) Handles TM1y.Click
        VacCalc(Kyem.GetItem(140004), 1)
    End Sub

    Private Sub TM2y_Click(e As Object, n As EventArgs) Handles TM2y.Click
        VacCalc(Kyem.GetItem(140004), 2)
    End Sub

    Private Sub TM3y_Click(e As Object, n As EventArgs) Handles TM3y.Click
        VacCalc(Kyem.GetItem(140004), 3)
    End Sub

    Private Sub TM4y_Click(e As Object, n As EventArgs) Handles TM4y.Click
        VacCalc(Kyem.GetItem(140004), 4)
    End Sub

    Private Sub TM5y_Click(e As Object, n As EventArgs) Handles TM5y.Click
        VacCalc(Kyem.GetItem(140004), 5)
    End Sub

    Private Sub EstrahaLst2_Click(e As Object, n As EventArgs) Handles EstrahaLst2.Click
        AqarBrosClicked(Kyem.GetItem(2674), Kyem.GetItem(327396))
    End Sub

    Private Sub MazraLst2_Click(e As Object, n As EventArgs) Handles MazraLst2.Click
        AqarBrosClicked(Kyem.GetItem(2730), Kyem.GetItem(154324))
    End Sub

    ''' <summary>
    ''' Only index 0 enables the three group boxes. Any other index, including -1 when nothing is
    ''' selected, disables all three.
    ''' </summary>
    Private Sub AkdTypCB_SelectedIndexChanged(e As Object, n As EventArgs) Handles AkdTypCB.SelectedIndexChanged
        On Error Resume Next
        If AkdTypCB.SelectedIndex = 0 Then
            GbDafa.Enabled = True : GBdata.Enabled = True : GBprnt.Enabled = True
        Else
            GbDafa.Enabled = False : GBdata.Enabled = False : GBprnt.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' While typidx is zero or more, every value change forces the selection back to typidx, so the
    ''' user cannot leave it. A negative typidx lets the choice stand.
    ''' </summary>
    Private Sub AkdTypCB_SelectedValueChanged(e As Object, n As EventArgs) Handles AkdTypCB.SelectedValueChanged
        If typidx >= 0 Then
            AkdTypCB.SelectedIndex = typidx
        End If
    End Sub

    Private Sub AradyLst2_Click(e As Object, n As EventArgs) Handles AradyLst2.Click
        AqarBrosClicked(Kyem.GetItem(272), Kyem.GetItem(154352))
    End Sub

    Private Sub WrshLst2_Click(e As Object, n As EventArgs) Handles WrshLst2.Click
        AqarBrosClicked(Kyem.GetItem(3034), Kyem.GetItem(154376))
    End Sub

    Private Sub MostodaLst2_Click(e As Object, n As EventArgs) Handles MostodaLst2.Click
        AqarBrosClicked(Kyem.GetItem(2788), Kyem.GetItem(154402))
    End Sub

    ''' <summary>
    ''' The id comes from the shared SelectedCustId, while the number and name are read from
    ''' CustBros' own text boxes. All three are read only after an OK result.
    ''' </summary>
    Private Sub AmelBros_Click(e As Object, n As EventArgs) Handles AmelBros.Click
        Try
            ShowBrowse(Kyem.GetItem(154756) & WorkYear, Kyem.GetItem(154964), Kyem.GetItem(154984))
            If CustBros.DialogResult = DialogResult.OK Then
                AmelIDTx.Text = SelectedCustId
                AmelNoTx.Text = CustBros.BrosNo.Text
                AmelNamATx.Text = CustBros.BrosNam.Text
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Nothing is read back from the Customers dialog. A record added there reaches this form only
    ''' when it is then picked through AmelBros.
    ''' </summary>
    Private Sub AmelNew_Click(e As Object, n As EventArgs) Handles AmelNew.Click
        Dim C As New Customers

        C.ShowDialog()
        C.Dispose()

    End Sub

    ''' <summary>
    ''' The count is saved first, so RefreshTransact, run modally inside WaitForm, runs after the
    ''' new value is in AppIni. The label then shows the stored value read back through PrintValue
    ''' with the same key, and the binding moves to the last record.
    ''' </summary>
    Private Sub AkdNewFm(e As Integer)
        Try
            ' Passing e through CStr, ToInt and CStr again writes it as plain digits. For example,
            ' 25 is stored as "25".
            AppIni.WriteString(Kyem.GetItem(171472), Kyem.GetItem(2624), CStr(ToInt(CStr(e), 0)))
            Using wait As New WaitForm(AddressOf RefreshTransact)
                wait.ShowDialog(Me)
            End Using
            ViowRowLbl.Text = PrintValue(Kyem.GetItem(2624))
            AkodTableBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The five menu items map to counts of 1, 5, 10, 25 and 50.
    ''' </summary>
    Private Sub TSM1_Click(e As Object, n As EventArgs) Handles TSM1.Click
        AkdNewFm(1)
    End Sub

    Private Sub TSM5_Click(e As Object, n As EventArgs) Handles TSM5.Click
        AkdNewFm(5)
    End Sub

    Private Sub TSM10_Click(e As Object, n As EventArgs) Handles TSM10.Click
        AkdNewFm(10)
    End Sub

    Private Sub TSM25_Click(e As Object, n As EventArgs) Handles TSM25.Click
        AkdNewFm(25)
    End Sub

    Private Sub TSM50_Click(e As Object, n As EventArgs) Handles TSM50.Click
        AkdNewFm(50)
    End Sub

End Class
