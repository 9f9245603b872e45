' A dialog that shows a map page in a browser control and copies latitude and longitude from each
' URL the browser reaches into two text boxes. Button1 opens the typed coordinates as a Google
' Maps place in the default browser. OK closes the dialog with DialogResult.OK so the caller can
' read the boxes.
Imports System.Text

Public Class MapSelct
    Public UrlTx As String = My.Resources.GoogleMapUrl
    Private Sub MapSelct_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' If UrlTx is malformed, the exception is swallowed and the browser stays blank.
            WB.Navigate(New Uri(UrlTx), False)
        Catch ex As UriFormatException

        End Try
    End Sub
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        DialogResult = DialogResult.OK
        Me.Close()
    End Sub
    Private Sub WB_Navigated(sender As Object, e As WebBrowserNavigatedEventArgs) Handles WB.Navigated
        Try
            Dim Result As String = WB.Url.ToString
            ' If no code-6 character exists, IndexOf gives -1, so nothing is removed.
            Result = Result.Remove(0, Result.IndexOf(CStr(Chr(6))) + 1)
            ' If there is no space, Substring throws, and the catch leaves both boxes unchanged.
            Dim YK As Integer = Result.IndexOf(" ")
            Dim TxY As String = Result.Substring(0, YK)
            If TxY.Contains(".") Then
                TxY += ".000000"
                TxY = TxY.Replace(".", "")
            Else
                ' For example, "12" becomes "12000000".
                TxY += "000000"
            End If

            Result = Result.Remove(0, YK + 1)
            Dim XK As Integer = 0
            ' Longitude runs until the first character that is not a digit, dot or minus.
            While XK < Result.Length AndAlso (Char.IsDigit(Result(XK)) OrElse Result(XK) = "."c OrElse Result(XK) = "-"c)
                XK += 1
            End While
            Dim TxX As String = Result.Substring(0, XK)
            If TxX.Contains(".") Then
                TxX += ".000000"
                TxX = TxX.Replace(".", "")
            Else
                TxX += "000000"
            End If
            TxLATITUD.Text = TxY
            TxLONGITUD.Text = TxX
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim NPoint As String = String.Empty
            Dim Result As New StringBuilder
            Result.Append("https://www.google.com/maps/place/")
            If TxLATITUD.Text <> String.Empty And TxLONGITUD.Text <> String.Empty Then
                ' Commas become dots, so "24,7 46,6" becomes "24.7 46.6" in the URL.
                NPoint = (TxLATITUD.Text + " " + TxLONGITUD.Text).Replace(",", ".")
                Result.Append(NPoint)
                System.Diagnostics.Process.Start(Result.ToString)
            Else
                Beep()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
End Class
