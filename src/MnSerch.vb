''' <summary>
''' Searches property records and prepares a printable report from the results. The chosen property
''' type sets a code prefix and the list of status choices. The search button turns each filled-in
''' filter into its own SQL condition and joins them into the shared RepSql text. Then, based on the
''' stripped prefix, it shows a result grid and records a report form name in RepForm. The print
''' button reads RepForm back and hands RepSql to the report viewer, so a search must run first. On
''' load, a one-shot timer fills the owner, country and city lookups.
''' </summary>
Public Class MnSerch
    'Declar
    Dim SPType As String = "03"
    ''' <summary>
    ''' Name of the report form picked by the last search. It stays empty until a Select Case branch
    ''' in BFind sets it, and BPrnt beeps when it is empty or unrecognised.
    ''' </summary>
    Dim RepForm As String = ""
    ''' <summary>
    ''' Rebuilds the status list for the chosen type. The True list has four statuses and no "الكل"
    ''' entry; the False list has three entries and starts with "الكل", which BFind treats as no
    ''' status filter.
    ''' </summary>
    Private Sub Filter(All As Boolean)
        Try
            WaghahCB.Items.Clear()
            If All = True Then
                WaghahCB.Items.AddRange(New Object() {"اجار", "محجوز", "مباع", "مفقود"})
            Else
                WaghahCB.Items.AddRange(New Object() {"الكل", "اجار", "محجوز"})
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Only the listed texts change SPType. Any other text leaves the previous prefix and status
    ''' list in place. For example, "سكن مشترك" sets "03.02", which BFind turns into "0302". "محافظ"
    ''' shares the "03" prefix with "تجاري".
    ''' </summary>
    Private Sub AqarTypCb_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles AqarTypCb.SelectionChangeCommitted
        Try
            If AqarTypCb.Text = "تجاري" Then
                SPType = "03"
                Filter(True)
            ElseIf AqarTypCb.Text = "سكن خاص" Then
                SPType = "03.01"
                Filter(False)
            ElseIf AqarTypCb.Text = "سكن مشترك" Then
                SPType = "03.02"
                Filter(False)
            ElseIf AqarTypCb.Text = "محافظ" Then
                SPType = "03"
                Filter(True)
            ElseIf AqarTypCb.Text = "مكاتب" Then
                SPType = "03.02.ٍ02"
                Filter(True)
            ElseIf AqarTypCb.Text = "مخازن" Then
                SPType = "03.02.ٍ20"
                Filter(True)
            ElseIf AqarTypCb.Text = "كافتيريات" Then
                SPType = "03.02.030"
                Filter(True)
            ElseIf AqarTypCb.Text = "محلات" Then
                SPType = "03.02.040"
                Filter(True)
            ElseIf AqarTypCb.Text = "منافذ" Then
                SPType = "03.02.050"
                Filter(True)
            ElseIf AqarTypCb.Text = "جراجات" Then
                SPType = "03.02.060"
                Filter(True)
            ElseIf AqarTypCb.Text = "معارض" Then
                SPType = "03.02.070"
                Filter(True)
            ElseIf AqarTypCb.Text = "2788" Then
                SPType = ""
                Filter(True)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Maps a unit or currency label shown in a combo box to the column-name stem placed after
    ''' "Mta." in a search condition. Any label not listed, including an empty one, is returned
    ''' unchanged.
    ''' </summary>
    Private Function GetFCurr(X As String) As String
        If X = "ج م" Then
            X = "Jmhs"
        ElseIf X = "دولار" Then
            X = "Dolar"
        ElseIf X = "يورو" Then
            X = "Euro"
        ElseIf X = "ايار" Then
            X = "Year"
        ElseIf X = "عقود" Then
            X = "Akod"
        End If
        Return X
    End Function
    ''' <summary>
    ''' Each optional filter builds its own fragment beginning " AND Mta.ls=" plus the stripped
    ''' prefix. A filter left blank keeps its empty string, so it drops out when the fragments are
    ''' joined. RepForm is not cleared here, so if no case below matches, the previous search's
    ''' report form stays selected.
    ''' </summary>
    Private Sub BFind_Click(sender As Object, e As EventArgs) Handles BFind.Click
        Try
            Dim spMnSerch As String = ""
            Dim spAqarStat As String = ""
            Dim spMalak As String = ""
            Dim spWaghah As String = ""
            Dim spCountry As String = ""
            Dim spCity As String = ""
            Dim spAqarGhrd As String = ""
            Dim spPrice As String = ""
            Dim spWrtih As String = ""
            Dim spMesahSpace As String = ""
            Dim spCurPrice As String = ""
            Dim spCurWrtih As String = ""
            Dim spCurMesahSpace As String = ""

            ' With no type chosen, spMnSerch stays empty for every fragment below.
            If AqarTypCb.Text <> "" Then
                spMnSerch = SPType.Replace(".", "")
            End If

            ' "الكل" or any unlisted text adds no status condition. The three listed statuses
            ' compare Mta.Waghah with the combo text itself.
            If AqarStatCB.Text = "الكل" Then
                spAqarStat = ""
            ElseIf AqarStatCB.Text = "اجار" Then
                spAqarStat = " AND Mta.ls=" & spMnSerch & " AND Mta.Waghah='" & AqarStatCB.Text & "'"
            ElseIf AqarStatCB.Text = "محجوز" Then
                spAqarStat = " AND Mta.ls=" & spMnSerch & " AND Mta.Waghah='" & AqarStatCB.Text & "'"
            ElseIf AqarStatCB.Text = "مباع" Then
                spAqarStat = " AND Mta.ls=" & spMnSerch & " AND Mta.Waghah='" & AqarStatCB.Text & "'"
            End If

            ' VB's Or does not short-circuit, so SelectedValue is compared with -1 even when the
            ' text is empty.
            If MalkCB.Text = "" Or MalkCB.SelectedValue = -1 Then
                spMalak = ""
            Else
                spMalak = " AND Mta.ls=" & spMnSerch & " AND Malak=" & MalkCB.SelectedValue
            End If

            ' This is skipped both for an empty selection and for the "الكل" entry that
            ' Filter(False) adds.
            If WaghahCB.Text <> "" And WaghahCB.Text <> "الكل" Then
                spWaghah = " AND Mta.ls=" & spMnSerch & " AND Mta.Waghah='" & WaghahCB.Text & "'"
            End If

            ' Country and city conditions are added only when the selected value converts to a
            ' number above zero.
            If ToInt(CountryCb.SelectedValue, 0) > 0 Then spCountry = " AND Mta.ls=" & spMnSerch & " AND Mta.Cod=" & CountryCb.SelectedValue
            If ToInt(CityCb.SelectedValue, 0) > 0 Then spCity = " AND Mta.ls=" & spMnSerch & " AND Mta.Mdn=" & CityCb.SelectedValue

            ' The rent field must be non-empty, enabled and numeric. Its unit label comes from
            ' AqarGhrdCB, which the TextChanged handler defaults to "ايار".
            If AqarGhrdTx.Text <> "" And AqarGhrdTx.Enabled = True And IsNumeric(AqarGhrdTx.Text) Then
                spAqarGhrd = " AND Mta.ls=" & spMnSerch & " AND Mta." & GetFCurr(AqarGhrdCB.Text) & AqarGhrdTx.Text & ""
            End If

            ' Both checks must pass: the converted value must be above zero and the text must be
            ' numeric.
            If ToInt(PricEgarTx.Text, 0) > 0 And IsNumeric(PricEgarTx.Text) Then spPrice = " AND Mta.ls=" & spMnSerch & " AND Mta." & GetFCurr(PricEgarCB.Text) & PricEgarTx.Text

            If ToInt(TawabkTx.Value, 0) > 0 And TawabkTx.Enabled = True Then spWrtih = " AND Mta.ls=" & spMnSerch & " AND Mta." & GetFCurr(TawabkCB.Text) & TawabkTx.Value
            ' Area is converted with ToDbl rather than ToInt, and the field must also be enabled
            ' and numeric.
            If ToDbl(MesahTx.Text) > 0 And MesahTx.Enabled = True And IsNumeric(MesahTx.Text) Then spMesahSpace = " AND Mta.ls=" & spMnSerch & " AND Mta." & GetFCurr(MesahCB.Text) & MesahTx.Text

            If ToInt(ShaqTx.Value, 0) > 0 And ShaqTx.Enabled = True Then spCurPrice = " AND Mta.ls=" & spMnSerch & " AND Mta." & GetFCurr(ShaqCB.Text) & ShaqTx.Value
            ' Owner condition on Ma.ShraProcessesID. Only the branches that rebuild RepSql use it,
            ' in place of spMalak, and selecting the first owner entry (index 0) clears it.
            Dim spCurWrtih2 As String = "AND Ma.ShraProcessesID=" & MalkCB.SelectedValue
            If ToInt(MalkCB.SelectedIndex, 0) = 0 Then spCurWrtih2 = ""
            ' By default, the floor condition keeps Adore values 5, 6 and 7. If the type selection
            ' is past the first entry, it instead requires ls=3 and keeps Adore 2, 4, 5, 6 or 7.
            Dim spCurMesahSpace2 As String = "And (Mta.Adore>4 And Mta.Adore<8)"
            If ToInt(AqarTypCb.SelectedIndex, 0) > 0 Then spCurMesahSpace2 = "And Mta.ls=3 And ((Mta.Adore=2) OR (Mta.Adore>3 And Mta.Adore<8))"
            ' The floor condition chosen above is used only here, and only when GrfTX holds a
            ' positive value and is enabled.
            If ToInt(GrfTX.Value, 0) > 0 And GrfTX.Enabled = True Then spCurMesahSpace = " AND Mta.ls=" & spMnSerch & spCurMesahSpace2 & GetFCurr(GrfCB.Text) & GrfTX.Value
            If ToInt(MahlatTX.Value, 0) > 0 And MahlatTX.Enabled = True Then spCurWrtih = " AND Mta.ls=" & spMnSerch & " AND Mta." & GetFCurr(MahlatCB.Text) & MahlatTX.Value

            ' RepSql and RepSubSql are declared outside this class, and RepViw later reads both.
            ' Clearing RepSubSql means a search never reuses an old sub-report query.
            RepSubSql = ""
            RepSql = "Select Mta.Cod,A.Type as AqarTyp,Mta.Dat,Mta.MCode,Mta.Adore as Adore,Mta.mhlat as Mhlat,Mta.Mjmo3 as Mjmo3,MTwnA  as MalakName,M.MTwnA as CoName,waghah.Type as Waghah,CityCb.NameA as Shaqa,Mta.Twabk as Twabk,Mta.LmsaA as LmsaA,Mta.Price as Price From Mta,Malak,Agnas as A,M,waghah,Cities as CityCb Where Mta.MCode=Malak.Code And Mta.Jhh=M.Code_M and Mta.waghah=waghah.Code
            And Mta.Sh1D=A.Sh6D and A.PType='" & spMnSerch & "'" & spMnSerch & "" & spMnSerch & "" & spMnSerch & "" & DataModule.LoginUserNo & spAqarStat & spMalak & spWaghah & spCountry & spCity & spAqarGhrd & spPrice & spWrtih & spMesahSpace & spCurPrice & spCurMesahSpace & spCurWrtih

            ' The stripped prefix decides which grid is shown and which report form name BPrnt
            ' will use. Some branches rebuild RepSql with the owner condition from spCurWrtih2.
            Select Case spMnSerch
                Case "2516"
                    ShowControl(New AmaerDGV())
                    RepForm = "FrmRepV_Amaer"
                Case "2914"
                    RepSql = "Select Mta.Cod,A.Type as AqarTyp,Mta.Dat,Mta.MCode,Mta.Adore as Adore,Mta.mhlat as Mhlat,Mta.Mjmo3 as Mjmo3,MTwnA  as MalakName,M.MTwnA as CoName,waghah.Type as Waghah,CityCb.NameA as Shaqa,Mta.Twabk as Twabk,Mta.LmsaA as LmsaA,Mta.Price as Price From Mta,Malak,Agnas as A,M,waghah,Cities as CityCb Where Mta.MCode=Malak.Code And Mta.Jhh=M.Code_M and Mta.waghah=waghah.Code
            And Mta.Sh1D=A.Sh6D and A.PType='" & spMnSerch & "'" & spMnSerch & "" & spMnSerch & "" & spMnSerch & "" & spMnSerch & "" & spMnSerch & "" & DataModule.LoginUserNo & spAqarStat & spCurWrtih2 & spWaghah & spCountry & spCity & spAqarGhrd & spPrice & spWrtih & spMesahSpace & spCurPrice & spCurMesahSpace & spCurWrtih
                    ' Puts the rebuilt query text on the system clipboard, replacing what the user
                    ' had copied.
                    Clipboard.SetText(RepSql)
                    ShowControl(New ShaqaqeDGV())
                    RepForm = "FrmRepV_Shaqaqe"
                Case "2880"
                    RepSql = "Select Mta.Cod,A.Type as AqarTyp,Mta.Dat,Mta.MCode,Mta.Adore as Adore,Mta.mhlat as Mhlat,Mta.Mjmo3 as Mjmo3,MTwnA  as MalakName,M.MTwnA as CoName,waghah.Type as Waghah,CityCb.NameA as Shaqa,Mta.Twabk as Twabk,Mta.LmsaA as LmsaA,Mta.Price as Price From Mta,Malak,Agnas as A,M,waghah,Cities as CityCb Where Mta.MCode=Malak.Code And Mta.Jhh=M.Code_M and Mta.waghah=waghah.Code
            And Mta.Sh1D=A.Sh6D and A.PType='" & spMnSerch & "'" & spMnSerch & "" & spMnSerch & "" & spMnSerch & "" & spMnSerch & "" & spMnSerch & "" & DataModule.LoginUserNo & spAqarStat & spCurWrtih2 & spWaghah & spCountry & spCity & spAqarGhrd & spPrice & spWrtih & spMesahSpace & spCurPrice & spCurMesahSpace & spCurWrtih
                    ShowControl(New RoomDGV())
                    RepForm = "FrmRepV_Room"
                Case "2690"
                    RepSql = "Select Mta.Cod,A.Type as AqarTyp,Mta.Dat,Mta.MCode,Mta.Adore as Adore,Mta.mhlat as Mhlat,Mta.Mjmo3 as Mjmo3,MTwnA  as MalakName,M.MTwnA as CoName,waghah.Type as Waghah,CityCb.NameA as Shaqa,Mta.Twabk as Twabk,Mta.LmsaA as LmsaA,Mta.Price as Price From Mta,Malak,Agnas as A,M,waghah,Cities as CityCb Where Mta.MCode=Malak.Code And Mta.Jhh=M.Code_M and Mta.waghah=waghah.Code
            And Mta.Sh1D=A.Sh6D and A.PType='" & spMnSerch & "'" & spMnSerch & "" & spMnSerch & "" & spMnSerch & "" & spMnSerch & "" & spMnSerch & "" & DataModule.LoginUserNo & spAqarStat & spCurWrtih2 & spWaghah & spCountry & spCity & spAqarGhrd & spPrice & spWrtih & spMesahSpace & spCurPrice & spCurMesahSpace & spCurWrtih
                    ShowControl(New MahalDGV())
                    RepForm = "FrmRepV_Mahal"
                Case "2830"
                    ShowControl(New MrakezDGV())
                    RepForm = "FrmRepV_Mrakez"
                Case "2718"
                    ' This branch inserts MalkCB.SelectedValue directly instead of either owner
                    ' fragment.
                    RepSql = "" & spMnSerch & "" & spMnSerch & "" & spMnSerch & "" & DataModule.LoginUserNo & spAqarStat & "" & MalkCB.SelectedValue & spWaghah & spCountry & spCity & spAqarGhrd & spPrice & spWrtih & spMesahSpace & spCurPrice & spCurMesahSpace & spCurWrtih
                    ShowControl(New MardDGV())
                    RepForm = "FrmRepV_Mard"
                Case "3018"
                    ShowControl(New VailgeDGV())
                    RepForm = "FrmRepV_Vailge"
                Case "2674"
                    ShowControl(New EstrhaDGV())
                    RepForm = "FrmRepV_Estrha"
                Case "2730"
                    ShowControl(New MathraDGV())
                    RepForm = "FrmRepV_Mathra"
                Case "272"
                    ShowControl(New AradyDGV())
                    RepForm = "FrmRepV_Arady"
                Case "3034"
                    ShowControl(New WarshDGV())
                    RepForm = "FrmRepV_Warsh"
                Case "2788"
                    ShowControl(New MostodatDGV())
                    RepForm = "FrmRepV_Mostodat"
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Typing a value fills an empty unit combo with "ج م", so GetFCurr receives a mapped label.
    ''' The handlers below do the same for the other fields.
    ''' </summary>
    Private Sub PricEgarTx_TextChanged(sender As Object, e As EventArgs) Handles PricEgarTx.TextChanged
        If PricEgarCB.Text = "" Then PricEgarCB.Text = "ج م"
    End Sub

    Private Sub TawabkTx_ValueChanged(sender As Object, e As EventArgs) Handles TawabkTx.ValueChanged
        If TawabkCB.Text = "" Then TawabkCB.Text = "ج م"
    End Sub

    Private Sub GrfTX_ValueChanged(sender As Object, e As EventArgs) Handles GrfTX.ValueChanged
        If GrfCB.Text = "" Then GrfCB.Text = "ج م"
    End Sub

    Private Sub MahlatTX_ValueChanged(sender As Object, e As EventArgs) Handles MahlatTX.ValueChanged
        If MahlatCB.Text = "" Then MahlatCB.Text = "ج م"
    End Sub

    ''' <summary>
    ''' Rent defaults to "ايار", which GetFCurr maps to "Year" rather than a currency.
    ''' </summary>
    Private Sub AqarGhrdTx_TextChanged(sender As Object, e As EventArgs) Handles AqarGhrdTx.TextChanged
        If AqarGhrdCB.Text = "" Then AqarGhrdCB.Text = "ايار"
    End Sub

    Private Sub PricEgarTx_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PricEgarTx.KeyPress
        DigitsOnly(e, ".")
    End Sub

    Private Sub MesahTx_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MesahTx.KeyPress
        DigitsOnly(e, "")
    End Sub

    Private Sub ShaqTx_ValueChanged(sender As Object, e As EventArgs) Handles ShaqTx.ValueChanged
        If ShaqCB.Text = "" Then ShaqCB.Text = "ج م"
    End Sub

    Private Sub MesahTx_TextChanged(sender As Object, e As EventArgs) Handles MesahTx.TextChanged
        If MesahCB.Text = "" Then MesahCB.Text = "ج م"
    End Sub
    Private Sub CountryCb_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CountryCb.SelectionChangeCommitted
        Try
            ' Narrows the city list bound through CitiesBS to rows whose Cod equals the chosen
            ' country's value.
            CitiesBS.Filter = "Cod=" & CountryCb.SelectedValue & ""
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub


    ''' <summary>
    ''' Runs once, 200 ms after Load, to fill the lookup lists after the control is up. The timer is
    ''' disabled first, so a step that throws shows its message once.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            Timer1.Enabled = False
            ' Setting Text from code does not raise SelectionChangeCommitted, so SPType and the
            ' status list keep their initial values.
            AqarTypCb.Text = "تجاري"
            MalkTA.SelectCommand.CommandText = "" & DataModule.LoginUserNo & ""
            ' Rows are cleared before the fill so the owner list holds only this fill's rows.
            AqareDS.Malak.Rows.Clear()
            ' The connection and command text must be set on each adapter before its Fill call
            ' uses it.
            MalkTA.SelectCommand.Connection = Conn
            MalkTA.Fill(AqareDS.Malak)
            CountriesTA.SelectCommand.Connection = Conn
            CitiesTA.SelectCommand.Connection = Conn
            CitiesTA.SelectCommand.CommandText = "
            Select Cities.Code,Cities.Cod,Cities.Mdn as NameE,Cities.MTwn as NameA from Cities order by Mdn"
            CountriesTA.SelectCommand.CommandText = "
            Select Countries.Code,Countries.Mhl as NameE,Countries.MTwn1 as NameA from Countries order by Mhl"
            CountriesTA.Fill(AqareDS.Countries)
            CitiesTA.Fill(AqareDS.Cities)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub MnSerch_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Clearing RepForm makes printing beep until a search picks a form. The lookups load when
        ' the timer fires, after Load returns.
        RepForm = ""
        '''''''''''''''''''''Timer
        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Sets the header query on FrmRepV.ComTA from the current date in two formats, the type label
    ''' and the user number. It then opens the report with the RepSql and RepSubSql left by the last
    ''' search. Tp completes the report name "repFrm" &amp; Tp, and Table plus addq complete the
    ''' mapping text. Errors go to ShowReportError instead of a message box.
    ''' </summary>
    Private Sub RepViw(Tp As String, Table As String, MainDt As DataTable, Optional addq As String = "")
        Try
            FrmRepV.ComTA.SelectCommand.CommandText = "" & Now.ToString(DateFmt) & "" & ToHijri(Now, DateFmt) & "" & Tp & "" & DataModule.LoginUserNo
            ShowReport("repFrm" & Tp, 0, Table, "addnomap" & Table & addq & "2", RepSql, MainDt, "", True, RepSubSql, Nothing)
        Catch ex As Exception
            ShowReportError(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Maps the stored RepForm to a type label, a table code and the DataTable on FrmRepV that
    ''' receives the rows. An empty or unknown RepForm only beeps.
    ''' </summary>
    Private Sub BPrnt_Click(sender As Object, e As EventArgs) Handles BPrnt.Click
        Try
            If RepForm = "FrmRepV_Amaer" Then
                RepViw("تجاري", "2516", FrmRepV.AqareDS.Amaer, "")
            ElseIf RepForm = "FrmRepV_Shaqaqe" Then
                ' This extra clause, passed as addq, leaves out rows whose MahalImgNo contains the
                ' character Chr(1). Four of the branches use it.
                RepViw("سكن خاص", "2914", FrmRepV.AqareDS.Shaqaqe, " and MahalImgNo Not like N'%" & Chr(1) & "%'")
            ElseIf RepForm = "FrmRepV_Room" Then
                RepViw("سكن مشترك", "2880", FrmRepV.AqareDS.Room, " and MahalImgNo Not like N'%" & Chr(1) & "%'")
            ElseIf RepForm = "FrmRepV_Mahal" Then
                RepViw("محافظ", "2690", FrmRepV.AqareDS.Mahal, " and MahalImgNo Not like N'%" & Chr(1) & "%'")
            ElseIf RepForm = "FrmRepV_Mrakez" Then
                RepViw("2830", "2830", FrmRepV.AqareDS.Mrakez, "")
            ElseIf RepForm = "FrmRepV_Mard" Then
                RepViw("مخازن", "2718", FrmRepV.AqareDS.Mard, " and MahalImgNo Not like N'%" & Chr(1) & "%'")
            ElseIf RepForm = "FrmRepV_Vailge" Then
                RepViw("3018", "3018", FrmRepV.AqareDS.Vailge, "")
            ElseIf RepForm = "FrmRepV_Estrha" Then
                RepViw("2674", "2674", FrmRepV.AqareDS.Estrha, "")
            ElseIf RepForm = "FrmRepV_Mathra" Then
                RepViw("منافذ", "2730", FrmRepV.AqareDS.Mathra, "")
            ElseIf RepForm = "FrmRepV_Arady" Then
                RepViw("272", "272", FrmRepV.AqareDS.Arady, "")
            ElseIf RepForm = "FrmRepV_Warsh" Then
                RepViw("معارض", "3034", FrmRepV.AqareDS.Warsh, "")
            ElseIf RepForm = "FrmRepV_Mostodat" Then
                RepViw("2788", "2788", FrmRepV.AqareDS.Mostodat, "")
            Else
                Beep()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub


End Class
