' Maps the table picked in the TablDBCb combo box to a column text and an import mode. On every
' selection change, the handler compares the combo box's displayed text with a fixed series of
' localized strings from clsLang.GetText. On the first match, it stores a second localized string
' in sCategoriesTblColumns_db and a mode of 1, 2 or 3 in iImp. Both values are written only here,
' and only when the text matches one of the listed entries.
Partial Public Class Import_Exl
    Inherits System.Windows.Forms.UserControl

    ''' <summary>The chosen column's import mode.</summary>
    Private iImp As Integer

    ''' <summary>
    ''' Runs on every SelectedIndexChanged, including changes made by setting SelectedIndex from
    ''' code, so the two fields follow whatever TablDBCb.Text currently shows.
    ''' </summary>
    Private Sub TablDBCb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TablDBCb.SelectedIndexChanged
        ' Any exception raised inside, such as one from clsLang.GetText, is caught and discarded.
        ' Each right-hand GetText runs before its assignment, so a throw while fetching the column
        ' text leaves both fields unchanged.
        Try

            ' Select Case evaluates the Case expressions top to bottom and calls GetText for each
            ' one until one equals the text. Only that first match runs. For example, the entry
            ' equal to GetText(162760) costs eight lookups (162712 through 162760) and then sets
            ' iImp to 3. Text that matches no Case leaves the previous column and mode in place.
            Select Case TablDBCb.Text
                Case clsLang.GetText(162712) : sCategoriesTblColumns_db = clsLang.GetText(8646) : iImp = 1
                Case clsLang.GetText(144126) : sCategoriesTblColumns_db = clsLang.GetText(8682) : iImp = 1
                Case clsLang.GetText(144618) : sCategoriesTblColumns_db = clsLang.GetText(7970) : iImp = 1
                Case clsLang.GetText(164376) : sCategoriesTblColumns_db = clsLang.GetText(25894) : iImp = 1
                Case clsLang.GetText(164400) : sCategoriesTblColumns_db = clsLang.GetText(25912) : iImp = 1
                ' Each Case ties one combo entry to both a column key and a mode literal. Adding a
                ' table means adding a Case here with both values, because the mode is set nowhere
                ' else in this handler.
                Case clsLang.GetText(164426) : sCategoriesTblColumns_db = clsLang.GetText(25860) : iImp = 2
                Case clsLang.GetText(162736) : sCategoriesTblColumns_db = clsLang.GetText(25876) : iImp = 1
                ' Mode 3 is set here and again at GetText(164512) and GetText(164628), the only
                ' three cases that use it.
                Case clsLang.GetText(162760) : sCategoriesTblColumns_db = clsLang.GetText(8024) : iImp = 3
                Case clsLang.GetText(162778) : sCategoriesTblColumns_db = clsLang.GetText(25940) : iImp = 1
                Case clsLang.GetText(162144) : sCategoriesTblColumns_db = clsLang.GetText(26002) : iImp = 1
                Case clsLang.GetText(162794) : sCategoriesTblColumns_db = clsLang.GetText(25986) : iImp = 1
                Case clsLang.GetText(162820) : sCategoriesTblColumns_db = clsLang.GetText(25968) : iImp = 1
                Case clsLang.GetText(162844) : sCategoriesTblColumns_db = clsLang.GetText(26016) : iImp = 1
                Case clsLang.GetText(162860) : sCategoriesTblColumns_db = clsLang.GetText(25958) : iImp = 1
                Case clsLang.GetText(162878) : sCategoriesTblColumns_db = clsLang.GetText(26030) : iImp = 1
                Case clsLang.GetText(162898) : sCategoriesTblColumns_db = clsLang.GetText(26040) : iImp = 1
                Case clsLang.GetText(162928) : sCategoriesTblColumns_db = clsLang.GetText(8236) : iImp = 1
                Case clsLang.GetText(162114) : sCategoriesTblColumns_db = clsLang.GetText(26052) : iImp = 1
                Case clsLang.GetText(162946) : sCategoriesTblColumns_db = clsLang.GetText(26064) : iImp = 1
                Case clsLang.GetText(131502) : sCategoriesTblColumns_db = clsLang.GetText(26476) : iImp = 1
                Case clsLang.GetText(162962) : sCategoriesTblColumns_db = clsLang.GetText(26494) : iImp = 1
                Case clsLang.GetText(162986) : sCategoriesTblColumns_db = clsLang.GetText(26516) : iImp = 1
                Case clsLang.GetText(144280) : sCategoriesTblColumns_db = clsLang.GetText(26532) : iImp = 1
                Case clsLang.GetText(155078) : sCategoriesTblColumns_db = clsLang.GetText(8224) : iImp = 1
                Case clsLang.GetText(164454) : sCategoriesTblColumns_db = clsLang.GetText(26074) : iImp = 1
                Case clsLang.GetText(164478) : sCategoriesTblColumns_db = clsLang.GetText(26152) : iImp = 1
                ' Mode 3 also appears here, but paired with a different column text (26170) than
                ' the other two mode-3 cases.
                Case clsLang.GetText(164512) : sCategoriesTblColumns_db = clsLang.GetText(26170) : iImp = 3
                Case clsLang.GetText(164534) : sCategoriesTblColumns_db = clsLang.GetText(26214) : iImp = 1
                Case clsLang.GetText(164554) : sCategoriesTblColumns_db = clsLang.GetText(26432) : iImp = 1
                Case clsLang.GetText(164580) : sCategoriesTblColumns_db = clsLang.GetText(26238) : iImp = 1
                Case clsLang.GetText(164608) : sCategoriesTblColumns_db = clsLang.GetText(8010) : iImp = 1
                ' Both this entry and the GetText(162760) entry store GetText(8024) with mode 3,
                ' so the two combo items end up with identical field values.
                Case clsLang.GetText(164628) : sCategoriesTblColumns_db = clsLang.GetText(8024) : iImp = 3
                Case clsLang.GetText(164644) : sCategoriesTblColumns_db = clsLang.GetText(8306) : iImp = 1
                Case clsLang.GetText(164668) : sCategoriesTblColumns_db = clsLang.GetText(8068) : iImp = 1
                Case clsLang.GetText(164686) : sCategoriesTblColumns_db = clsLang.GetText(8368) : iImp = 1
                Case clsLang.GetText(164712) : sCategoriesTblColumns_db = clsLang.GetText(8350) : iImp = 1
                ' Mode 2 runs from here through GetText(164828). The next case, GetText(164854),
                ' goes back to mode 1 before mode 2 resumes at GetText(164880).
                Case clsLang.GetText(164744) : sCategoriesTblColumns_db = clsLang.GetText(8100) : iImp = 2
                Case clsLang.GetText(164758) : sCategoriesTblColumns_db = clsLang.GetText(8422) : iImp = 2
                Case clsLang.GetText(164780) : sCategoriesTblColumns_db = clsLang.GetText(8472) : iImp = 2
                Case clsLang.GetText(164802) : sCategoriesTblColumns_db = clsLang.GetText(8514) : iImp = 2
                Case clsLang.GetText(164828) : sCategoriesTblColumns_db = clsLang.GetText(8560) : iImp = 2
                Case clsLang.GetText(164854) : sCategoriesTblColumns_db = clsLang.GetText(8048) : iImp = 1
                Case clsLang.GetText(164880) : sCategoriesTblColumns_db = clsLang.GetText(8118) : iImp = 2
                Case clsLang.GetText(164898) : sCategoriesTblColumns_db = clsLang.GetText(8138) : iImp = 2
                Case clsLang.GetText(164924) : sCategoriesTblColumns_db = clsLang.GetText(8158) : iImp = 2
                Case clsLang.GetText(164950) : sCategoriesTblColumns_db = clsLang.GetText(8176) : iImp = 2
                Case clsLang.GetText(164974) : sCategoriesTblColumns_db = clsLang.GetText(8194) : iImp = 2
                Case clsLang.GetText(164998) : sCategoriesTblColumns_db = clsLang.GetText(8210) : iImp = 2
                Case clsLang.GetText(165030) : sCategoriesTblColumns_db = clsLang.GetText(8324) : iImp = 1
                Case clsLang.GetText(165060) : sCategoriesTblColumns_db = clsLang.GetText(8580) : iImp = 1
                Case clsLang.GetText(165094) : sCategoriesTblColumns_db = clsLang.GetText(9072) : iImp = 1
                Case clsLang.GetText(165120) : sCategoriesTblColumns_db = clsLang.GetText(9092) : iImp = 1
                ' From here on the column keys jump to higher ranges (51xxx, 75xxx, 86xxx,
                ' 102xxx). Mode still follows the per-case literal and not the key.
                Case clsLang.GetText(165144) : sCategoriesTblColumns_db = clsLang.GetText(51730) : iImp = 1
                Case clsLang.GetText(165174) : sCategoriesTblColumns_db = clsLang.GetText(51626) : iImp = 2
                Case clsLang.GetText(165204) : sCategoriesTblColumns_db = clsLang.GetText(51664) : iImp = 2
                Case clsLang.GetText(165230) : sCategoriesTblColumns_db = clsLang.GetText(51642) : iImp = 2
                Case clsLang.GetText(165256) : sCategoriesTblColumns_db = clsLang.GetText(51688) : iImp = 2
                Case clsLang.GetText(165284) : sCategoriesTblColumns_db = clsLang.GetText(51820) : iImp = 1
                Case clsLang.GetText(165322) : sCategoriesTblColumns_db = clsLang.GetText(51838) : iImp = 1
                ' If two of the compared keys ever localize to the same string, only the earlier
                ' Case can be reached, and the later mapping is silently skipped.
                Case clsLang.GetText(165360) : sCategoriesTblColumns_db = clsLang.GetText(75308) : iImp = 2
                Case clsLang.GetText(165386) : sCategoriesTblColumns_db = clsLang.GetText(75354) : iImp = 2
                Case clsLang.GetText(165412) : sCategoriesTblColumns_db = clsLang.GetText(102122) : iImp = 1
                Case clsLang.GetText(165434) : sCategoriesTblColumns_db = clsLang.GetText(51604) : iImp = 2
                Case clsLang.GetText(165460) : sCategoriesTblColumns_db = clsLang.GetText(86350) : iImp = 2
                ' This is the last case. A combo entry added after it needs its own Case here, or
                ' selecting it keeps whatever column and mode the previous selection left.
                Case clsLang.GetText(165486) : sCategoriesTblColumns_db = clsLang.GetText(102098) : iImp = 2
            End Select

        Catch ex As Exception
        End Try
    End Sub

End Class
