' Sends a POST that adds a priority fee to an existing order and returns the parsed reply. The
' constructor resolves the endpoint template against the base URL once. Each DoRequest call then
' puts its order id into both the full URL and the relative signing path, builds the signed
' message through HttpRequestHelper, and sends it on the shared HttpClient. It then either throws
' LalamoveAPIWebException or deserializes the body.
Imports Newtonsoft.Json
Imports TouchFNB.SmartLalamoveAPI.V3.Helper

Namespace SmartLalamoveAPI.V3.Request
    Public Class AddPriorityFeeRequest
        Inherits BaseApiRequest
        Private Const orderId_PARAM As String = "{orderId}"

        ''' <summary>
        ''' Keeps the {orderId} placeholder so one instance can serve many orders; with order id
        ''' 12345, DoRequest turns this into orders/12345/priority-fee.
        ''' </summary>
        Private REQUEST_URL_PATH As String = $"orders/{orderId_PARAM}/priority-fee"
        Private _requestFullPath As String = String.Empty


        Public Sub New(baseUrl As String, apiKey As String, apiSecret As String, countryUNLocode As LalamoveEnum.CountryUNLocodeEnum)
            MyBase.New(baseUrl, apiKey, apiSecret, countryUNLocode)
            ' Runs after MyBase.New so that _baseUrl and _apiVersion are already set; the result
            ' still holds the placeholder until DoRequest replaces it.
            _requestFullPath = Me.GetRequestFullPath(REQUEST_URL_PATH)
        End Sub

        Protected Overrides Function GetRequestUrlPathForSignature(querypath As String) As String
            Return "/" & LalamoveUrl.UrlCombine(_apiVersion, querypath)
        End Function

        Public Async Function DoRequest(orderId As String, addPriorityFee As POCO.AddPriorityFee_RequestBody) As Task(Of POCO.AddPriorityFee_Response)
            Dim httpClient As System.Net.Http.HttpClient = SmartLalamoveAPIV3Manager.GetHttpClientInstance()
            Dim requestFullPath As String = _requestFullPath.Replace(orderId_PARAM, orderId)
            Dim httpRequestUri As Uri = New Uri(requestFullPath)
            Dim helper As New HttpRequestHelper
            Dim requestQuerypath As String = Me.REQUEST_URL_PATH.Replace(orderId_PARAM, orderId)
            Dim pathForSignature As String = Me.GetRequestUrlPathForSignature(requestQuerypath)
            Dim OrderRequestBodyJsonString As String = JsonSerializationHelper.SerializeJsonObject(addPriorityFee)
            Dim httpRequestMsg As System.Net.Http.HttpRequestMessage = helper.GetLalamoveRequestHttpRequestMessage(Net.Http.HttpMethod.Post, pathForSignature, _country_UN_Locode, _apiKey, _apiSecret, OrderRequestBodyJsonString)
            ' Set after the helper builds the message, so the absolute URL with the real order id
            ' is where it is sent, while the signature is built from the relative path.
            httpRequestMsg.RequestUri = httpRequestUri

            Dim httpResponseMsg As Net.Http.HttpResponseMessage = Await httpClient.SendAsync(httpRequestMsg)
            ' Buffering lets the body be read here and read again by the exception built from the
            ' same response.
            Await httpResponseMsg.Content.LoadIntoBufferAsync
            Dim isSuccess = httpResponseMsg.IsSuccessStatusCode
            Dim jsonResponseString As String = Await httpResponseMsg.Content.ReadAsStringAsync

            If Not isSuccess Then

                Throw New LalamoveAPIWebException(httpRequestMsg, httpResponseMsg)

            Else
                Dim responseObj As POCO.AddPriorityFee_Response = JsonConvert.DeserializeObject(Of POCO.AddPriorityFee_Response)(jsonResponseString)
                Return responseObj
            End If
        End Function

    End Class
End Namespace
