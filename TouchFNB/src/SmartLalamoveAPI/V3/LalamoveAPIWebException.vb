' Wraps a failed Lalamove HTTP exchange as an exception, keeping the request and response so
' callers can read status, reason phrase and Request-ID afterwards. Both constructors only store
' the two messages; the properties and GetLalamoveErrorPOCO derive everything from them on demand,
' so the response body is read only when the error object is asked for.
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports Newtonsoft.Json
Imports TouchFNB.SmartLalamoveAPI.V3.POCO

Namespace SmartLalamoveAPI.V3
	Public Class LalamoveAPIWebException
		Inherits Exception

		Public Property HttpRequestMessage As HttpRequestMessage
		Public Property HttpResponseMessage As HttpResponseMessage

		Public ReadOnly Property StatusCode As Net.HttpStatusCode
			Get
				If HttpResponseMessage Is Nothing Then
					' With no response, Nothing becomes the enum default, so the status code reads
					' as 0.
					Return Nothing
				End If
				Return HttpResponseMessage.StatusCode
			End Get
		End Property

		Public ReadOnly Property ReasonPhrase As String
			Get
				If HttpResponseMessage Is Nothing Then
					Return Nothing
				End If
				Return HttpResponseMessage.ReasonPhrase
			End Get
		End Property

		Public ReadOnly Property Nonce As String
			Get
				Dim arrValue As String() = Nothing
				HttpRequestMessage.Headers.TryGetValues("Request-ID", arrValue)

				' Multiple Request-ID values would be comma-joined; HttpRequestHelper adds one
				' GUID, so normally that alone is returned.
				Return String.Join(",", arrValue)
			End Get
		End Property

		Public Sub New(ByVal RequestMessage As HttpRequestMessage, ByVal ResponseMessage As HttpResponseMessage)
			MyBase.New()

			HttpRequestMessage = RequestMessage
			HttpResponseMessage = ResponseMessage

		End Sub

		Public Sub New(ByVal message As String, ByVal RequestMessage As HttpRequestMessage, ByVal ResponseMessage As HttpResponseMessage)
			MyBase.New(message)

			HttpRequestMessage = RequestMessage
			HttpResponseMessage = ResponseMessage

		End Sub

		''' <summary>
		''' Get Lalamove Error Poco
		''' </summary>
		''' <returns></returns>
		Function GetLalamoveErrorPOCO() As LalamoveAPIErrorResponse

			'Read the error content
			If HttpResponseMessage Is Nothing Then
				Return Nothing
			End If
			' Blocks on .Result until the body text is read.
			Dim errorString As String = HttpResponseMessage.Content.ReadAsStringAsync().Result
			If (String.IsNullOrEmpty(errorString)) Then
				Return Nothing
			End If

			' Deserialize the error content to POJO
			' Malformed JSON makes this call throw instead of returning Nothing.
			Return JsonConvert.DeserializeObject(Of LalamoveAPIErrorResponse)(errorString)

		End Function

	End Class
End Namespace
