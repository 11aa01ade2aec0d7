Imports TouchFNB.SmartLalamoveAPI.V3.Helper

Namespace SmartLalamoveAPI.V3
	Namespace Helper
		Public Class AuthenticationHelper

			''' <summary>
			''' Gets time stamp in milliseconds
			''' </summary>
			''' <returns>Time stamp in milliseconds</returns>
			Public Function GetTimeStampInMilliseconds() As ULong
				' The Unix milliseconds value is the same whatever the local time zone, because
				' DateTimeOffset carries the local offset.
				Return New DateTimeOffset(DateTime.Now).ToUnixTimeMilliseconds()
			End Function

			''' <summary>
			''' Gets the signature for Authorization header
			''' </summary>
			''' <returns>Signature</returns>
			Public Function GetSignature(ByVal timestamp As String, ByVal httpVerb As String, ByVal path As String, ByVal jsonBody As String, ByVal apiSecret As String) As String

				'Normally when there is no jsonBody, there will be one empty line after path,
				'. Body will then come after the empty line.
				Dim rawSignature As String = $"{timestamp}{Environment.NewLine}{httpVerb}{Environment.NewLine}{path}{Environment.NewLine}{Environment.NewLine}{jsonBody}"

				Dim secret As String = apiSecret
				Dim tokenProvider As New HmacHelper
				' The HMAC covers the timestamp, verb, path, a blank line and the body, joined
				' with Environment.NewLine (CRLF on Windows). The server must rebuild the same
				' text, so any change to order or line breaks breaks the match.
				Return tokenProvider.CreateToken(rawSignature, secret)

			End Function

			''' <summary>
			''' Puts all authentication elements together
			''' </summary>
			''' <returns>string representation of Authentication Header value</returns>
			Public Function GetAuthenticationHeaderString(ByVal apiKey As String, ByVal timestamp As String, ByVal signature As String) As String
				Dim authHeaderString As String = String.Empty
				Dim format = "{0}:{1}:{2}"

				' The header value is "key:timestamp:signature". The timestamp must be the exact
				' one that was signed.
				authHeaderString = String.Format(format, apiKey, timestamp, signature)

				Return authHeaderString

			End Function

		End Class
	End Namespace
End Namespace
