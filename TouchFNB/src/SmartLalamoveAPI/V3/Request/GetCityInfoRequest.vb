' Fetches city information for the configured market with a signed GET to the "cities" endpoint
' and deserializes the JSON reply into GetCityInfo_Response. The constructor resolves the full URL
' once. DoRequest signs with the fixed relative path, sends to the absolute address through the
' shared HttpClient, and throws LalamoveAPIWebException on any failure status before any parsing.
Imports TouchFNB.SmartLalamoveAPI.V3.Helper
Imports System.Net.Http
Imports TouchFNB.SmartLalamoveAPI.V3.POCO

Imports Newtonsoft.Json
Imports TouchFNB.SmartLalamoveAPI.V3.Request

Namespace SmartLalamoveAPI.V3.Request
    Public Class GetCityInfoRequest
        Inherits BaseApiRequest

        ''' <summary>
        ''' A constant because the path has no placeholders, so every call uses the same URL and
        ''' signing path.
        ''' </summary>
        Private Const REQUEST_URL_PATH As String = "cities"
        Private _requestFullPath As String = String.Empty

#Region " ctor() "
        Sub New(ByVal baseUrl As String,
                ByVal apiKey As String,
                ByVal apiSecret As String,
                ByVal countryUNLocode As LalamoveEnum.CountryUNLocodeEnum)
            MyBase.New(baseUrl, apiKey, apiSecret, countryUNLocode)
            _requestFullPath = GetRequestFullPath(REQUEST_URL_PATH)
        End Sub
#End Region

        Public Async Function DoRequest() As Task(Of GetCityInfo_Response)
            ' UrlCombine gets only the stored full path here, and its result is typed Object and
            ' converted back with CStr below.
            Dim uri As Object = LalamoveUrl.UrlCombine(Me._requestFullPath)
            Dim client As HttpClient = SmartLalamoveAPIV3Manager.GetHttpClientInstance()

            Dim url As New Uri(CStr(uri))
            Dim httpRequestHelper As New HttpRequestHelper
            ' The signing path comes from the bare "cities" template and is independent of the
            ' absolute URL.
            Dim encodedUrl As String = GetRequestUrlPathForSignature(REQUEST_URL_PATH)
            Dim requestBody As String = String.Empty
            Dim request As HttpRequestMessage = httpRequestHelper.GetLalamoveRequestHttpRequestMessage(HttpMethod.Get,
                                                                                                       encodedUrl,
                                                                                                       Me._country_UN_Locode,
                                                                                                       Me._apiKey,
                                                                                                       Me._apiSecret,
                                                                                                       requestBody)
            ' Assigned after the helper returns, so the request goes to the absolute URL.
            request.RequestUri = url

            Dim httpResponseMessage = Await client.SendAsync(request)
            Await httpResponseMessage.Content.LoadIntoBufferAsync
            Dim success = httpResponseMessage.IsSuccessStatusCode
            ' Read before the status check, so the body is already in hand when a failure throws.
            Dim result = httpResponseMessage.Content.ReadAsStringAsync().Result

            If success = False Then
                Throw New LalamoveAPIWebException(request, httpResponseMessage)
            End If

            ' Runs only on success; a body of JSON null yields Nothing.
            Dim jsondata = JsonConvert.DeserializeObject(Of GetCityInfo_Response)(result)

            Return jsondata

        End Function


    End Class
End Namespace
