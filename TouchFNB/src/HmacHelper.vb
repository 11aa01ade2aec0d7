' Computes an HMAC-SHA256 digest of a message, keyed by a secret, with both encoded as ASCII, and
' returns the digest as a hex string.
Imports System.Text
Imports System.Security.Cryptography

Public Class HmacHelper
    Public Function CreateToken(message As String, secret As String) As String
        secret = If(secret, "")
        Dim textEncoder As Object = New System.Text.ASCIIEncoding()
        Dim keyByte As Byte() = textEncoder.GetBytes(secret)
        Dim messageBytes As Byte() = textEncoder.GetBytes(message)

        Using hmac As Object = New HMACSHA256(keyByte)
            Dim hashmessage As Byte() = hmac.ComputeHash(messageBytes)
            ' Each byte becomes two lowercase hex digits, so the 32-byte digest becomes a
            ' 64-character string.
            Return String.Concat(Array.ConvertAll(hashmessage, Function(x) x.ToString("x2")))
        End Using
    End Function
End Class
