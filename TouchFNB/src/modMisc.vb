''' <summary>
''' Helpers that slice, join, search and strip byte arrays, and convert between bytes and hex text,
''' packed decimal (BCD), bit strings and characters, plus SHA-1 hashing, query-string parameter
''' lookup, padding and bitmap loading. Searching and removal work on the hex text made by
''' HexStrFromByteArray and convert back with ByteArrayFromHexStr, so they rely on each byte being
''' exactly two hex characters. Every function but PadRight uses On Error Resume Next, so a failing
''' statement is skipped rather than raised.
''' </summary>
Module modMisc
    Public Function GetSubArray(ByVal Arr() As Byte, ByVal Start As Integer, ByVal Length As Integer) As Byte()
        On Error Resume Next

        Dim r() As Byte
        Dim I As Integer

        ' A range that runs past the end returns an empty array; for example, a 5-byte array with
        ' Start 2 and Length 3 copies indices 2 to 4.
        If Arr.Length < Start + Length Then Return New Byte() {}

        ReDim r(Length - 1)

        For I = Start To Start + Length - 1
            r(I - Start) = Arr(I)
        Next

        Return r
    End Function
    Public Function ConcatArr(ByVal Arr1() As Byte, ByVal Arr2() As Byte) As Byte()
        On Error Resume Next

        Dim I As Integer

        For I = 0 To UBound(Arr2)
            ' ReDim Preserve allocates a new array on each pass, so the caller's array variable is
            ' left as it was and the result is Arr1 followed by Arr2.
            ReDim Preserve Arr1(UBound(Arr1) + 1)
            Arr1(UBound(Arr1)) = Arr2(I)
        Next

        Return Arr1
    End Function
    Public Function GetSubArrayIndex(ByVal Arr1() As Byte, ByVal Arr2() As Byte) As Integer
        On Error Resume Next

        Dim Str1 As String
        Dim Str2 As String
        Dim F As Integer

        Str1 = HexStrFromByteArray(Arr1)
        Str2 = HexStrFromByteArray(Arr2)

        ' Each byte is exactly two hex characters, so a match at an even character position
        ' straddles two bytes and is skipped. The first byte-aligned match is used.
        F = InStr(1, Str1, Str2, vbTextCompare)
        Do While F > 0 And F Mod 2 = 0
            F = InStr(F + 1, Str1, Str2, vbTextCompare)
        Loop

        If F = 0 Or F Mod 2 = 0 Then Return -1

        ' This turns a 1-based character position into a 0-based byte index; for example, F = 5
        ' gives (5 - 1) \ 2 = 2.
        Return (F - 1) \ 2

    End Function
    Public Function RemoveSubArray(ByVal Arr1() As Byte, ByVal Arr2() As Byte) As Byte()
        On Error Resume Next

        Dim F As Integer
        Dim Str1 As String
        Dim Str2 As String

        Str1 = HexStrFromByteArray(Arr1)
        Str2 = HexStrFromByteArray(Arr2)

        ' The search restarts from the start after each removal, so bytes that join into a new
        ' occurrence are also removed. The loop stops when no byte-aligned match remains.
        Do While True
            F = InStr(1, Str1, Str2, vbTextCompare)
            Do While F > 0 And F Mod 2 = 0
                F = InStr(F + 1, Str1, Str2, vbTextCompare)
            Loop
            If F Mod 2 = 1 And F > 0 Then
                ' This cuts the match out of the hex text; for example, "AABBCC" minus "BB" gives
                ' F = 3, Left 2 = "AA" and Right 6 - 4 = 2 = "CC", so the result is "AACC".
                Str1 = Left(Str1, F - 1) & Right(Str1, Len(Str1) - (F + Len(Str2) - 1))
            Else
                Exit Do
            End If
        Loop

        Return ByteArrayFromHexStr(Str1)

    End Function
    Public Function ByteArrayFromHexStr(ByVal H As String) As Byte()
        On Error Resume Next

        Dim R() As Byte
        Dim I As Integer

        ' Odd-length text cannot split into byte pairs, so it returns an empty array.
        If Len(H) Mod 2 = 1 Then Return New Byte() {}

        ReDim R(Len(H) / 2 - 1)

        For I = 0 To UBound(R)
            ' The "&H" prefix makes Val read the two characters as hex; for example, "1F" gives
            ' 31.
            R(I) = Val("&H" & Mid(H, 2 * I + 1, 2))
        Next

        Return R
    End Function
    Public Function HexStrFromByteArray(ByVal Arr() As Byte) As String
        On Error Resume Next

        Dim R As String
        Dim I As Integer
        Dim H As String

        R = ""

        For I = 0 To UBound(Arr)
            H = Hex(Arr(I))
            ' Hex drops the leading zero, so 10 becomes "A" and is padded to "0A" to keep two
            ' characters per byte.
            If Len(H) = 1 Then H = "0" & H
            R = R & H
        Next

        Return R
    End Function
    Public Function StrToBCD(ByVal S As String) As Byte()
        On Error Resume Next

        Dim R() As Byte
        Dim I As Integer

        If Not IsNumeric(S) Then Return New Byte() {}

        ' A leading zero makes the digit count even; for example, "123" becomes "0123", which
        ' gives the bytes &H01 and &H23.
        If Len(S) Mod 2 = 1 Then S = "0" & S

        R = New Byte() {}

        For I = 1 To Len(S) Step 2
            ReDim Preserve R(UBound(R) + 1)
            ' The first digit of each pair goes in the high nibble and the second in the low
            ' nibble.
            R(UBound(R)) = Val(Mid(S, I, 1)) * 16 + Val(Mid(S, I + 1, 1))
        Next

        Return R
    End Function
    Public Function BCDToStr(ByVal Arr() As Byte) As String
        On Error Resume Next

        Dim S As String
        Dim I As Integer

        S = ""
        For I = 0 To UBound(Arr)
            ' Str puts a leading space before a positive number, so Trim is needed; each nibble is
            ' printed as a decimal digit, so &H23 gives "23".
            S = S & Trim(Str(Arr(I) \ 16)) & Trim(Str(Arr(I) Mod 16))
        Next

        Return S
    End Function
    Public Function BitToByteArr(ByVal B As String) As Byte()
        On Error Resume Next

        Dim S As String
        Dim I As Integer
        Dim R() As Byte

        S = ""

        ' Each group of four bits maps to one hex digit; a group that matches no case, such as a
        ' short final group, adds nothing.
        For I = 1 To Len(B) Step 4
            Select Case Mid(B, I, 4)
                Case "0000"
                    S = S & "0"
                Case "0001"
                    S = S & "1"
                Case "0010"
                    S = S & "2"
                Case "0011"
                    S = S & "3"
                Case "0100"
                    S = S & "4"
                Case "0101"
                    S = S & "5"
                Case "0110"
                    S = S & "6"
                Case "0111"
                    S = S & "7"
                Case "1000"
                    S = S & "8"
                Case "1001"
                    S = S & "9"
                Case "1010"
                    S = S & "A"
                Case "1011"
                    S = S & "B"
                Case "1100"
                    S = S & "C"
                Case "1101"
                    S = S & "D"
                Case "1110"
                    S = S & "E"
                Case "1111"
                    S = S & "F"
            End Select
        Next
        R = New Byte() {}

        ' Pairs of hex digits become bytes; for example, "10100101" gives "A5" and then &HA5.
        For I = 1 To Len(S) Step 2
            ReDim Preserve R(UBound(R) + 1)
            R(UBound(R)) = Val("&H" & Mid(S, I, 2))
        Next

        Return R
    End Function
    Public Function BitStringFromNibble(ByVal N As Byte) As String
        On Error Resume Next

        ' Only values 0 to 15 have a case; anything larger falls through and returns an empty
        ' string.
        Select Case N
            Case 0
                Return "0000"
            Case 1
                Return "0001"
            Case 2
                Return "0010"
            Case 3
                Return "0011"
            Case 4
                Return "0100"
            Case 5
                Return "0101"
            Case 6
                Return "0110"
            Case 7
                Return "0111"
            Case 8
                Return "1000"
            Case 9
                Return "1001"
            Case 10
                Return "1010"
            Case 11
                Return "1011"
            Case 12
                Return "1100"
            Case 13
                Return "1101"
            Case 14
                Return "1110"
            Case 15
                Return "1111"
        End Select

        Return ""
    End Function
    Public Function BitStringFromByteArray(ByVal Arr() As Byte) As String
        On Error Resume Next

        Dim I As Integer
        Dim S As String

        S = ""
        For I = 0 To UBound(Arr)
            ' The high nibble comes first, so &HA5 gives "10100101", which matches the order
            ' BitToByteArr reads.
            S = S & BitStringFromNibble(Arr(I) \ 16) & BitStringFromNibble(Arr(I) Mod 16)
        Next

        Return S
    End Function
    Public Function StringFromByteArray(ByVal Arr() As Byte) As String
        On Error Resume Next

        Dim S As String
        Dim I As Integer

        S = ""
        For I = 0 To UBound(Arr)
            ' Chr maps each byte value to one character, so the string has one character per byte.
            S = S & Chr(Arr(I))
        Next

        Return S
    End Function
    Public Function GetSHA1(ByVal Arr() As Byte) As String
        On Error Resume Next

        Dim mySHA1Crypto As New System.Security.Cryptography.SHA1CryptoServiceProvider
        Dim myhash(19) As Byte
        Dim Final As String

        myhash = mySHA1Crypto.ComputeHash(Arr)

        ' BitConverter.ToString separates the hex pairs with dashes; removing them leaves 40
        ' uppercase hex characters for the 20-byte hash.
        Final = UCase(System.BitConverter.ToString(myhash).Replace("-", ""))

        Return Final

    End Function
    Public Function GetUrlEncodedParameter(ByVal Str As String, ByVal ParamName As String, Optional ByVal Separator As String = "&") As String

        Dim Params() As String
        Dim I As Integer
        Dim Param() As String
        Dim J As Integer
        Dim ParamValue As String

        On Error Resume Next

        GetUrlEncodedParameter = ""

        ' The text is split on Separator and each part on "=". The first part whose name matches
        ' exactly is returned; if none match, the result is an empty string, and the value is not
        ' URL-decoded.
        Params = Split(Str, Separator)

        For I = 0 To UBound(Params)
            Param = Split(Params(I), "=")
            If Param(0) = ParamName Then
                ParamValue = ""
                ' The pieces after the first "=" are joined again so a value that holds "=" stays
                ' whole; for example, "a=1&b=x=y" with ParamName "b" gives "x=y".
                For J = 1 To UBound(Param)
                    ParamValue = ParamValue & Param(J) & "="
                Next
                If Len(ParamValue) > 0 Then ParamValue = Left(ParamValue, Len(ParamValue) - 1)
                Return ParamValue
            End If
        Next

    End Function
    Public Function PadRight(ByVal S As String, ByVal L As Integer, ByVal P As String) As String
        'make a string right-padded to a certain length
        If Len(S) >= L Then Return S
        ' StrDup repeats only the first character of P.
        Return S & StrDup(L - Len(S), P)

    End Function
    Public Function GetBitmap(ByVal FileName As String) As System.Drawing.Bitmap
        'get bitmap from file
        On Error Resume Next

        Dim b As Byte()
        Dim ms As System.IO.MemoryStream

        ' The whole file is read into memory and decoded from a MemoryStream, so the bitmap does
        ' not keep the file open; if reading fails, the result is Nothing.
        b = System.IO.File.ReadAllBytes(FileName)
        ms = New System.IO.MemoryStream(b)
        Return System.Drawing.Bitmap.FromStream(ms)
    End Function
End Module
