' Asks the delivery API to replace the driver on an order, sending a signed DELETE to
' orders/{orderId}/drivers/{driverId} with a JSON body that carries the change reason. The
' constructor stores the full URL with both placeholders resolved through the base class. Each
' DoRequest call fills in both ids, signs with the relative path, serializes the reason into the
' body, and sends the request through the shared HttpClient. A failure status is raised as
' LalamoveAPIWebException, so a completed call returns True.
Imports System.Net.Http
Imports TouchFNB.SmartLalamoveAPI.V3.Helper

Namespace SmartLalamoveAPI.V3.Request
    Public Class ChangeDriverRequest
        Inherits BaseApiRequest

        Private Const orderId_PARAM = "{orderId}"
        Private Const driverId_PARAM = "{driverId}"
        ''' <summary>
        ''' Both placeholders stay in the template until DoRequest; orderId "A1" and driverId "D9"
        ''' give "orders/A1/drivers/D9".
        ''' </summary>
        Private REQUEST_URL_PATH As String = $"orders/{orderId_PARAM}/drivers/{driverId_PARAM}"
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

        Public Async Function DoRequest(ByVal orderId As String, ByVal driverId As String, ByVal changeReason As LalamoveEnum.ChangeDriverReasonEnum) As Task(Of Boolean)
            Dim client As HttpClient = SmartLalamoveAPIV3Manager.GetHttpClientInstance()

            ' The order id is replaced before the driver id. The two placeholders differ, so the
            ' order only matters if an id itself contains "{driverId}".
            Dim requestFullPath As String = Me._requestFullPath.Replace(orderId_PARAM, orderId).Replace(driverId_PARAM, driverId)

            Dim url As New Uri(requestFullPath)
            Dim httpRequestHelper As New HttpRequestHelper
            Dim relativeurl As String = REQUEST_URL_PATH.Replace(orderId_PARAM, orderId).Replace(driverId_PARAM, driverId)
            ' This class does not override the signing-path method, so the base class version is
            ' used here.
            Dim encodedUrl As String = GetRequestUrlPathForSignature(relativeurl)

            ' The reason enum is wrapped in ChangeDriver_RequestBody and serialized, and the
            ' resulting JSON is both passed to the helper and sent as the body.
            Dim requestBody = JsonSerializationHelper.SerializeJsonObject(New POCO.ChangeDriver_RequestBody(changeReason))

            Dim request As HttpRequestMessage = httpRequestHelper.GetLalamoveRequestHttpRequestMessage(HttpMethod.Delete,
                                                                                                       encodedUrl,
                                                                                                       Me._country_UN_Locode,
                                                                                                       Me._apiKey,
                                                                                                       Me._apiSecret,
                                                                                                       requestBody)
            ' Assigned after the helper returns, so the request goes to the absolute URL while the
            ' helper only saw the relative path.
            request.RequestUri = url

            Dim httpResponseMessage = Await client.SendAsync(request)
            Await httpResponseMessage.Content.LoadIntoBufferAsync
            Dim success = httpResponseMessage.IsSuccessStatusCode
            Dim body = Await httpResponseMessage.Content.ReadAsStringAsync()

            If success = False Then
                Throw New LalamoveAPIWebException(request, httpResponseMessage)
            End If


            ' Can only be True here, because a failure status throws first.
            Return success

        End Function
    End Class
End Namespace
