''' <summary>
''' The SMS settings: which route sends (ComSet = GSM modem on a serial port, SMSSET = web gateway),
''' the modem's port and speed, and the gateway's account and success reply. Saved to AppIni where
''' Module2 reads them, and into Module2's values at once.
''' </summary>
Public Class APPSMS
    Inherits Form
    ''' <summary>
    ''' The list is drop-down only, so its selection can only be one of the two items added in the
    ''' constructor; a stored value that matches neither leaves nothing selected.
    ''' </summary>
    Friend ServrTypCb As New ComboBox With {.Dock = DockStyle.Top, .DropDownStyle = ComboBoxStyle.DropDownList}
    Friend ComNamTx As New TextBox With {.Dock = DockStyle.Top}
    Friend BaudeRateTx As New TextBox With {.Dock = DockStyle.Top}
    Friend SmsAnyNamTx As New TextBox With {.Dock = DockStyle.Top}
    Friend ResTextTx As New TextBox With {.Dock = DockStyle.Top}
    Friend WithEvents SaveBtn As New Button With {.Dock = DockStyle.Bottom, .Text = "حفظ", .Height = 30}

    Public Sub New()
        Text = "SMS"
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
        RightToLeft = RightToLeft.Yes
        ClientSize = New Size(360, 230)
        ServrTypCb.Items.AddRange(New Object() {"ComSet", "SMSSET"})
        ' Each pair holds an input and its caption. Every row docks to Top, and controls added
        ' later are laid out nearer the top edge, so each caption sits above its box. The rows are
        ' listed bottom-up, which leaves the sending-method selector at the top.
        For Each row As Control() In {New Control() {ResTextTx, New Label With {.Text = "نص الرد الناجح"}}, New Control() {SmsAnyNamTx, New Label With {.Text = "الحساب"}},
                                      New Control() {BaudeRateTx, New Label With {.Text = "السرعة"}}, New Control() {ComNamTx, New Label With {.Text = "المنفذ"}},
                                      New Control() {ServrTypCb, New Label With {.Text = "طريقة الارسال"}}}
            row(1).Dock = DockStyle.Top
            Controls.Add(row(0))
            Controls.Add(row(1))
        Next
        Controls.Add(SaveBtn)
    End Sub

    Private Sub APPSMS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ServrTypCb.SelectedItem = AppIni.GetString("SmsServr", "ServrTyp", "")
        ComNamTx.Text = AppIni.GetString("ComSet", "ComNam", "")
        ' Load reads the same section and key pairs that Save writes. Only the baud rate has a
        ' default ("9600"); the other values come up empty when absent.
        BaudeRateTx.Text = AppIni.GetString("ComSet", "BaudeRate", "9600")
        SmsAnyNamTx.Text = AppIni.GetString("SMSSET", "SmsAnyNam", "")
        ResTextTx.Text = AppIni.GetString("SMSSET", "ResText", "")
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        ' If(..., "") turns "nothing selected" into an empty string before ToString, so saving
        ' with no method chosen stores "" rather than failing. The baud rate is kept as raw text
        ' and is not checked here.
        SmsServerType = If(ServrTypCb.SelectedItem, "").ToString
        ComName = ComNamTx.Text
        ComBaudRate = BaudeRateTx.Text
        SmsAnyTimeAccount = SmsAnyNamTx.Text
        SmsSuccessText = ResTextTx.Text
        AppIni.WriteString("SmsServr", "ServrTyp", SmsServerType)
        AppIni.WriteString("ComSet", "ComNam", ComName)
        AppIni.WriteString("ComSet", "BaudeRate", ComBaudRate)
        AppIni.WriteString("SMSSET", "SmsAnyNam", SmsAnyTimeAccount)
        AppIni.WriteString("SMSSET", "ResText", SmsSuccessText)
        ' OK tells a caller that used ShowDialog that the values were saved. Closing any other way
        ' leaves the stored settings unchanged.
        DialogResult = DialogResult.OK
        Close()
    End Sub
End Class
