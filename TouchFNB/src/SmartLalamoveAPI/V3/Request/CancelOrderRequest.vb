' Cancels one delivery order by sending a signed HTTP DELETE for orders/{orderId} and reporting
' whether it was accepted. The constructor resolves the full URL once through the base class.
' DoRequest then puts the order id into both that stored URL and the relative template, signs with
' the versioned relative path, and sends to the absolute address through the shared HttpClient. A
' status outside the success range ends in LalamoveAPIWebException rather than a False result.
Imports System.Net.Http

Imports TouchFNB.SmartLalamoveAPI.V3.Helper

Namespace SmartLalamoveAPI.V3.Request
    Public Class CancelOrderRequest
        Inherits BaseApiRequest

        ' delete 
        Private Const orderId_PARAM = "{orderId}"
        ''' <summary>
        ''' Template that still holds the placeholder; each call substitutes the id, so an order id
        ''' "A1" gives "orders/A1".
        ''' </summary>
        Private REQUEST_URL_PATH As String = $"orders/{orderId_PARAM}"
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
        ''' <param name="querypath"></param>
        ''' <returns></returns>
        Protected Overrides Function GetRequestUrlPathForSignature(querypath As String) As String
            ' With querypath "orders/A1" this returns "/" followed by UrlCombine of _apiVersion
            ' and "orders/A1", which is the path handed to the helper for signing.
            Return "/" & LalamoveUrl.UrlCombine(_apiVersion,
                                             querypath)
        End Function

        Public Async Function DoRequest(ByVal orderId As String) As Task(Of Boolean)
            Dim client As HttpClient = SmartLalamoveAPIV3Manager.GetHttpClientInstance()

            ' String.Replace treats a Nothing orderId as empty, which leaves the path ending in
            ' "orders/".
            Dim requestFullPath As String = Me._requestFullPath.Replace(orderId_PARAM, orderId)

            Dim url As New Uri(requestFullPath)
            Dim httpRequestHelper As New HttpRequestHelper()

            Dim requestQuerypath = REQUEST_URL_PATH.Replace(orderId_PARAM, orderId)
            Dim encodedUrl As String = GetRequestUrlPathForSignature(requestQuerypath)
            Dim requestBody As String = String.Empty
            ' The DELETE carries an empty body here.
            Dim request As HttpRequestMessage = httpRequestHelper.GetLalamoveRequestHttpRequestMessage(HttpMethod.Delete,
                                                                                                      encodedUrl,
                                                                                                      Me._country_UN_Locode,
                                                                                                      Me._apiKey,
                                                                                                      Me._apiSecret,
                                                                                                      requestBody)
            ' Assigned after the helper returns, so the request goes to the absolute URL while the
            ' helper only saw the relative signing path.
            request.RequestUri = url

            Dim httpResponseMessage = Await client.SendAsync(request)
            ' Buffering lets the content be read here while the response passed to
            ' LalamoveAPIWebException still has its content.
            Await httpResponseMessage.Content.LoadIntoBufferAsync
            Dim success = httpResponseMessage.IsSuccessStatusCode
            Dim body = Await httpResponseMessage.Content.ReadAsStringAsync()

            If success = False Then
                Throw New LalamoveAPIWebException(request, httpResponseMessage)
            End If


            ' Can only be True at this point, because any failure status has already thrown.
            Return success

        End Function


    End Class
End Namespace
