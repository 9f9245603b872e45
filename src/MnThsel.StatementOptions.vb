' A user control whose buttons and radio options set shared report state (FormTitle, SanadId,
' StrDtTy, AqarBooked, ControlNam) and then show another control or a report. The account-type
' combo fills AqarIdTx and the customer browse fills CodMalak; RB_ArdMostagry_Click later reads
' both to build the title and receipt text, so both selections must happen before that click to
' appear in the output. Load resets these fields, and ResetThselPanel disables the tab panel until
' the next Load.
Partial Public Class MnThsel
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Filled from AqarIdTx only when a real account type is chosen; otherwise it is empty so
    ''' nothing is added to the title.
    ''' </summary>
    Dim strAqarNam As String
    Dim AqarIdTx As String
    ''' <summary>
    ''' Is 0 after Load, -1 after a cancelled browse, or the chosen customer id after OK. Only a
    ''' value above 0 counts as having an owner.
    ''' </summary>
    Dim CodMalak As Integer
    ''' <summary>
    ''' Receipt description, built by the booking and installment handlers and used as a filter in
    ''' the payments report query.
    ''' </summary>
    Dim SanadDisc As String
    Dim ThabtOrMstagerId As String
    Dim AqarTypText As String

    ''' <summary>
    ''' Clicking either of the two handled controls while neither radio option is checked sends
    ''' focus to RB_KH_Malak, so the user picks a mode first.
    ''' </summary>
    Private Sub RB_KH_Malak_Click(ByVal e As Object, ByVal n As EventArgs) Handles CBAqarID.Click, CBMalkIDK.Click
        Try
            If RB_KH_Malak.Checked = False And RB_KH_Mstagren.Checked = False Then
                RB_KH_Malak.Focus()

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

