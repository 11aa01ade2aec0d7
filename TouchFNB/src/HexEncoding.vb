''' <summary>Turns hex text such as "02 1A 03" into bytes; characters that are not hex digits are skipped.</summary>
Public Class HexEncoding
    ''' <summary>discarded returns the number of characters that were not hex digits.</summary>
    Public Shared Function GetBytes(hexString As String, ByRef discarded As Integer) As Byte()
        Dim digits As New System.Text.StringBuilder()
        discarded = 0
        For Each c As Char In hexString
            If Uri.IsHexDigit(c) Then digits.Append(c) Else discarded += 1
        Next
        ' An odd last digit is dropped.
        If digits.Length Mod 2 = 1 Then
            digits.Length -= 1
            discarded += 1
        End If
        Dim bytes(digits.Length \ 2 - 1) As Byte
        For i As Integer = 0 To bytes.Length - 1
            bytes(i) = Convert.ToByte(digits.ToString(i * 2, 2), 16)
        Next
        Return bytes
    End Function
End Class
