Imports System.Net.Http
Imports Newtonsoft.Json
Imports TouchFNB.SmartLalamoveAPI.V3.Helper

Namespace SmartLalamoveAPI.V3
	Namespace Helper
		Public Class HttpRequestHelper

			''' <summary>
			''' Builds a signed message but never sets RequestUri, so the caller must set it before
			''' sending.
			''' </summary>
			Public Function GetLalamoveRequestHttpRequestMessage(ByVal httpVerb As HttpMethod, ByVal endPoint As String, ByVal country_UN_LOCODE As LalamoveEnum.CountryUNLocodeEnum, ByVal apiKey As String, ByVal apiSecret As String, ByVal jsonbody As String) As HttpRequestMessage
				Dim httpmessage As HttpRequestMessage = New HttpRequestMessage()

				' Set the accept header for the request
				httpmessage.Headers.Accept.Add(New Net.Http.Headers.MediaTypeWithQualityHeaderValue("application/json"))

				' Set Authorization
				Dim authorization As String = GetAuthorizationHeaderValue(httpVerb.ToString(), endPoint, jsonbody, apiKey, apiSecret)
				' endPoint is signed as the path, so it must equal the path actually requested.
				' The signed body must be the same string sent as content.
				httpmessage.Headers.Authorization = New Global.System.Net.Http.Headers.AuthenticationHeaderValue("hmac", authorization)

				httpmessage.Method = httpVerb

				' Set Market
				httpmessage.Headers.Add("Market", country_UN_LOCODE.ToString())

				' Set nonce. It is recommended to use a GUID to avoid duplicates.
				Dim requestId As String = GetNonceValue()

				' Every call makes a new GUID, so rebuilding the message for a retry also gives a
				' new Request-ID.
				httpmessage.Headers.Add("Request-ID", requestId)

				' A blank body is still part of the signature but sends no content. StringContent
				' without a media type sends text/plain; charset=utf-8.
				If Not String.IsNullOrWhiteSpace(jsonbody) Then
					httpmessage.Content = New StringContent(jsonbody)
				End If

				Return httpmessage
			End Function

			''' <summary>
			''' Returns the value string for Authorization header
			''' </summary>
			''' <param name="httpVerb">eg. HttpMessageRequest wrapper</param>
			''' <param name="path">Api end pint</param>
			''' <param name="jsonBody">json body</param>
			''' <param name="apiKey">platform key</param>
			''' <param name="apiSecret">platform secret key</param>
			Private Function GetAuthorizationHeaderValue(ByVal httpVerb As String, ByVal path As String, ByVal jsonBody As String, ByVal apiKey As String, ByVal apiSecret As String) As String
				Dim authHelper As New AuthenticationHelper

				Dim timestamp = authHelper.GetTimeStampInMilliseconds
				' One timestamp feeds both the signature and the header. Reading the clock twice
				' could make them differ.
				Dim signature = authHelper.GetSignature($"{timestamp}", httpVerb, path, jsonBody, apiSecret)
				Return authHelper.GetAuthenticationHeaderString(apiKey, $"{timestamp}", signature)

			End Function

			''' <summary>
			''' Returns a GUID string to use as nonce value
			''' </summary>
			Private Function GetNonceValue() As String
				Return Guid.NewGuid.ToString()
			End Function

		End Class
	End Namespace
End Namespace
