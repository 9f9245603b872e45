' When the user picks a table type in TablTypCB, the handler below resets the column list in
' TablDBCb and the Branch table of ZenmeRixDataSet. It then sets EelName and FilterTxt for the
' chosen type and refills TablDBCb with that type's fixed column names. The choice is driven by a
' Select Case on the combo box's displayed text, so the strings in each Case must match the items
' in TablTypCB exactly. Each case sets the same three things in the same order, and the shared
' last step makes the first added column the current selection in TablDBCb. Any exception,
' including the one raised when no type matches, is caught and dropped, so the handler never
' reports an error to the user.
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports ExcelDataReader

Partial Public Class Import_Exl
    Inherits UserControl

    ''' <summary>
    ''' Runs on every index change of TablTypCB, including changes made from code, so every step
    ''' rebuilds its outputs from scratch rather than adding to what a previous selection left
    ''' behind.
    ''' </summary>
    Private Sub TablTypCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TablTypCB.SelectedIndexChanged
        ' The Try spans the whole handler and the Catch is empty, so a failure at any step leaves
        ' in place whatever was done before it, such as a cleared list with no columns added, and
        ' shows no message.
        Try
            ' Clearing first matters because AddRange appends: without it, switching from
            ' TableType1 (19 columns) to TableType2 (28) would leave 47 entries, and Item(0) below
            ' would still pick Column1 from the old list.
            TablDBCb.Items.Clear()
            ' Rows already held in the Branch table are discarded on every change of type, before
            ' the new type is checked, so they are gone even when the chosen text matches no case
            ' below.
            ZenmeRixDataSet.Branch.Clear()
            ' Matching is on the displayed text, not the index, so reordering TablTypCB items does
            ' not change which case runs but renaming one does. Text that matches no case adds no
            ' columns and leaves EelName and FilterTxt at their previous values.
            Select Case TablTypCB.Text
                ' TableType1 is the only type whose FilterTxt is Section1, and its list is the
                ' plain run Column1 to Column19, 19 entries in order.
                Case "TableType1"
                    ' EelName differs for every type, and Table1 to Table10 follow the TableType
                    ' number.
                    EelName = "Table1"
                    FilterTxt = "Section1"
                    TablDBCb.Items.AddRange({"Column1",
                                             "Column2",
                                             "Column3",
                                             "Column4",
                                             "Column5",
                                             "Column6",
                                             "Column7",
                                             "Column8",
                                             "Column9",
                                             "Column10",
                                             "Column11",
                                             "Column12",
                                             "Column13",
                                             "Column14",
                                             "Column15",
                                             "Column16",
                                             "Column17",
                                             "Column18",
                                             "Column19"})
                ' TableType2 reuses Column2 through Column19 from TableType1 but drops Column1,
                ' puts Column20 to Column23 in front and Column24 to Column29 after them, for 4 +
                ' 18 + 6 = 28 entries, so its first and current column becomes Column20.
                Case "TableType2"
                    EelName = "Table2"
                    ' Section2 is used by this type alone.
                    FilterTxt = "Section2"
                    TablDBCb.Items.AddRange({"Column20",
                                             "Column21",
                                             "Column22",
                                             "Column23",
                                             "Column2",
                                             "Column3",
                                             "Column4",
                                             "Column5",
                                             "Column6",
                                             "Column7",
                                             "Column8",
                                             "Column9",
                                             "Column10",
                                             "Column11",
                                             "Column12",
                                             "Column13",
                                             "Column14",
                                             "Column15",
                                             "Column16",
                                             "Column17",
                                             "Column18",
                                             "Column19",
                                             "Column24",
                                             "Column25",
                                             "Column26",
                                             "Column27",
                                             "Column28",
                                             "Column29"})
                ' From TableType3 on, every type shares FilterTxt Section3 and a list that starts
                ' with Column30 to Column35 and ends with Column12, Column44 to Column50 and
                ' Column19, so Column30 is always the selected column for these types and only the
                ' middle entries differ.
                Case "TableType3"
                    EelName = "Table3"
                    FilterTxt = "Section3"
                    ' 23 entries, with Column36 to Column43 in order as the middle run; Column12
                    ' and Column19 are the same names used by TableType1 and TableType2.
                    TablDBCb.Items.AddRange({"Column30",
                                             "Column31",
                                             "Column32",
                                             "Column33",
                                             "Column34",
                                             "Column35",
                                             "Column36",
                                             "Column37",
                                             "Column38",
                                             "Column39",
                                             "Column40",
                                             "Column41",
                                             "Column42",
                                             "Column43",
                                             "Column12",
                                             "Column44",
                                             "Column45",
                                             "Column46",
                                             "Column47",
                                             "Column48",
                                             "Column49",
                                             "Column50",
                                             "Column19"})
                Case "TableType4"
                    EelName = "Table4"
                    FilterTxt = "Section3"
                    ' Keeps the TableType3 list except that Column40, Column41 and Column42 are
                    ' replaced by Column51 and Column52, so it has one entry fewer, 22.
                    TablDBCb.Items.AddRange({"Column30",
                                             "Column31",
                                             "Column32",
                                             "Column33",
                                             "Column34",
                                             "Column35",
                                             "Column36",
                                             "Column37",
                                             "Column38",
                                             "Column39",
                                             "Column51",
                                             "Column52",
                                             "Column43",
                                             "Column12",
                                             "Column44",
                                             "Column45",
                                             "Column46",
                                             "Column47",
                                             "Column48",
                                             "Column49",
                                             "Column50",
                                             "Column19"})
                Case "TableType5"
                    EelName = "Table5"
                    FilterTxt = "Section3"
                    ' 25 entries: Column53 sits between Column35 and Column36, Column37 is left
                    ' out, and Column54 to Column59 follow Column39.
                    TablDBCb.Items.AddRange({"Column30",
                                             "Column31",
                                             "Column32",
                                             "Column33",
                                             "Column34",
                                             "Column35",
                                             "Column53",
                                             "Column36",
                                             "Column38",
                                             "Column39",
                                             "Column54",
                                             "Column55",
                                             "Column56",
                                             "Column57",
                                             "Column58",
                                             "Column59",
                                             "Column12",
                                             "Column44",
                                             "Column45",
                                             "Column46",
                                             "Column47",
                                             "Column48",
                                             "Column49",
                                             "Column50",
                                             "Column19"})
                Case "TableType6"
                    EelName = "Table6"
                    FilterTxt = "Section3"
                    ' Same length and layout as TableType5, 25 entries, with Column60 in place of
                    ' Column53 and Column54, Column57, Column58, Column61, Column62 and Column63
                    ' as the run after Column39.
                    TablDBCb.Items.AddRange({"Column30",
                                             "Column31",
                                             "Column32",
                                             "Column33",
                                             "Column34",
                                             "Column35",
                                             "Column60",
                                             "Column36",
                                             "Column38",
                                             "Column39",
                                             "Column54",
                                             "Column57",
                                             "Column58",
                                             "Column61",
                                             "Column62",
                                             "Column63",
                                             "Column12",
                                             "Column44",
                                             "Column45",
                                             "Column46",
                                             "Column47",
                                             "Column48",
                                             "Column49",
                                             "Column50",
                                             "Column19"})
                Case "TableType7"
                    EelName = "Table7"
                    FilterTxt = "Section3"
                    ' 20 entries with no Column36 or Column37; between Column39 and Column12 come
                    ' Column41, Column58 and Column64.
                    TablDBCb.Items.AddRange({"Column30",
                                             "Column31",
                                             "Column32",
                                             "Column33",
                                             "Column34",
                                             "Column35",
                                             "Column38",
                                             "Column39",
                                             "Column41",
                                             "Column58",
                                             "Column64",
                                             "Column12",
                                             "Column44",
                                             "Column45",
                                             "Column46",
                                             "Column47",
                                             "Column48",
                                             "Column49",
                                             "Column50",
                                             "Column19"})
                Case "TableType8"
                    EelName = "Table8"
                    FilterTxt = "Section3"
                    ' 19 entries: the TableType7 list without Column41 and with Column65 in place
                    ' of Column58.
                    TablDBCb.Items.AddRange({"Column30",
                                             "Column31",
                                             "Column32",
                                             "Column33",
                                             "Column34",
                                             "Column35",
                                             "Column38",
                                             "Column39",
                                             "Column65",
                                             "Column64",
                                             "Column12",
                                             "Column44",
                                             "Column45",
                                             "Column46",
                                             "Column47",
                                             "Column48",
                                             "Column49",
                                             "Column50",
                                             "Column19"})
                Case "TableType9"
                    EelName = "Table9"
                    FilterTxt = "Section3"
                    ' 20 entries: the TableType7 list with Column36 added after Column35 and
                    ' Column64 left out.
                    TablDBCb.Items.AddRange({"Column30",
                                             "Column31",
                                             "Column32",
                                             "Column33",
                                             "Column34",
                                             "Column35",
                                             "Column36",
                                             "Column38",
                                             "Column39",
                                             "Column41",
                                             "Column58",
                                             "Column12",
                                             "Column44",
                                             "Column45",
                                             "Column46",
                                             "Column47",
                                             "Column48",
                                             "Column49",
                                             "Column50",
                                             "Column19"})
                Case "TableType10"
                    EelName = "Table10"
                    FilterTxt = "Section3"
                    ' This list is identical to TableType9's, entry for entry, and the two types
                    ' differ only in EelName, so a change meant for both lists has to be made in
                    ' both places.
                    TablDBCb.Items.AddRange({"Column30",
                                             "Column31",
                                             "Column32",
                                             "Column33",
                                             "Column34",
                                             "Column35",
                                             "Column36",
                                             "Column38",
                                             "Column39",
                                             "Column41",
                                             "Column58",
                                             "Column12",
                                             "Column44",
                                             "Column45",
                                             "Column46",
                                             "Column47",
                                             "Column48",
                                             "Column49",
                                             "Column50",
                                             "Column19"})
            End Select
            ' Items.Item(0) returns an Object that is assigned to a String property, which
            ' compiles only with Option Strict off. When no case matched, the list is empty and
            ' Item(0) throws ArgumentOutOfRangeException, which the empty Catch swallows, leaving
            ' TablDBCb with no items.
            TablDBCb.Text = TablDBCb.Items.Item(0)
        Catch ex As Exception
        End Try
    End Sub


End Class
