' Hashes a string to a lowercase hex string with SHA-256, MD5 or SHA-1, and builds a checksum by
' chaining the MD5 and SHA-1 helpers. The checksum is MD5(body + SHA1(MD5(key))), with each inner
' hash taken over the previous hex text.
Imports System.Security.Cryptography
Imports System.Text

Public Module RazerCryptoHelper

	Public Function GetSHA256HashData(data As String) As String
		Dim sha256 As SHA256 = System.Security.Cryptography.SHA256.Create()
		Dim bytes As Byte() = sha256.ComputeHash(Encoding.UTF8.GetBytes(data))
		Dim builder As New StringBuilder()
		For i As Integer = 0 To bytes.Length - 1
			' "x2" writes two lowercase hex digits per byte, so byte 10 becomes "0a" and a 32-byte
			' digest gives 64 characters.
			builder.Append(bytes(i).ToString("x2"))
		Next
		Return builder.ToString()
	End Function

	Public Function GetMD5HashData(data As String) As String
		Dim md5Hash As MD5 = MD5.Create()
		' ASCII encoding turns any non-ASCII character into '?', unlike the UTF-8 used by the
		' other two hashes.
		Dim bMD5In As Byte() = Encoding.ASCII.GetBytes(data)

		Dim bMD5Out As Byte() = md5Hash.ComputeHash(bMD5In)
		Dim sbMD5Out As New StringBuilder()
		For i As Integer = 0 To bMD5Out.Length - 1
			sbMD5Out.Append(bMD5Out(i).ToString("x2"))
		Next
		Return sbMD5Out.ToString()
	End Function

	Public Function GetSHA1HashData(data As String) As String
		Dim sha1 As SHA1 = New SHA1CryptoServiceProvider()
		Dim bytes As Byte() = sha1.ComputeHash(Encoding.UTF8.GetBytes(data))
		Dim builder As New StringBuilder()
		For i As Integer = 0 To bytes.Length - 1
			builder.Append(bytes(i).ToString("x2"))
		Next
		Return builder.ToString()
	End Function

	Public Function GetCheckSum(bodyJson As String, verifyKey As String)
		Dim keyMd5Hex As String = GetMD5HashData(verifyKey)
		' MD5 of the key gives 32 hex characters, and SHA-1 of that text gives 40 hex characters
		' appended to the body.
		Dim md5Input As String = bodyJson + GetSHA1HashData(keyMd5Hex)
		Return GetMD5HashData(md5Input)
	End Function

End Module
