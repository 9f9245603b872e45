' Manages the form's contract controls and how many rows it loads. SetAkdState sets the captions
' and colours of the contract button and checkbox from the property status and whether a contract
' exists. AqdEgar_Click opens the Akod dialog, then re-queries Tab to choose that state. The TSM
' menu items save a row count before FillShaqaqe reloads the data behind a WaitForm.
Partial Public Class Shaqaqe
    Inherits System.Windows.Forms.Form

    Private ReadOnly Qry As New ClssQyery
    ' Type code of this kind of property, as MnSerch names it (Case "2914" opens ShaqaqeDGV).
    Private Const TypTabNo As Integer = 2914

    ''' <summary>
    ''' Only the three listed status texts assign BnText and RaqmText; any other text leaves both
    ''' Nothing when they are written to the controls. When IsAkd is True, the checkbox turns green
    ''' with the contract caption, which RaqmTx repeats; otherwise it turns red with the invoice
    ''' caption and RaqmTx is cleared.
    ''' </summary>
    Private Sub SetAkdState(IsAkd As Boolean)
        On Error Resume Next
        Dim BnText As String, RaqmText As String

        Select Case AqarStatCB.Text
            Case "سكني"
                If IsAkd Then
                    BnText = "عقد سكن"
                    RaqmText = "رقم العقد"
                Else
                    BnText = "بدء عقد السكن"
                    RaqmText = "رقم الفاتورة"
                End If
            Case "تجاري"
                If IsAkd Then
                    BnText = "عقد تجاري"
                    RaqmText = "رقم العقد"
                Else
                    BnText = "بدء عقد تجاري"
                    RaqmText = "رقم الفاتورة"
                End If
            Case "استثمار"
                If IsAkd Then
                    BnText = "عقد استثمار"
                    RaqmText = "رقم العقد"
                Else
                    BnText = "بدء عقد استثمار"
                    RaqmText = "رقم الفاتورة"
                End If
        End Select
        AqdEgar.Text = BnText
        MoagrahCB.Text = RaqmText
        If IsAkd Then
            RaqmTx.Text = "رقم العقد"
            MoagrahCB.BackColor = Color.PaleGreen
        Else
            RaqmTx.Text = ""
            MoagrahCB.BackColor = Color.LightCoral
        End If
    End Sub
    Private Sub AqdEgar_Click(sender As Object, e As EventArgs) Handles AqdEgar.Click
        Try
            ' Each single quote in the contract number is doubled so it fits inside the SQL string
            ' literal, turning 12'A into 12''A.
            Dim FrmEgar As New Akod With {
                .AkodFiltr = " and Akd.AkdNo='" & AkdNoTx.Text.Replace("'", "''") & "'"
            }
            ' With no contract linked, the dialog is preset from this form's property and owner
            ' fields, so a new contract opens already filled in.
            If Not MoagrahCB.Checked Then
                FrmEgar.typidx = CalendarIndex(AqdEgar)
                PresetAkod = True
                FrmEgar.AqarIdAkod = ToInt(AqarIDTx.Text, 0)
                FrmEgar.TypAkod = "0"
                FrmEgar.AqarNoAkod = AqarNoTx.Text
                FrmEgar.AqarNamAkod = AmarNamTx.Text & " - " & AsasCB.Text & " - " & AqarNoTx.Text
                ' Joins the type code, the property ID and an ampersand, so TypAkod "0" with ID 57
                ' gives "057&".
                FrmEgar.AqarIdMultiAkod = FrmEgar.TypAkod & CStr(FrmEgar.AqarIdAkod) & "&"
                FrmEgar.MalkIdAkod = ToInt(MalkIDTx.Text, 0)
                FrmEgar.MalkNoAkod = MalkNoTx.Text
                FrmEgar.MalkNamAkod = MalkNamATx.Text
                FrmEgar.MultiAkod = 1
                FrmEgar.VatTaxAkod = ToDbl(VatTaxTx.Text)
                FrmEgar.PricEgarAkod = ToDbl(EgarPricTx.Text)
            End If
            FrmEgar.ShowDialog()
            FrmEgar.Dispose()
            ' The contract state is read again from Tab after the dialog closes. A row with this
            ' type code and property whose KasemTab is above zero counts as a contract, and the
            ' result fills AkdNoTx.
            Dim Rras As String = Qry.TxtFn("Select AqarIdTab,YearTab from Tab where TypTab=" & CStr(TypTabNo) & " and AqarIdTab=" & CStr(ToInt(AqarIDTx.Text, 0)) & " and KasemTab > 0", False)
            If Trim(Rras).Length > 0 Then
                MoagrahCB.Checked = True
                SetAkdState(True)
                AkdNoTx.Text = Rras
            Else
                MoagrahCB.Checked = False
                SetAkdState(False)
                AkdNoTx.Text = ""
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub AkdNoTx_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles AkdNoTx.LinkClicked
        ' Opens the same contract dialog only when a contract number is shown.
        If Me.AkdNoTx.Text.Length > 0 Then AqdEgar.PerformClick()
    End Sub
    Private Sub SetBntTyp(i As Integer)
        Try
            ' The count is saved under Printing/Shaqaqe before FillShaqaqe runs, so the reload and
            ' the PrintValue label both use the new value.
            AppIni.WriteString("Printing", "Shaqaqe", CStr(ToInt(CStr(i), 0)))
            Using F As New WaitForm(AddressOf FillShaqaqe)
                F.ShowDialog(Me)
            End Using
            ViowRowLbl.Text = PrintValue("Shaqaqe")
            TasgelAqarBindingSource.MoveLast()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    Private Sub TSM1_Click(sender As Object, e As EventArgs) Handles TSM1.Click
        SetBntTyp(1)
    End Sub
    Private Sub TSM5_Click(sender As Object, e As EventArgs) Handles TSM5.Click
        SetBntTyp(5)
    End Sub
    Private Sub TSM10_Click(sender As Object, e As EventArgs) Handles TSM10.Click
        SetBntTyp(10)
    End Sub
    Private Sub TSM25_Click(sender As Object, e As EventArgs) Handles TSM25.Click
        SetBntTyp(25)
    End Sub
    Private Sub TSM50_Click(sender As Object, e As EventArgs) Handles TSM50.Click
        SetBntTyp(50)
    End Sub
    Private Sub TSM100_Click(sender As Object, e As EventArgs) Handles TSM100.Click
        SetBntTyp(100)
    End Sub
    Private Sub TSM500_Click(sender As Object, e As EventArgs) Handles TSM500.Click
        SetBntTyp(500)
    End Sub
    Private Sub TSM1000_Click(sender As Object, e As EventArgs) Handles TSM1000.Click
        SetBntTyp(1000)
    End Sub
    ''' <summary>
    ''' Zero is the count used for the all-rows choice.
    ''' </summary>
    Private Sub TSMAll_Click(sender As Object, e As EventArgs) Handles TSMAll.Click
        SetBntTyp(0)
    End Sub

    Private Sub RB_Mstagry_Click(sender As Object, e As EventArgs) Handles RB_Mstagry.Click
        PrintCustomerBills("CeqarNumTab", "0")
    End Sub

    Private Sub RB_Mosafat_Click(sender As Object, e As EventArgs) Handles RB_Mosafat.Click
        PrintCustomerProperties("0")
    End Sub

    Private Sub AqarStatCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AqarStatCB.SelectedIndexChanged
        ' Changes captions only while BSav is enabled, keeping the current checkbox state but
        ' applying the newly chosen status.
        If BSav.Enabled Then SetAkdState(MoagrahCB.Checked)
    End Sub

End Class
