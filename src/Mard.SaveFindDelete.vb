Partial Public Class Mard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Query helper shared by the save and delete handlers, for lookups (IntFn) and statements
    ''' (RunDml).
    ''' </summary>
    Private ReadOnly EgazatQry As New ClssQyery
    Private oAwIZWWrwXm As String
    ''' <summary>
    ''' Statement text that the save and delete handlers each build fresh by assignment before
    ''' appending to it.
    ''' </summary>
    Private DmlSql As String
    ''' <summary>
    ''' Holds the last RunDml result. In both handlers, only the text LangAuto("yes_msg") counts as
    ''' success.
    ''' </summary>
    Private DmlResult As String
    ''' <summary>
    ''' Compared with the composed title when saving. A value of two characters or fewer never adds
    ''' the extra statement text.
    ''' </summary>
    Private OldTitle As String

    ''' <summary>
    ''' Doubles each single quote so user text can sit inside a quoted SQL literal; for example
    ''' O'Hara becomes O''Hara. The text fields in this file's statements all pass through it.
    ''' </summary>
    Private Function SqlStr(ByVal s As String) As String
        Return Replace(s, "'", "''")
    End Function

    ''' <summary>
    ''' Saves in a fixed order: two input checks, a duplicate check, an insert when the record has
    ''' no id yet, then one update of every field keyed by EgarID. Each failing check returns at
    ''' once, so nothing is written until all three pass.
    ''' </summary>
    Private Sub BSav_Click(ByVal e As System.Object, ByVal n As System.EventArgs) Handles BSav.Click
        Try
            ' Starts at the success text. Each RunDml call below replaces it.
            DmlResult = LangAuto("yes_msg")

            ' An empty or non-numeric id reads as 0 through ToInt's default. The save then stops
            ' and the owner browse opens instead.
            If ToInt(MrakezIDTx.Text, 0) = 0 Then
                ShowMessage(LangAuto("message_MrakezID_Is_0_Cls"), False, False, My.Resources.MsgInfo, Color.Blue)
                MalkBros.PerformClick()
                Return
            End If

            ' Because of Trim, a number made only of spaces counts as empty.
            If Trim(AqarNoTx.Text).Length < 1 Then
                ShowMessage(LangAuto("message_EgarNo_Is_Null_Cls"), False, False, My.Resources.MsgInfo, Color.Blue)
                AqarNoTx.Focus()
                Return

            End If

            ' No duplicate check runs when the number equals SQL1168. Otherwise any EgarID of 1 or
            ' more with the same MrakezID, EgarNo and Year blocks the save, since Not (id < 1)
            ' means id >= 1.
            If AqarNoTx.Text <> SQL1168 Then
                If Not EgazatQry.IntFn("select EgarID from EG_Egazat " + "where MrakezID=" + CStr(ToInt(MrakezIDTx.Text, 0)) + "  and  EgarNo='" + SqlStr(AqarNoTx.Text) + "' AND Year=" + CStr(WorkYear), False) < 1 Then
                    ShowMessage(LangAuto("There is a similar case"), False, False, My.Resources.MsgInfo, Color.Blue)
                    Return
                End If
            End If

            ' An id below 1 marks an unsaved record. A row with just the three key fields is
            ' inserted, then its EgarID is read back by those keys so the update below has a row
            ' to target. A failed insert returns with no message.
            If ToInt(AqarIDTx.Text, 0) < 1 Then
                DmlResult = EgazatQry.RunDml("insert into EG_Egazat(MrakezID,Year,EgarNo) Values(" + CStr(ToInt(MrakezIDTx.Text, 0)) + "," + CStr(ToInt(CStr(WorkYear), 0)) + ",'" + SqlStr(AqarNoTx.Text) + "')", False)
                If DmlResult <> LangAuto("yes_msg") Then Return
                AqarIDTx.Text = CStr(EgazatQry.IntFn("select EgarID from EG_Egazat " + "where MrakezID=" + CStr(ToInt(MrakezIDTx.Text, 0)) + " AND Year=" + CStr(WorkYear) + "  and  EgarNo='" + SqlStr(AqarNoTx.Text) + "'", False))
            End If

            ' Text values are quoted after SqlStr, and numbers go in unquoted. CLng on the id
            ' throws for non-numeric text, and the Catch reports it before this statement runs.
            DmlSql = "Update EG_Egazat  set " _
            + " MrakezID=" + CStr(ToInt(MrakezIDTx.Text, 0)) _
            + " ,Year=" + CStr(ToInt(CStr(WorkYear), 0)) _
            + " ,UserID=" + CStr(ToInt(CStr(DataModule.LoginUserNo), 0)) _
            + " ,EgarNo='" + SqlStr(AqarNoTx.Text) _
            + "',NoeEgar='" + SqlStr(NshatMardCB.Text) _
            + "',HalEgar='" + SqlStr(AqarStatCB.Text) _
            + "',AghsatCnt='" + SqlStr(WaghhCB.Text) _
            + "',NoeTashtep='" + SqlStr(TashtebTypCB.Text) _
            + "',Takeefe=" + CStr(BoolToInt(TakeefCB.Checked)) _
            + ",Ghimah=" + CStr(ToDbl(MesahTx.Text)) _
            + ",MsharahPrice=" + CStr(ToDbl(SomPricTx.Text)) _
            + ",ArdPrice=" + CStr(ToDbl(EgarPricTx.Text)) _
            + ",VatTaxes=" + CStr(ToDbl(VatTaxTx.Text)) _
            + ",Mizanyet=" + CStr(ToInt(CStr(RomAddTx.Value), 0)) _
            + ",Mebnyet=" + CStr(ToInt(CStr(MdakhlAddTx.Value), 0)) _
            + ",ProfitNonReen=" + CStr(ToInt(CStr(HamamatTx.Value), 0)) _
            + "  ,MStnd='" + SqlStr(KahrbaadadTx.Text) + "',Notes='" + SqlStr(NotsTx.Text) _
    + "'  where EgarID=" & CStr(CLng(AqarIDTx.Text))


            ' VB's And evaluates both sides, so OldTitle.Length is always read, and a Nothing
            ' OldTitle throws here into the Catch. The appended text repeats the same name,
            ' activity, number and old title five times, separated by CaptionTitM5 to
            ' CaptionTitM9.
            If OldTitle <> AmarNamTx.Text + LangAuto("CaptionTitM1") + NshatMardCB.Text + LangAuto("CaptionTitM2") + AqarNoTx.Text And OldTitle.Length > 2 Then
                DmlSql += LangAuto("CaptionTitM3") + SqlStr(AmarNamTx.Text) + LangAuto("CaptionTitM1") + SqlStr(NshatMardCB.Text) + LangAuto("CaptionTitM2") + SqlStr(AqarNoTx.Text) + LangAuto("CaptionTitM4") + SqlStr(OldTitle) _
            + LangAuto("CaptionTitM5") + _
            LangAuto("CaptionTitM3") + SqlStr(AmarNamTx.Text) + LangAuto("CaptionTitM1") + SqlStr(NshatMardCB.Text) + LangAuto("CaptionTitM2") + SqlStr(AqarNoTx.Text) + LangAuto("CaptionTitM4") + SqlStr(OldTitle) + _
            LangAuto("CaptionTitM6") + _
            LangAuto("CaptionTitM3") + SqlStr(AmarNamTx.Text) + LangAuto("CaptionTitM1") + SqlStr(NshatMardCB.Text) + LangAuto("CaptionTitM2") + SqlStr(AqarNoTx.Text) + LangAuto("CaptionTitM4") + SqlStr(OldTitle) + _
            LangAuto("CaptionTitM7") + _
            LangAuto("CaptionTitM3") + SqlStr(AmarNamTx.Text) + LangAuto("CaptionTitM1") + SqlStr(NshatMardCB.Text) + LangAuto("CaptionTitM2") + SqlStr(AqarNoTx.Text) + LangAuto("CaptionTitM4") + SqlStr(OldTitle) + _
            LangAuto("CaptionTitM8") + _
            LangAuto("CaptionTitM3") + SqlStr(AmarNamTx.Text) + LangAuto("CaptionTitM1") + SqlStr(NshatMardCB.Text) + LangAuto("CaptionTitM2") + SqlStr(AqarNoTx.Text) + LangAuto("CaptionTitM4") + SqlStr(OldTitle) + _
            LangAuto("CaptionTitM9")

            End If
            ' The update and any appended text go out in one RunDml call.
            DmlResult = EgazatQry.RunDml(DmlSql, False)

            ' Only on success do the buttons return to the non-edit state and EndEdit commit the
            ' binding's pending changes. On failure the buttons are left as they are and the
            ' result text is shown.
            If DmlResult = LangAuto("yes_msg") Then
                ActButtons(True, False)
                AqarBindingSource.EndEdit()
            Else
                MsgBox(DmlResult, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Acts only while the button shows the localized find caption. On OK, the binding source looks
    ''' for SelectedCustId in the SaCN.IntlisenseWord column and moves to the returned index.
    ''' </summary>
    Private Sub BFind_Click(ByVal e As System.Object, ByVal n As System.EventArgs) Handles BFind.Click
        Try
            If BFind.Text = LangAuto("find") Then
                Call ShowBrowse("select TopOfRamz  from masolat where EktsarE=" + CStr(WorkYear), LangAuto("What_do_you_want"), LangAuto("enter_the_name_of_the_product_you_want_to_find"))
                If CustBros.DialogResult = DialogResult.OK Then
                    Dim index As Integer = AqarBindingSource.Find(SaCN.IntlisenseWord, SelectedCustId)
                    AqarBindingSource.Position = index
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on each record move. The four price boxes are reformatted to two decimals, so 1500
    ''' shows as 1,500.00 where a comma groups thousands, then AkdStat gets the checkbox state. On
    ''' Error Resume Next lets the remaining lines run if one fails.
    ''' </summary>
    Private Sub FormatPrices(ByVal e As System.Object, ByVal n As System.EventArgs) Handles AqarBindingSource.PositionChanged
        On Error Resume Next
        SomPricTx.Text = FormatNumber(ToDbl(SomPricTx.Text), 2)
        EgarPricTx.Text = FormatNumber(ToDbl(EgarPricTx.Text), 2)
        VatTaxTx.Text = FormatNumber(ToDbl(VatTaxTx.Text), 2)
        EgarNoTaxTx.Text = FormatNumber(ToDbl(EgarNoTaxTx.Text), 2)

        If MoagrahCB.Checked Then
            AkdStat(True)
        Else
            AkdStat(False)
        End If

    End Sub
    ''' <summary>
    ''' Matches the active control by its name string, so a renamed control drops out of the filter,
    ''' except BSav, whose current Name is used. BNayb passes an empty second argument and the other
    ''' names pass LangAuto("Enter").
    ''' </summary>
    Private Sub Control_KeyPress(ByVal e As Object, ByVal n As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        On Error Resume Next
        Select Case ActiveControl.Name

            Case "BNayb"
                DigitsOnly(n, "")
            Case "BSom3", BSav.Name, "BUnDo", "BNMaksT", "EzhharTx"
                DigitsOnly(n, LangAuto("Enter"))
        End Select
    End Sub
    ''' <summary>
    ''' Asks for confirmation, then sends one batch that resets Takeefe and Ghimah on the record and
    ''' inserts an EG_EgStatus row built from the form's fields. The record leaves the bound list
    ''' only if RunDml reports success.
    ''' </summary>
    Private Sub BDelt_Click(ByVal e As System.Object, ByVal n As System.EventArgs) Handles BDelt.Click
        Try
            DmlResult = LangAuto("yes_msg")
            ShowMessage(LangAuto("Mlkeits") + AmarNamTx.Text + LangAuto("CaptionTitM1") + NshatMardCB.Text + LangAuto("CaptionTitM2") + AqarNoTx.Text, False, True, My.Resources.MsgError, Color.Red)
            ' Any result other than OK returns before any SQL is built.
            If DialogMsg.DialogResult = DialogResult.OK Then
                DmlSql = "Update EG_Egazat  set Takeefe=0" _
                + " ,Ghimah='0'"


                DmlSql += " where EgarID=" + CStr(CLng(AqarIDTx.Text)) + ""
                ' The status insert is appended to the same text, so both statements go out in the
                ' single RunDml call.
                DmlSql += " Insert into EG_EgStatus(EgarID,EgtyaziID,kYear" _
      + " ,sTime,HessaEdafy,Raseed,UpDays,Notes,InputDate) " _
      + "  Values (" + CStr(CLng(AqarIDTx.Text)) + "," + CStr(WorkYear) + "," + CStr(DataModule.LoginUserNo) + "," + CStr(CLng(ToInt(AqarIDTx.Text, 0))) + ",'" + CStr(Now) + "','" + SqlStr(Text) + "','" + SqlStr(AmarNamTx.Text) + LangAuto("CaptionTitM10") + SqlStr(NshatMardCB.Text) + LangAuto("afea_mardD") _
        + "','" + SqlStr(AqarNoTx.Text) + LangAuto("CaptionTitM11") + SqlStr(EgarPricTx.Text) + LangAuto("lm_ard_text") _
    + "')"


                DmlResult = EgazatQry.RunDml(DmlSql, False)
            Else
                Return
            End If

            If DmlResult = LangAuto("yes_msg") Then
                ' RemoveCurrent takes the row out of the bound list. If that leaves the list
                ' empty, BNew starts a fresh entry so the form still has a current record.
                AqarBindingSource.RemoveCurrent()
                If AqarBindingSource.Count = 0 Then
                    BNew.PerformClick()
                End If
            Else
                MsgBox(DmlResult, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

End Class