#Region "Making Rent Function"

    ''' <summary>
    ''' Puts Now plus OrderNum days into a temporary DateTimePicker and passes it as both ends of
    ''' the range to DateRangeFilter. With OrderNum 0 the range is just today. Any exception gives
    ''' an empty string, so the caller's title gets no suffix.
    ''' </summary>
    Private Function GetNextYM(ByVal InolatDate As String, ByVal OrderNum As Integer) As String
        ' Eshar El Shahar Bt3mel LI Elfatora Nwin Sahr Ldfa3
        Try

            Dim dtFatora As DateTimePicker = New DateTimePicker()
            dtFatora.Value = Now().AddDays(OrderNum)
            Return ", تم تجهيز فاتورة شهر " & DateRangeFilter(InolatDate, dtFatora, dtFatora, True)
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Private Sub RB_ArdMostagry_Click(ByVal e As Object, ByVal n As EventArgs) Handles RB_ArdMostagry.Click
        Try
            Dim ShaharEddafaa As String = ""
            Dim DdafaaDate As String = ""
            Dim SngleAqarTxt As String = ""
            Dim MlkIdS As String = ""
            Dim DpoId As String = ""
            ' The month suffix is added only when MonthiaCb is checked. Otherwise both parts stay
            ' empty and the title carries no month text.
            If MonthiaCb.Checked = True Then
                ShaharEddafaa = "شهر "
                DdafaaDate = GetNextYM("02", 0)
            Else
                ShaharEddafaa = ""
                DdafaaDate = ""
            End If

            ' The placeholder text means no type was chosen, so a default description is used and
            ' strAqarNam is cleared.
            If AqarTypCb.Text <> "إختر نوع الحساب" Then
                strAqarNam = " " & AqarIdTx
                SngleAqarTxt = AqarTypCb.Text & ShaharEddafaa

            Else
                strAqarNam = ""
                SngleAqarTxt = "حجز عقار أرض سكنية " & ShaharEddafaa
            End If

            ' Owner mode fills MlkIdS and DpoId and sets AqarBooked to False. Without an owner
            ' both strings stay empty and AqarBooked is True. For example, after a cancelled
            ' browse, CodMalak is -1 and the no-owner title is built.
            If CodMalak > 0 Then
                MlkIdS = "برقم " & "" & CodMalak & ""
                DpoId = "إيداع خاص بالعقار / " & "" & MalkIDTx.Text & ""
                FormTitle = "تقرير حجز عقار للمالك - المستخدم " & DataModule.LoginUserNo & DdafaaDate & strAqarNam & MlkIdS & " ."
                AqarBooked = False
            Else
                FormTitle = "تقرير حجز عقار بدون مالك - المستخدم " & DataModule.LoginUserNo & DdafaaDate & strAqarNam & MlkIdS & " ."
                AqarBooked = True
            End If
            SanadId = ""
            StrDtTy = "إستلام " & DpoId & "  / " & SngleAqarTxt
            SanadDisc = "إستلام " & DpoId & " " & SngleAqarTxt
            ' The shared fields are assigned before ShowControl, so they already hold the new
            ' values when it runs. ControlNam is set only after it returns.
            ShowControl(New Mstagreen())
            ControlNam = "ReBK"

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

#End Region

#Region "Select Customer"

    Private Sub AqarTypCb_SelectionChangeCommitted(ByVal e As Object, ByVal n As EventArgs) Handles AqarTypCb.SelectionChangeCommitted
        Try
            ' Each known combo text maps to a fixed description. Text outside this list leaves
            ' AqarIdTx at its previous value, and the placeholder clears it.
            If AqarTypCb.Text = "إختر نوع الحساب" Then
                AqarIdTx = ""
            ElseIf AqarTypCb.Text = "فيلا مصرية" Then
                AqarIdTx = "إشتراك في فيلا مصرية وفرعيها "
            ElseIf AqarTypCb.Text = "فيلا أجنبية" Then
                AqarIdTx = "إشتراك في فيلا أجنبية وفرعيها "
            ElseIf AqarTypCb.Text = "عمارة" Then
                AqarIdTx = "إشتراك في عمارة وشققها "
            ElseIf AqarTypCb.Text = "الكفيل" Then
                AqarIdTx = "إشتراك في الكفيل وفرعيه "
            ElseIf AqarTypCb.Text = "شقة" Then
                AqarIdTx = "إشتراك في شقة سكنية "
            ElseIf AqarTypCb.Text = "شقق الكفيل" Then
                AqarIdTx = "إشتراك في شقق بعمارة الكفيل "
            ElseIf AqarTypCb.Text = "دور بالفيلا" Then
                AqarIdTx = "إشتراك في دور بالفيلا "
            ElseIf AqarTypCb.Text = "دور بالعمارة" Then
                AqarIdTx = "إشتراك في دور بعمارة "
            ElseIf AqarTypCb.Text = "غرف" Then
                AqarIdTx = "إشتراك في غرف "
            ElseIf AqarTypCb.Text = "إراضي بموقع" Then
                AqarIdTx = "إشتراك في إراضي "
            ElseIf AqarTypCb.Text = "منزل" Then
                AqarIdTx = "إشتراك في منزل "
            ElseIf AqarTypCb.Text = "عمارات السكن" Then
                AqarIdTx = "إشتراك في عمارات السكن "
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal e As Object, ByVal n As EventArgs) Handles Button2.Click
        Try
            ' The browse query lists only customers whose ByAdmin equals the logged-in user. The
            ' dialog result is read from CustBros afterwards.
            ShowBrowse("Select * From Customers Where ByAdmin = " & DataModule.LoginUserNo, "ShowAll", "اختر صاحب الحساب من قاموس الزبائن...")

            ' A result other than OK or Cancel leaves CodMalak and the owner text box unchanged.
            If CustBros.DialogResult = DialogResult.OK Then
                CodMalak = SelectedCustId
                MalkIDTx.Text = CustBros.BrosNam.Text
            ElseIf CustBros.DialogResult = DialogResult.Cancel Then
                CodMalak = -1
                MalkIDTx.Text = ""

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub
#End Region

#Region "ToolStripMenu Events"

    Private Sub MnThsel_Load(ByVal e As Object, ByVal n As EventArgs) Handles MyBase.Load
        ' With On Error Resume Next, a failing line is skipped and the remaining resets still run.
        On Error Resume Next
        CodMalak = 0
        strAqarNam = ""
        AqarIdTx = ""
        AqarTypCb.Text = "إختر نوع الحساب"
        ControlNam = ""
        Me.TablAqar.Enabled = True
        Me.BCMStrip.Renderer = New System.Windows.Forms.ToolStripProfessionalRenderer(New ControlDarkCls())
        Me.MAWCStrip.Renderer = New System.Windows.Forms.ToolStripProfessionalRenderer(New ControlDarkCls())
        ' The stored ini date is used when it exists; otherwise the default is January 1 of the
        ' current year.
        KashfHMn.Value = AppIni.GetString("Dates", "DafaaMny", New DateTime(Today.Year, 1, 1))
        DfatMn.Value = New DateTime(Today.Year, 1, 1)
    End Sub

    Private Sub RB_AqwdMlgah_Click(ByVal e As Object, ByVal n As EventArgs) Handles RB_AqwdMlgah.Click
        Try
            SanadId = ""
            FormTitle = "تقرير العقود الملغاة - المستخدم " & DataModule.LoginUserNo
            AqarBooked = True
            StrDtTy = "Øªsm"
            ShowControl(New Mstagreen())
            ControlNam = "RebkAqar"

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Disables the tab panel. Only Load turns it back on.
    ''' </summary>
    Private Sub ResetThselPanel(ByVal e As Object, ByVal n As EventArgs) Handles itemCancl.Click, ToolStripMenuItem4.Click
        RB_KH_Malak.Focus()
        Me.TablAqar.Enabled = False
    End Sub

    Private Sub Button3_Click(ByVal e As Object, ByVal n As EventArgs) Handles Button3.Click
        Try
            StrDtTy = "ghst"
            SanadDisc = "ghst"
            SanadId = ""
            FormTitle = "تقرير الأقساط المستحقة"
            ShowControl(New EsharDisc())
            ControlNam = "ghst" & "Aqar"

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    Private Sub RB_PrentDofat_Click(ByVal e As Object, ByVal n As EventArgs) Handles RB_PrentDofat.Click
        Try
            ' The report is built only when ControlNam equals "Rent_Aqar". In every other case the
            ' handler just beeps.
            If ControlNam = "Rent_Aqar" Then
                FrmRepV.ComTA.SelectCommand.CommandText = "Select * From DofatTahsel Where DofaaDate Between '" & Now.ToString(DateFmt) & "' And '" & ToHijri(Now, DateFmt) & "' And SanadDisc = '" & SqlLiteralText(SanadDisc) & "' And MlkId = '" & SqlLiteralText(ThabtOrMstagerId) & "' And AqarTyp = '" & SqlLiteralText(AqarTypText) & "' And ByAdmin = " & DataModule.LoginUserNo
                ShowReport("WelcPleas", 0, "00", "RepDofatTahsel", FormTitle, FrmRepV.AqareDS.DofatTahsel, "أهلا وسهلا", True, SanadId, Nothing)
            Else
                Beep()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a quoted SQL string. For example, O'Neil
    ''' becomes O''Neil. Nothing becomes an empty string, so the concatenation at the call site
    ''' still works.
    ''' </summary>
    Private Shared Function SqlLiteralText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function
#End Region

End Class
