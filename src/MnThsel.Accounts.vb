' Builds an account-statement summary for a selected owner and, optionally, a property, and hands
' the results to a newly shown statement control. BasAcc composes two KASHF queries over the
' chosen date range: one up to the end date and one over the range. It derives the opening balance
' and its label from the difference between their debit and credit sums. It then fills the shared
' balance, debit, credit, discount, net, owner and property fields. The statement text goes into
' MnttStr before ShowControl runs, and FrmSndsThsel is set to "0" only when every step succeeds.
Imports System.Data.SqlClient
Imports ExcelDataReader

Partial Public Class MnThsel
    Inherits UserControl

    ''' <summary>
    ''' The value of e picks the branch: an empty e computes credit, discount, net and notes from
    ''' the queries, while any other value computes the credit from a single separate query. n is
    ''' appended verbatim to every query as extra filter text.
    ''' </summary>
    Private Sub BasAcc(e As String, n As String)
        Try

            Dim KashfPar1, KashfPar2, ElkashfHMn As Double
            Dim KashfHMn2S, KashfHTo2S As String
            Dim KashfHMn1S As String = "" & DateRangeFilter("Select ACCST,ACCA,ACCD from KASHF WHERE ", KashfHMn, KashfHMn, True)
            KashfHMn2S = "" & DateUpToFilter("Select ACCST,ACCA,ACCD from KASHF WHERE ", KashfHMn, KashfHTo)
            KashfHTo2S = "" & DateRangeFilter("Select ACCST,ACCA,ACCD from KASHF WHERE ", KashfHMn, KashfHTo, False)

            KashfDatde = TypTx.Text
            Dim ParStr, Str2, Str1, ss As String

            ' The property filter applies only when a real property is selected. Single quotes in
            ' the property text are doubled so it stays inside the SQL string literal. The same
            ' test later decides whether the property output fields are zeroed.
            If CBAqarID.SelectedValue = -1 Or CBAqarID.Text = "" Then
                ss = ""
            Else
                ss = " And Aqar like '%" & AqarIdMultiLb.Text.Replace("'", "''") & "%'"
            End If

            Dim ss1 As String
            If e = "" Then
                ss1 = ""
            Else
                ss1 = ""
            End If

            ' Str1 uses the up-to filter between KashfHMn and KashfHTo, and Str2 uses the range
            ' filter with the same two dates. Their sums are subtracted below to get the balance
            ' carried in before the range.
            Str1 = "" & ss1 & "" & WorkYear & KashfHMn2S & "" & n & ss

            Str2 = "" & ss1 & "" & WorkYear & KashfHTo2S & "" & n & ss

            ' When Ch_Box is checked, type "3" appends three more filtered segments to each query
            ' and type "4" appends one. Each segment repeats the same year, date, n and
            ' property-id parts.
            If Ch_Box.Checked And TypTx.Text = "3" Then
                Str1 += "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 &
                    "" & WorkYear & "" & DateUpToFilter(ss1 & "", KashfHMn, KashfHTo) & "" & ss1 & "" & n & "" &
                    CBAqarID.SelectedValue & "" & ss1 & "" &
                    "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 &
                    "" & WorkYear & "" & DateUpToFilter(ss1 & "", KashfHMn, KashfHTo) & "" & ss1 & "" & n & "" &
                    CBAqarID.SelectedValue & "" & ss1 & "" &
                    "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 &
                    "" & WorkYear & "" & DateUpToFilter(ss1 & "", KashfHMn, KashfHTo) & "" & ss1 & "" & n & "" &
                    CBAqarID.SelectedValue & "" & ss1 & ""
                Str2 += "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 &
                    "" & WorkYear & "" & DateRangeFilter(ss1 & "", KashfHMn, KashfHTo, False) & "" & ss1 & "" & n & "" &
                    CBAqarID.SelectedValue & "" & ss1 & "" &
                    "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 &
                    "" & WorkYear & "" & DateRangeFilter(ss1 & "", KashfHMn, KashfHTo, False) & "" & ss1 & "" & n & "" &
                    CBAqarID.SelectedValue & "" & ss1 & "" &
                    "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 &
                    "" & WorkYear & "" & DateRangeFilter(ss1 & "", KashfHMn, KashfHTo, False) & "" & ss1 & "" & n & "" &
                    CBAqarID.SelectedValue & "" & ss1 & ""
            ElseIf Ch_Box.Checked And TypTx.Text = "4" Then
                Str1 += "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 &
                    "" & WorkYear & "" & DateUpToFilter(ss1 & "", KashfHMn, KashfHTo) & "" & ss1 & "" & n & "" &
                    CBAqarID.SelectedValue & "" & ss1 & ""
                Str2 += "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 & "" & ss1 &
                    "" & WorkYear & "" & DateRangeFilter(ss1 & "", KashfHMn, KashfHTo, False) & "" & ss1 & "" & n & "" &
                    CBAqarID.SelectedValue & "" & ss1 & ""
            End If
            ' Each Compute call runs its query again, so Str1 and Str2 are executed several times
            ' in this method. For example, if Str1 sums ACCD to 900 and Str2 to 600, KashfPar1 is
            ' 300.
            KashfPar1 = ToDbl(Tanfezat.RunQuery(Str1, False).Compute("SUM(ACCD)", "").ToString) - ToDbl(Tanfezat.RunQuery(Str2, False).Compute("SUM(ACCD)", "").ToString)
            KashfPar2 = ToDbl(Tanfezat.RunQuery(Str1, False).Compute("SUM(ACCA)", "").ToString) - ToDbl(Tanfezat.RunQuery(Str2, False).Compute("SUM(ACCA)", "").ToString)

            ElkashfHMn = ToDbl(Tanfezat.RunQuery(Str2, False).Compute("SUM(ACCST)", "").ToString)
            Dim frmtxt, MnMtlb As String
            ' A start year below 1900 is treated as no start date: the label uses a fixed phrase
            ' and the date part is left empty. Otherwise the date part is the day before KashfHMn,
            ' formatted with DateFmt.
            If Year(KashfHMn.Value) < 1900 Then
                MnMtlb = ""
                frmtxt = "اول المدة"
            Else
                frmtxt = String.Format("", KashfHMn.Value.AddDays(-1))
                MnMtlb = KashfHMn.Value.AddDays(-1).ToString(DateFmt)
            End If

            ParStr = "من رصيد قديم في " & frmtxt & " حتى " & MnMtlb & ": " & KashfPar1 & " شيكل " & KashfPar2 & ""
            ' The opening-balance line is dropped only when the debit difference, the credit
            ' difference and the ACCST total are all zero.
            If ToDbl(CStr(KashfPar1)) = 0 And ToDbl(CStr(KashfPar2)) = 0 And ToDbl(CStr(ElkashfHMn)) = 0 Then ParStr = ""

            EplayDatds = ""
            MnttStr = ParStr & Str2
            ShowControl(New StatMent())
            BalanceStr = ""
            DebitStr = ""
            DebitLbl = ""
            NetStr = ""
            CreditStr = ""
            CreditLbl = ""
            DiscountStr = ""
            DiscountLbl = ""
            Note1Str = ""
            Note2Str = ""
            Note3Str = ""
            ' From this point KashfPar1 and KashfPar2 are no longer differences; they hold the
            ' plain ACCD and ACCA totals of Str1.
            KashfPar1 = ToDbl(Tanfezat.RunQuery(Str1, False).Compute("SUM(ACCD)", "").ToString)
            KashfPar2 = ToDbl(Tanfezat.RunQuery(Str1, False).Compute("SUM(ACCA)", "").ToString)
            BalanceStr = FormatNumber(ElkashfHMn, 2)

            If e = "" Then
                CreditStr = BalanceStr
                CreditLbl = ""
                ' With the setting at 0, the credit shown is the ACCA sum of Str2 instead of the
                ' balance. A credit of zero blanks both the credit text and its label.
                If AppIni.GetInteger("", "", 0) = 0 Then
                    CreditStr = FormatNumber(ToDbl(Tanfezat.RunQuery(Str2, False).Compute("SUM(ACCA)", "").ToString), 2)
                    CreditLbl = "" & CreditStr
                End If
                If ToDbl(CreditStr) = 0 Then
                    CreditLbl = ""
                    CreditStr = ""
                End If

                Dim Percent As Double = ToDbl(Tanfezat.TxtFn("" & e & "" & n, False))
                ' The discount is a percentage of the credit. For example, a percent of 10 on a
                ' credit of 500 gives 50.00, and the label also shows 450.00 remaining. When the
                ' percent is not positive or the credit is zero, the discount is 0.
                If Percent > 0 And Not (ToDbl(CreditStr) = 0) Then
                    DiscountStr = FormatNumber(Percent / 100 * ToDbl(CreditStr), 2)
                    DiscountLbl = "" & Percent & "" & DiscountStr & "" & FormatNumber(ToDbl(CreditStr) - ToDbl(DiscountStr), 2)
                Else
                    DiscountLbl = ""
                    DiscountStr = 0
                End If

                DebitStr = FormatNumber(KashfPar1, 2)
                DebitLbl = ""
                ' NetStr is the balance minus the Str1 debit total.
                NetStr = FormatNumber(ToDbl(BalanceStr) - ToDbl(DebitStr), 2)

                DiscountVal = 0
                NetVal = 0
                MalkIdVal = 0
                MlkNoVal = 0
                MalkNameVal = ""
                DiscountVal = FormatNumber(ToDbl(DiscountStr), 2)
                ' NetVal is (ACCA total minus ACCD total) minus the discount. For example, 1000 −
                ' 400 − 60 gives 540.00.
                NetVal = FormatNumber(ToDbl(CStr(KashfPar2 - KashfPar1)) - ToDbl(DiscountStr), 2)
                MalkIdVal = ToInt(CStr(CBMalkIDK.SelectedValue), 0)
                MlkNoVal = ToInt(MlkNoTx.Text, 0)
                MalkNameVal = CBMalkIDK.Text
                ' When no property is selected, the property outputs are reset to 0 or empty so
                ' stale values from an earlier run are not reused.
                If CBAqarID.SelectedValue = -1 Or CBAqarID.Text = "" Then
                    AqarIdVal = 0
                    AqrNoVal = 0
                    AqrTypVal = ""
                    AqarNameVal = ""
                Else
                    AqarIdVal = ToInt(CStr(CBAqarID.SelectedValue), 0)
                    AqrNoVal = ToInt(AqrNoTx.Text, 0)
                    AqrTypVal = AqrTypTx.Text
                    AqarNameVal = CBAqarID.Text
                End If

                Note1Str = Tanfezat.TxtFn("" & e & "" & n, False)
                If Note1Str <> "" Then Note1Str = "" & Note1Str
                Note2Str = Tanfezat.TxtFn("" & e & "" & n, False)
                If Note2Str <> "" Then Note2Str = "" & Note2Str
                Note3Str = Tanfezat.TxtFn("" & e & "" & n, False)
                If Note3Str <> "" Then Note3Str = "" & Note3Str
            Else
                Dim QryStr As String = "" & WorkYear & "" & n & "" & DateUpToFilter("", KashfHMn, KashfHTo)
                System.Diagnostics.Debug.WriteLine(QryStr)
                DiscountLbl = ""
                ' The credit comes from this separate query, and its label includes the end date
                ' from KashfHTo.
                CreditStr = FormatNumber(ToDbl(Tanfezat.RunQuery(QryStr, False).Compute("", "").ToString), 2)
                CreditLbl = "" & KashfHTo.Value.ToShortDateString & "" & CreditStr
            End If

            ' This is reached only after every step succeeds.
            FrmSndsThsel = "0"

        Catch ex As Exception
            ' On any failure the message is shown and the method returns. Fields already assigned
            ' earlier in the run keep their new values.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

End Class
