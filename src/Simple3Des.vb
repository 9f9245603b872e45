Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Triple DES over text, as Module2.Encrypt/Decrypt use it: the key text is hashed to the cipher's
''' key and IV, the result is Base64. Decrypting text that is not such a cipher text throws
''' CryptographicException, which Decrypt's callers catch.
''' </summary>
Public Class Simple3Des
    Private ReadOnly Des As New TripleDESCryptoServiceProvider

    Public Sub New(key As String)
        Des.Key = HashOf(key, Des.KeySize \ 8)
        Des.IV = HashOf("", Des.BlockSize \ 8)
    End Sub

    Private Shared Function HashOf(key As String, length As Integer) As Byte()
        Using sha As SHA1 = SHA1.Create()
            Dim hash As Byte() = sha.ComputeHash(Encoding.Unicode.GetBytes(key))
            ReDim Preserve hash(length - 1)
            Return hash
        End Using
    End Function

    Public Function EncryptData(plainText As String) As String
        Dim plain As Byte() = Encoding.Unicode.GetBytes(plainText)
        Using encryptor As ICryptoTransform = Des.CreateEncryptor()
            Return Convert.ToBase64String(encryptor.TransformFinalBlock(plain, 0, plain.Length))
        End Using
    End Function

    Public Function DecryptData(encryptedText As String) As String
        Dim cipher As Byte()
        Try
            cipher = Convert.FromBase64String(encryptedText)
        Catch ex As FormatException
            Throw New CryptographicException(ex.Message)
        End Try
        If cipher.Length = 0 OrElse cipher.Length Mod (Des.BlockSize \ 8) <> 0 Then Throw New CryptographicException("Not a cipher text")
        Using decryptor As ICryptoTransform = Des.CreateDecryptor()
            Return Encoding.Unicode.GetString(decryptor.TransformFinalBlock(cipher, 0, cipher.Length))
        End Using
    End Function
End Class
