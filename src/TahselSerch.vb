''' <summary>
''' The search dialog of the due instalments (MnThsel's RB_BahsDofat): a date range on the start or
''' the end of the instalment, a property kind, an owner and a tenant. The caller reads the controls
''' after OK.
''' </summary>
Public Class TahselSerch
    Private Sub TahselSerch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The first item stands for every kind; the others are the property registers' tables.
        If AqarTypCb.Items.Count = 0 Then
            AqarTypCb.Items.AddRange(New Object() {ReportQuery.Aq311, "Amaer", "Shaqaqe", "Room", "Mahal", "Mrakez", "Mard", "Vailge", "Estrha", "Mathra", "Arady", "Warsh", "Mostodat"})
            AqarTypCb.SelectedIndex = 0
        End If
    End Sub

    Private Sub AqarTypCb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AqarTypCb.SelectedIndexChanged
        TypTx.Text = AqarTypCb.Text
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        ' Equal dates pass, so a one-day range is allowed.
        If DatCB.Checked And DatMen.Value > DatTo.Value Then
            ShowMessage("بترتيب التورايخ ! " & Chr(10) & "وضح تاريخ البداية يختلف عن تاريخ النهاية.", False, False, My.Resources.Warning, Color.Blue)
            Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Malk_Botn_Click(sender As Object, e As EventArgs) Handles Malk_Botn.Click
        ' A cancelled browse leaves the previous owner in place.
        ShowBrowse("ElemSearch" & WorkYear, "", "BtnSearchMalk")
        If CustBros.DialogResult = DialogResult.OK Then
            MalkIDTx.Text = SelectedCustId
            MalkNamATx.Text = CustBros.BrosNam.Text
        End If
    End Sub

    Private Sub Amel_Botn_Click(sender As Object, e As EventArgs) Handles Amel_Botn.Click
        ShowBrowse("ElemSearch" & WorkYear, "", "BtnSearchAmel")
        If CustBros.DialogResult = DialogResult.OK Then
            AmelIDTx.Text = SelectedCustId
            AmelNamATx.Text = CustBros.BrosNam.Text
        End If
    End Sub
End Class
