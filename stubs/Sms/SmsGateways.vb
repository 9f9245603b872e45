' Stand-ins for the two SMS routes Module2.SendSms uses: the web gateway (SmsWeb_N) and the GSM
' modem on a serial port (Ry4aJvg2pugX9mqEEe.GsmModem). Neither a gateway account nor a modem can
' be reached here, so each answers as an offline route does: the message is not sent, and the reply
' says so (never the success text "Sms Send Succefuly ").

''' <summary>The SMS web gateway, offline.</summary>
Public Class SmsWeb_N
    Public Function SendSMS(phones As String, message As String) As String
        Return "Gateway not reachable"
    End Function
End Class

Namespace Global.Ry4aJvg2pugX9mqEEe
    ''' <summary>The GSM modem on a serial port, offline.</summary>
    Public NotInheritable Class GsmModem
        Public Shared Function SendSms(port As IO.Ports.SerialPort, phone As String, message As String) As String
            Return "Modem not connected"
        End Function
    End Class
End Namespace
