Partial Public Class Akod
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The four query objects are kept apart by role. QryMalk reads the owner row and the owner
    ''' address. QryAmel reads the tenant row. QryAqar runs the property query. QryGen handles the
    ''' remaining single-value TxtFn lookups.
    ''' </summary>
    Private ReadOnly QryGen As New ClssQyery
    Private ReadOnly QryAmel As New ClssQyery
    Private ReadOnly QryAqar As New ClssQyery
    Private ReadOnly QryMalk As New ClssQyery

    ''' <summary>
    ''' Gathers contract, owner, tenant and property values into local strings and writes them into
    ''' the command texts of FrmRepV's two adapters. It then opens the report layout chosen by
    ''' intgr. The menu items of this form call it with 1, 0 and 2 only. Any other value still
    ''' rewrites both command texts but opens no report.
    ''' </summary>
    Sub PrntAkd(intgr As Integer)
        Try
            Dim DrMalk, Dr, DrAqar As DataRow
            Dim tblAmil, tblMalk, TblRep As DataTable
            Dim Fildname As String
            ' Every value starts as an empty string. A lookup that finds no row therefore leaves
            ' its fields blank in the header text instead of raising an error.
            Dim AkdNo As String = "", MalkNam As String = "", AmelNam As String = "", AqarNam As String = "", MalkNamA As String = "", AmelNamA As String = ""
            Dim AmelAddress As String = ""
            Dim Montelka As String = ""
            Dim AmeliatTamin As String = ""
            Dim End_egar As String = ""
            Dim MalkNotes As String = ""
            Dim AqarNotes As String = ""
            Dim AmelIDCard As String = ""
            Dim RqmMoshtrk As String = ""
            Dim ElectricityTamnin As String = "", Start_egar As String = "", AqarSpec As String = "", Notes As String = "", MalkIDCard As String = ""
            Dim TelAmel As String = "", Rkmmktb As String = "", AmelIDCardTypName As String = "", Egar_date As String = ""
            Dim Mostahknm As String = "", Mostahk As String = "", AqarAddress As String = "", AqarNoke As String = "", RqmAmelRgstr As String = ""
            Dim Mostahkloct As String = "", AqarNo As String = "", aqartypname As String = "", Price As String = "", TamninName As String = ""
            Dim Rqm7 As String = "", MrafqeenNo As String = "", mostahkBank As String = "", KhdmatName As String = "", PolicyNo As String = ""
            Dim MalkNation As String = "", AmelNation As String = "", PyWy As String = "", aqartype As String = "", mostahkTamin As String = ""
            Dim Khdmat As String = "", Tamninam As String = "", MalkAddress As String = "", TelMAlk As String = "", MalkIDCardTypName As String = ""
            Dim MalkRgstr As String = "", AmelNotes As String = ""
            '==================================== 
            'بيانات العقد

            AkdNo = AkdNoTx.Text

            '========================================== 
            'بيانات المالك
            tblMalk = QryMalk.RunQuery(StrRes.StrTbl.GetStr(319448) & ToInt(MalkIDTx.Text, 0), False)
            ' The owner id comes from MalkIDTx through ToInt with default 0, so a blank id still
            ' forms a query. Only the first returned row is read, and no row leaves every owner
            ' field empty.
            If tblMalk.Rows.Count >= 1 Then
                DrMalk = tblMalk.Rows(0)
                MalkNam = DrMalk(StrRes.StrTbl.GetStr(26002)).ToString
                MalkIDCard = DrMalk(StrRes.StrTbl.GetStr(25876)).ToString
                TelMAlk = DrMalk(StrRes.StrTbl.GetStr(25958)).ToString
                MalkIDCardTypName = DrMalk(StrRes.StrTbl.GetStr(26030)).ToString
                MalkRgstr = DrMalk(StrRes.StrTbl.GetStr(52992)).ToString
                MalkNotes = DrMalk(StrRes.StrTbl.GetStr(8236)).ToString
                MalkNation = DrMalk(StrRes.StrTbl.GetStr(26052)).ToString
                ' The address is a second lookup keyed by a column of the owner row, so it is
                ' fetched only when that row exists.
                MalkAddress = QryMalk.TxtFn(StrRes.StrTbl.GetStr(319532) & DrMalk(StrRes.StrTbl.GetStr(25836)).ToString, False)
            End If
            '=============================================================

            tblAmil = QryAmel.RunQuery(StrRes.StrTbl.GetStr(285670) & ToInt(AmelIDTx.Text, 0), False)
            ' The tenant follows the same pattern, keyed by AmelIDTx: first row only, and blank
            ' fields when nothing matches.
            If tblAmil.Rows.Count >= 1 Then
                Dr = tblAmil.Rows(0)
                AmelNam = Dr(StrRes.StrTbl.GetStr(26002)).ToString
                AmelIDCard = Dr(StrRes.StrTbl.GetStr(25876)).ToString
                ' The tenant address goes through QryGen's TxtFn, while the tenant row itself
                ' stays in tblAmil from QryAmel.
                AmelAddress = QryGen.TxtFn(StrRes.StrTbl.GetStr(319532) & Dr(StrRes.StrTbl.GetStr(25836)).ToString, False)
                TelAmel = Dr(StrRes.StrTbl.GetStr(25958)).ToString
                RqmMoshtrk = Dr(StrRes.StrTbl.GetStr(26074)).ToString
                Rkmmktb = Dr(StrRes.StrTbl.GetStr(26152)).ToString
                AmelIDCardTypName = Dr(StrRes.StrTbl.GetStr(26030)).ToString
                AmelNation = Dr(StrRes.StrTbl.GetStr(26052)).ToString
                AmelNotes = Dr(StrRes.StrTbl.GetStr(8236)).ToString

            End If

            ' The three display names are taken from the form fields, not from the rows looked up
            ' above.
            AqarNam = AqarNamATx.Text
            MalkNamA = MalkNamATx.Text
            AmelNamA = AmelNamATx.Text

            ' Only layouts 1 and 2 compute ElectricityTamnin, so with intgr 0 it stays empty. The
            ' looked-up Eajra is used as a percentage of the rent in MonteTx. For example, 5 with
            ' a rent of 12000 gives 5 / 100 * 12000 = 600, written as 600.00.
            If intgr > 0 Then
                Dim Eajra As Double = ToDbl(QryGen.TxtFn(StrRes.StrTbl.GetStr(319628) & ToInt(AmelIDTx.Text, 0), False))
                ' And evaluates both sides. A zero or negative percentage, or a zero rent, falls
                ' to the Else branch.
                If Eajra > 0 And ToDbl(MonteTx.Text) <> 0 Then
                    ElectricityTamnin = FormatNumber(((Eajra / 100) * ToDbl(MonteTx.Text)), 2)
                Else
                    ' The number 0 is converted implicitly to the string "0", so these layouts
                    ' show 0 rather than an empty field.
                    ElectricityTamnin = 0
                End If
            End If
            Notes = NotsTx.Text

            '==================================== 
            'بيانات العقار
            Select Case TypTx.Text
                ' All three branches build the property query from the same sequence of fragments.
                ' They differ in which name fills Fildname and in a few fixed fragments. The first
                ' three types share one name, type 2718 uses another, and every other type uses
                ' TypTx.Text itself. Because Case Else takes every remaining value, TblRep is
                ' always assigned before it is read below.
                Case StrRes.StrTbl.GetStr(2914), StrRes.StrTbl.GetStr(2880), StrRes.StrTbl.GetStr(2690)
                    Fildname = StrRes.StrTbl.GetStr(2516)
                    TblRep = QryAqar.RunQuery(StrRes.StrTbl.GetStr(151592) & Fildname & StrRes.StrTbl.GetStr(319738) & Fildname & StrRes.StrTbl.GetStr(319758) & Fildname _
                        & StrRes.StrTbl.GetStr(319824) & Fildname & StrRes.StrTbl.GetStr(319934) & Fildname & StrRes.StrTbl.GetStr(320042) & Fildname _
                        & StrRes.StrTbl.GetStr(320150) & Fildname & StrRes.StrTbl.GetStr(320220) & Fildname & StrRes.StrTbl.GetStr(320240) & Fildname _
                        & StrRes.StrTbl.GetStr(320266) & Fildname & StrRes.StrTbl.GetStr(320298) & TypTx.Text & StrRes.StrTbl.GetStr(320320) & Fildname _
                        & StrRes.StrTbl.GetStr(302102) & TypTx.Text & StrRes.StrTbl.GetStr(320450) & Fildname & StrRes.StrTbl.GetStr(320462) & TypTx.Text _
                        & StrRes.StrTbl.GetStr(320486) & Fildname & StrRes.StrTbl.GetStr(320566) & Fildname & StrRes.StrTbl.GetStr(320674) & TypTx.Text _
                        & StrRes.StrTbl.GetStr(320462) & AqarIDTx.Text, False)
                Case StrRes.StrTbl.GetStr(2718)
                    Fildname = StrRes.StrTbl.GetStr(2830)
                    TblRep = QryAqar.RunQuery(StrRes.StrTbl.GetStr(151592) & Fildname & StrRes.StrTbl.GetStr(319738) & Fildname & StrRes.StrTbl.GetStr(319758) & Fildname _
                        & StrRes.StrTbl.GetStr(319824) & Fildname & StrRes.StrTbl.GetStr(319934) & Fildname & StrRes.StrTbl.GetStr(320042) & Fildname _
                        & StrRes.StrTbl.GetStr(320150) & Fildname & StrRes.StrTbl.GetStr(320730) & Fildname & StrRes.StrTbl.GetStr(320240) & Fildname _
                        & StrRes.StrTbl.GetStr(320266) & Fildname & StrRes.StrTbl.GetStr(320298) & TypTx.Text & StrRes.StrTbl.GetStr(320320) & Fildname _
                        & StrRes.StrTbl.GetStr(302102) & TypTx.Text & StrRes.StrTbl.GetStr(320450) & Fildname & StrRes.StrTbl.GetStr(320462) & TypTx.Text _
                        & StrRes.StrTbl.GetStr(320748) & Fildname & StrRes.StrTbl.GetStr(320566) & Fildname & StrRes.StrTbl.GetStr(320674) & TypTx.Text _
                        & StrRes.StrTbl.GetStr(320462) & AqarIDTx.Text, False)
                Case Else
                    Fildname = TypTx.Text
                    TblRep = QryAqar.RunQuery(StrRes.StrTbl.GetStr(151592) & Fildname & StrRes.StrTbl.GetStr(319738) & Fildname & StrRes.StrTbl.GetStr(319758) & Fildname _
                        & StrRes.StrTbl.GetStr(319824) & Fildname & StrRes.StrTbl.GetStr(319934) & Fildname & StrRes.StrTbl.GetStr(320042) & Fildname _
                        & StrRes.StrTbl.GetStr(320150) & Fildname & StrRes.StrTbl.GetStr(320730) & Fildname & StrRes.StrTbl.GetStr(320240) & Fildname _
                        & StrRes.StrTbl.GetStr(320266) & Fildname & StrRes.StrTbl.GetStr(320298) & TypTx.Text & StrRes.StrTbl.GetStr(320320) & Fildname _
                        & StrRes.StrTbl.GetStr(320830) & Fildname & StrRes.StrTbl.GetStr(320566) & Fildname & StrRes.StrTbl.GetStr(320674) & Fildname _
                        & StrRes.StrTbl.GetStr(320462) & AqarIDTx.Text, False)
            End Select

            ' The location lookup depends only on the type and the unit id, so it runs whether or
            ' not the property query returned a row.
            Mostahkloct = QryGen.TxtFn(StrRes.StrTbl.GetStr(320894) & TypTx.Text & StrRes.StrTbl.GetStr(320946) & ToInt(AqarIDTx.Text, 0), False)
            ' Only the first property row is used. When none is found, the property fields and
            ' MrafqeenNo all stay empty.
            If TblRep.Rows.Count >= 1 Then
                DrAqar = TblRep.Rows(0)
                AqarSpec = DrAqar(StrRes.StrTbl.GetStr(8010)).ToString
                aqartypname = DrAqar(StrRes.StrTbl.GetStr(8034)).ToString
                Price = DrAqar(StrRes.StrTbl.GetStr(320980)).ToString
                TamninName = DrAqar(StrRes.StrTbl.GetStr(8210)).ToString
                Rqm7 = DrAqar(StrRes.StrTbl.GetStr(8224)).ToString
                ' The count is the form field plus one, converted implicitly to String. A blank
                ' field gives "1", and 2 gives "3".
                MrafqeenNo = ToInt(MrafqeenAddTx.Text, 0) + 1
                AqarNotes = DrAqar(StrRes.StrTbl.GetStr(8236)).ToString
                mostahkBank = DrAqar(StrRes.StrTbl.GetStr(320990)).ToString
                KhdmatName = DrAqar(StrRes.StrTbl.GetStr(321008)).ToString
                AmeliatTamin = DrAqar(StrRes.StrTbl.GetStr(8580)).ToString

            End If

            PolicyNo = PyWyTx.Text
            AqarNo = AqarNoTx.Text
            Start_egar = Start_egarTx.Text
            End_egar = End_egarTx.Text
            ' The rent is shown with no decimals, followed by a fixed fragment and Currency1. For
            ' example, 1500 becomes 1,500 under a locale that groups with commas.
            Montelka = FormatNumber(ToDbl(MonteTx.Text), 0) + StrRes.StrTbl.GetStr(130172) + Currency1
            ' Egar_date receives the rent amount spelled out by NumToWords, not a date.
            Egar_date = NumToWords(ToDbl(MonteTx.Text))
            PyWy = PyWyTx.Text
            aqartype = aqrTypTx.Text
            mostahkTamin = TaminTx.Text
            Khdmat = KhdmatTx.Text
            Tamninam = Rqm7Tx.Text

            ' The header command text alternates fixed fragments with each collected value. It
            ' starts with the date picker value in DateFmt and today's date, and ends with the
            ' login user number. It is set before intgr is checked, so it is replaced on every
            ' call.
            FrmRepV.HeadrTA.SelectCommand.CommandText = StrRes.StrTbl.GetStr(321024) & DatDb.Value.ToString(DateFmt) _
                & StrRes.StrTbl.GetStr(140366) & FormatDate(Now, DateFmt) & StrRes.StrTbl.GetStr(140392) & AkdNo _
                & StrRes.StrTbl.GetStr(140420) & MalkNam & StrRes.StrTbl.GetStr(140450) & AmelNam _
                & StrRes.StrTbl.GetStr(140480) & AqarNam & StrRes.StrTbl.GetStr(140510) & MalkNamA & StrRes.StrTbl.GetStr(140540) & AmelNamA _
                & StrRes.StrTbl.GetStr(140568) & AmelAddress & StrRes.StrTbl.GetStr(140598) & Montelka & StrRes.StrTbl.GetStr(140628) & AmeliatTamin _
                & StrRes.StrTbl.GetStr(149810) & End_egar & StrRes.StrTbl.GetStr(149840) & MalkNotes & StrRes.StrTbl.GetStr(149872) & AqarNotes _
                & StrRes.StrTbl.GetStr(321100) & AmelIDCard & StrRes.StrTbl.GetStr(321132) & RqmMoshtrk & StrRes.StrTbl.GetStr(321164) & ElectricityTamnin _
                & StrRes.StrTbl.GetStr(321196) & Start_egar & StrRes.StrTbl.GetStr(321228) & AqarSpec & StrRes.StrTbl.GetStr(321260) & Notes _
                & StrRes.StrTbl.GetStr(321292) & MalkIDCard & StrRes.StrTbl.GetStr(321324) & TelAmel & StrRes.StrTbl.GetStr(321356) & Rkmmktb _
                & StrRes.StrTbl.GetStr(321388) & AmelIDCardTypName & StrRes.StrTbl.GetStr(321420) & Egar_date & StrRes.StrTbl.GetStr(321452) & Mostahknm _
                & StrRes.StrTbl.GetStr(321484) & Mostahk & StrRes.StrTbl.GetStr(321516) & AqarAddress & StrRes.StrTbl.GetStr(321548) & AqarNoke _
                & StrRes.StrTbl.GetStr(321580) & RqmAmelRgstr & StrRes.StrTbl.GetStr(321612) & Mostahkloct & StrRes.StrTbl.GetStr(321644) & AqarNo _
                & StrRes.StrTbl.GetStr(321676) & aqartypname & StrRes.StrTbl.GetStr(321708) & Price & StrRes.StrTbl.GetStr(321740) & TamninName _
                & StrRes.StrTbl.GetStr(321772) & Rqm7 & StrRes.StrTbl.GetStr(321804) & MrafqeenNo & StrRes.StrTbl.GetStr(321836) & mostahkBank _
                & StrRes.StrTbl.GetStr(321868) & KhdmatName & StrRes.StrTbl.GetStr(321900) & PolicyNo & StrRes.StrTbl.GetStr(321932) & MalkNation _
                & StrRes.StrTbl.GetStr(321964) & AmelNation & StrRes.StrTbl.GetStr(321996) & PyWy & StrRes.StrTbl.GetStr(322028) & aqartype _
                & StrRes.StrTbl.GetStr(322060) & mostahkTamin & StrRes.StrTbl.GetStr(322092) & Khdmat & StrRes.StrTbl.GetStr(322124) & Tamninam _
                & StrRes.StrTbl.GetStr(322156) & MalkAddress & StrRes.StrTbl.GetStr(322188) & TelMAlk & StrRes.StrTbl.GetStr(322220) & MalkIDCardTypName _
                & StrRes.StrTbl.GetStr(322252) & MalkRgstr & StrRes.StrTbl.GetStr(322284) & AmelNotes & StrRes.StrTbl.GetStr(322316) & DataModule.LoginUserNo

            ' The report rows are selected by the login user, the property type and the contract
            ' type's display text.
            FrmRepV.ReportTA.SelectCommand.CommandText = StrRes.StrTbl.GetStr(322400) & DataModule.LoginUserNo _
                & StrRes.StrTbl.GetStr(322486) & TypTx.Text & StrRes.StrTbl.GetStr(322512) & AkdTypCB.Text & StrRes.StrTbl.GetStr(133862)

            ' The three layouts pass the same arguments except the fourth: the same title,
            ' contract number, Dofat id filter and DofatTble as the data table.
            Select Case intgr
                Case 0
                    ShowReport(StrRes.StrTbl.GetStr(174494), AkdNoTx.Text, StrRes.StrTbl.GetStr(2638), StrRes.StrTbl.GetStr(322548), StrRes.StrTbl.GetStr(140808) & DofatIDTx.Text, FrmRepV.AqareDS.DofatTble, StrRes.StrTbl.GetStr(211080), False, "", Nothing)
                Case 1
                    Dim sWhere As String = StrRes.StrTbl.GetStr(128898)
                    ' Any contract type after the first swaps the default filter fragment for
                    ' another one. Index 0, or no selection at -1, keeps the default.
                    If AkdTypCB.SelectedIndex > 0 Then sWhere = StrRes.StrTbl.GetStr(322578)
                    ShowReport(StrRes.StrTbl.GetStr(174494), AkdNoTx.Text, StrRes.StrTbl.GetStr(2638), StrRes.StrTbl.GetStr(322584) & sWhere & StrRes.StrTbl.GetStr(280652), StrRes.StrTbl.GetStr(140808) & DofatIDTx.Text, FrmRepV.AqareDS.DofatTble, StrRes.StrTbl.GetStr(211080), False, "", Nothing)
                Case 2
                    ShowReport(StrRes.StrTbl.GetStr(174494), AkdNoTx.Text, StrRes.StrTbl.GetStr(2638), StrRes.StrTbl.GetStr(322604), StrRes.StrTbl.GetStr(140808) & DofatIDTx.Text, FrmRepV.AqareDS.DofatTble, StrRes.StrTbl.GetStr(211080), False, "", Nothing)
            End Select

        Catch ex As Exception
            ' Any failure, including one from a lookup, ends the method with a right-aligned
            ' message under the main window's title. Command texts set before the failure keep
            ' their new values.
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqar.Text)

        End Try

    End Sub

End Class
