' Retrieves the details of one driver assigned to an order with a signed GET to
' orders/{orderId}/drivers/{driverId} and deserializes the reply into GetDriverDetail_Response.
' The constructor resolves the full URL once with both placeholders kept. DoRequest fills in both
' ids for the absolute URL, and a private helper fills them into the relative template and
' prefixes the API version to build the signing path. The request goes out through the shared
' HttpClient, and a failure status throws LalamoveAPIWebException before any JSON is parsed.
Imports System.Net.Http
Imports TouchFNB.SmartLalamoveAPI.V3.Helper
Imports TouchFNB.SmartLalamoveAPI.V3.POCO
Imports Newtonsoft.Json

Namespace SmartLalamoveAPI.V3.Request
    Public Class GetDriverDetailsRequest
        Inherits BaseApiRequest

        Private Const ORDERID_PARAM = "{orderId}"
        Private Const DRIVERID_PARAM = "{driverId}"
        ''' <summary>
        ''' Both placeholders are kept until a call supplies ids.
        ''' </summary>
        Private REQUEST_URL_PATH As String = $"orders/{ORDERID_PARAM}/drivers/{DRIVERID_PARAM}"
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

        ''' <summary>
        ''' <see cref="MyBase.GetRequestUrlPathForSignature(String)"/>
        ''' </summary>
        ''' <param name="orderId"></param>
        ''' <param name="driverId"></param>
        ''' <returns></returns>
        Private Function GetDriverRequestUrlPathForSignature(ByVal orderId As String, ByVal driverId As String) As String
            ' orderId "A1" and driverId "D9" give "orders/A1/drivers/D9". A Nothing id is replaced
            ' with an empty string, so that segment stays empty.
            Dim querypath As String = REQUEST_URL_PATH.Replace(ORDERID_PARAM, orderId).Replace(DRIVERID_PARAM, driverId)
            ' The result is "/" plus UrlCombine of _apiVersion and the filled path, which is what
            ' the request helper signs.
            Return "/" & LalamoveUrl.UrlCombine(_apiVersion,
                                             querypath)
        End Function

        Public Async Function DoRequest(ByVal orderId As String, ByVal driverId As String) As Task(Of GetDriverDetail_Response)

            Dim content As String

            ' Uses the same substitution order as the signing path, so the absolute URL and the
            ' signed path name the same order and driver.
            Dim uri As Object = Me._requestFullPath.Replace(ORDERID_PARAM, orderId).Replace(DRIVERID_PARAM, driverId)
            Dim client As HttpClient = SmartLalamoveAPIV3Manager.GetHttpClientInstance()

            Dim url As New Uri(CStr(uri))
            Dim httpRequestHelper As New HttpRequestHelper
            Dim encodedUrl As String = GetDriverRequestUrlPathForSignature(orderId, driverId)
            ' A GET carries no body, so an empty string is passed to the helper.
            Dim requestBody As String = String.Empty

            Dim request As HttpRequestMessage = httpRequestHelper.GetLalamoveRequestHttpRequestMessage(HttpMethod.Get,
                                                                                                       encodedUrl,
                                                                                                       Me._country_UN_Locode,
                                                                                                       Me._apiKey,
                                                                                                       Me._apiSecret,
                                                                                                       requestBody)
            ' Assigned after the helper returns, so the request goes to the absolute URL built
            ' above.
            request.RequestUri = url

            Dim httpResponseMessage = Await client.SendAsync(request)
            ' Buffering keeps the content readable for the read below and for the response passed
            ' to the exception.
            Await httpResponseMessage.Content.LoadIntoBufferAsync
            Dim success = httpResponseMessage.IsSuccessStatusCode
            content = httpResponseMessage.Content.ReadAsStringAsync().Result

            If success = False Then
                Throw New LalamoveAPIWebException(request, httpResponseMessage)
            End If

            ' Runs only on success, mapping the JSON reply onto GetDriverDetail_Response with
            ' Newtonsoft defaults.
            Dim result = JsonConvert.DeserializeObject(Of GetDriverDetail_Response)(content)
            Return result
        End Function

    End Class
End Namespace
