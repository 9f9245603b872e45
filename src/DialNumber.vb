Public Class DialNumber
    Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Opens the dialler with the number filled in; a landline also takes its country and city
    ''' codes, a mobile number goes alone.
    ''' </summary>
    Public Shared Sub Dial(number As String, isMobile As Boolean, countryCode As String, cityCode As String)
        Using dialer As New DialNumber
            dialer.Tel2.Text = number
            If Not isMobile Then
                dialer.Tel0.Text = countryCode
                dialer.Tel1.Text = cityCode
            End If
            dialer.ShowDialog()
        End Using
    End Sub

    Private Sub ButDial_Click(sender As Object, e As EventArgs) Handles ButDial.Click
        Try
            ' Only Tel2 is checked; Tel0 and Tel1 may be empty, and surrounding spaces don't count
            ' toward five.
            If Len(Trim(Tel2.Text)) < 5 Then
                ShowMessage("عفواً رقم الهاتف أقل من خمس أرقام !", False, False, Global.ZenmeRix.My.Resources.Resources.ShowIcon, Color.Blue)
                Exit Sub
            End If
            ' Parts join with no separator: "02", "", "12345" gives "rcd tel 0212345".
            ' The modem sits on the serial port that the ComSet/ComNam setting names.
            If ComPort Is Nothing Then ComPort = New IO.Ports.SerialPort(ComName, ToInt(ComBaudRate, 9600))
            If Not ComPort.IsOpen Then ComPort.Open()
            ComPort.Write("rcd tel " & Tel0.Text & Tel1.Text & Tel2.Text & "")
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub DialNumber_Load(sender As Object, e As EventArgs) Handles Me.Load
        ButDial.BackColor = NavBCol
    End Sub

    Private Sub DialNumber_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        Try
            ' KeyPreview lets the form see keys first; boxes are matched by Name, so renaming one
            ' drops its digit filter.
            Select Case Me.ActiveControl.Name
                Case "Tel0", "Tel1", "Tel2"
                    DigitsOnly(e, "HROS")
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try

    End Sub


    Private Sub Delt1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Delt1.LinkClicked
        Tel0.Text = ""
    End Sub

    Private Sub Delt2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Delt2.LinkClicked
        Tel1.Text = ""
    End Sub
End Class
