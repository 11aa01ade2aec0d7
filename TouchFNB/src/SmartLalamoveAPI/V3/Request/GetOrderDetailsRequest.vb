' Fetches the details of one order by its id. It sends a signed GET request and turns the JSON
' reply into a GetOrderDetail_Response. The constructor fixes the endpoint URL once, and each
' DoRequest appends the id to it. It builds a separate signature path through the override and has
' HttpRequestHelper make the authorized message. The message goes out on the shared client from
' SmartLalamoveAPIV3Manager, and any non-success status throws LalamoveAPIWebException.
Imports System.Net.Http
Imports TouchFNB.SmartLalamoveAPI.V3.Helper
Imports TouchFNB.SmartLalamoveAPI.V3.LalamoveEnum
Imports TouchFNB.SmartLalamoveAPI.V3.POCO
Imports TouchFNB.SmartLalamoveAPI.V3.Response


Namespace SmartLalamoveAPI.V3.Request
    Public Class GetOrderDetailsRequest : Inherits BaseApiRequest
        Private Const REQUEST_URL_PATH As String = "orders"
        ''' <summary>
        ''' Full endpoint URL from the base class, set once in the constructor and shared by every
        ''' call; the order id is appended per call and never stored here.
        ''' </summary>
        Private _requestFullPath As String = String.Empty


        Public Sub New(baseUrl As String, apiKey As String, apiSecret As String, countryUNLocode As CountryUNLocodeEnum)
            MyBase.New(baseUrl, apiKey, apiSecret, countryUNLocode)
            _requestFullPath = GetRequestFullPath(REQUEST_URL_PATH)
        End Sub

        ''' <summary>
        ''' The signed path is rebuilt from the version, "orders" and the same id used in the sent
        ''' URL, so the signature and the address refer to the same order.
        ''' </summary>
        Protected Overrides Function GetRequestUrlPathForSignature(orderId As String) As String
            Return "/" & LalamoveUrl.UrlCombine(_apiVersion, REQUEST_URL_PATH, orderId)
        End Function

        Public Async Function DoRequest(orderId As String) As Task(Of GetOrderDetail_Response)
            Dim finalRequesUrl = LalamoveUrl.UrlCombine(_requestFullPath, orderId)
            Dim httpClient As HttpClient = SmartLalamoveAPIV3Manager.GetHttpClientInstance()

            Dim requestUrlAddrees = New Uri(finalRequesUrl)

            '#2. Put together 1. Http Header with Signature for Authorization
            Dim httpRequestHelper = New HttpRequestHelper()
            Dim requestUrlPathForSignature = GetRequestUrlPathForSignature(orderId)
            ' A GET carries no body, so an empty string is the content passed in for signing.
            Dim httpRequestContent = String.Empty
            Dim apiRequestMessage = httpRequestHelper.GetLalamoveRequestHttpRequestMessage(HttpMethod.Get, requestUrlPathForSignature, _country_UN_Locode,
                                                                                           _apiKey, _apiSecret, httpRequestContent)
            ' Setting the address after the helper builds the message replaces any address the
            ' helper put there with the full URL.
            apiRequestMessage.RequestUri = requestUrlAddrees

            '#3: send API request to API
            Dim responseMessage As HttpResponseMessage = Await httpClient.SendAsync(apiRequestMessage)
            ' Buffering lets the body be read here and still be read again from the response
            ' handed to the exception below.
            Await responseMessage.Content.LoadIntoBufferAsync()
            Dim result = responseMessage.IsSuccessStatusCode
            Dim responseContent = responseMessage.Content.ReadAsStringAsync().Result

            ' A non-2xx status throws with both the request and the response, so callers never
            ' receive a partly filled result.
            If Not result Then
                Throw New LalamoveAPIWebException(apiRequestMessage, responseMessage)
            End If

            Dim getOrderDetailsResposne As GetOrderDetail_Response = Newtonsoft.Json.JsonConvert.DeserializeObject(Of GetOrderDetail_Response)(responseContent)

            Return getOrderDetailsResposne

        End Function
    End Class
End Namespace
