Imports System.Text
Imports QRCoder

''' <summary>
''' The invoice QR code of the printed receipts: seller name, VAT number, time stamp, total and VAT
''' as tag-length-value fields (tags 1 to 5), encoded in Base64 and drawn as a PNG through QRCoder.
''' </summary>
Public Class InvSaQR

    Public Function getQRbyt(sellerName As String, vatNo As String, dateTime As String, total As String, vatTotal As String) As Byte()
        Dim fields As New List(Of Byte)
        Dim values As String() = {sellerName, vatNo, dateTime, total, vatTotal}
        For tag As Integer = 1 To values.Length
            Dim value As Byte() = Encoding.UTF8.GetBytes(If(values(tag - 1), ""))
            fields.Add(CByte(tag))
            fields.Add(CByte(value.Length))
            fields.AddRange(value)
        Next
        Using generator As New QRCodeGenerator()
            Using data As QRCodeData = generator.CreateQrCode(Convert.ToBase64String(fields.ToArray()), QRCodeGenerator.ECCLevel.M)
                Return New PngByteQRCode(data).GetGraphic(10)
            End Using
        End Using
    End Function
End Class
