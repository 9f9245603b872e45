' Handles the report-search choices: after the search dialog is accepted, one click handler builds
' a filter string from the dialog's fields, stores it with a title and formatted dates in shared
' state, and then shows a DofatTahsel control. Qur, FormTitle, FormQuery, fhtr and C11 are
' assigned here and are not declared in this class. Two radio buttons share one handler that calls
' LoadDofatMaa_tkarer.
Partial Public Class MnThsel
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Set only after the dialog is accepted, from the chosen start and end dates formatted with
    ''' DateFmt.
    ''' </summary>
    Dim RepTyp As String
    Dim RepStType As String
    Dim RepEtType As String

    Private Sub RB_BahsDofat_Click(e As Object, n As EventArgs) Handles RB_BahsDofat.Click
        Try
            Dim A As String = ""
            Dim MalkT As String = ""
            Dim AmelT As String = ""
            Dim AqarTp As String = ""
            If TahselSerch.ShowDialog() = DialogResult.OK Then

                ' The date range applies only when DatCB is checked, and StartDofa picks the St or
                ' Et field. Otherwise A stays empty and no date filter is added.
                If TahselSerch.DatCB.Checked = True Then
                    If TahselSerch.StartDofa.Checked = True Then
                        A = ReportQuery.DofatTecket & DateRangeFilter(ReportQuery.DofatTecketSt, TahselSerch.DatMen, TahselSerch.DatTo, False)
                    Else
                        A = ReportQuery.DofatTecket & DateRangeFilter(ReportQuery.DofatTecketEt, TahselSerch.DatMen, TahselSerch.DatTo, False)
                    End If
                End If
                If TahselSerch.AqarTypCb.Text <> ReportQuery.Aq311 Then
                    ' Single quotes in the typed text are doubled before the text is appended.
                    AqarTp = ReportQuery.Aq312 & TahselSerch.TypTx.Text.Replace("'", "''")
                End If
                ' A blank or non-numeric ID adds no filter. Numeric text is appended without
                ' quotes.
                If IsNumeric(TahselSerch.MalkIDTx.Text) Then
                    MalkT = ReportQuery.Mal213 & TahselSerch.MalkIDTx.Text
                End If
                If IsNumeric(TahselSerch.AmelIDTx.Text) Then
                    AmelT = ReportQuery.Aml132 & TahselSerch.AmelIDTx.Text
                End If
                ' Each part that was not set is an empty string, so it adds nothing.
                Qur = A & AqarTp & MalkT & AmelT
                FormTitle = ReportQuery.Dtdt & String.Format(ReportQuery.DateAndTimeCodeSt & DateFmt & ReportQuery.AndaaData & DateFmt & ReportQuery.DateAndTimeCodeEt, TahselSerch.DatMen.Value, TahselSerch.DatTo.Value)
                RepTyp = ReportQuery.Dtdt
                RepStType = TahselSerch.DatMen.Value.ToString(DateFmt)
                RepEtType = TahselSerch.DatTo.Value.ToString(DateFmt)
                fhtr = ""
                FormQuery = ReportQuery.fZr & DataModule.LoginUser & ReportQuery.fZrQur & Qur
                ShowControl(New DofatTahsel)
                ' This is assigned after New DofatTahsel has already run.
                C11 = ReportQuery.DofatC11
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try

    End Sub
    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, so one switch can reload twice.
    ''' </summary>
    Private Sub RB_KH_CheckedChanged(e As Object, n As EventArgs) Handles RB_KH_Malak.CheckedChanged, RB_KH_Mstagren.CheckedChanged
        LoadDofatMaa_tkarer()
    End Sub


End Class
