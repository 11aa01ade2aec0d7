' Places an order by posting a PlaceOrder_RequestBody as JSON to the "orders" endpoint and returns
' the parsed PlaceOrder_Response. The setup matches the quotation post: the URL is fixed in the
' constructor, the override turns the "orders" segment into the signed path, and the serialized
' body is signed through HttpRequestHelper. The message is sent on the shared client, and any
' failed status becomes LalamoveAPIWebException.
Imports System.Net.Http
Imports TouchFNB.SmartLalamoveAPI.V3.Helper
Imports TouchFNB.SmartLalamoveAPI.V3.LalamoveEnum
Imports TouchFNB.SmartLalamoveAPI.V3.POCO
Imports TouchFNB.SmartLalamoveAPI.V3.Response


Namespace SmartLalamoveAPI.V3.Request
    Public Class PlaceOrderRequest : Inherits BaseApiRequest
        Private Const REQUEST_URL_PATH As String = "orders"
        Private _requestFullPath As String = String.Empty


        Public Sub New(baseUrl As String, apiKey As String, apiSecret As String, countryUNLocode As CountryUNLocodeEnum)
            MyBase.New(baseUrl, apiKey, apiSecret, countryUNLocode)
            _requestFullPath = GetRequestFullPath(REQUEST_URL_PATH)
        End Sub

        ''' <summary>
        ''' The parameter is a path segment, not an order id; passing "orders" yields "/" followed
        ''' by the version and "orders" for the signature.
        ''' </summary>
        Protected Overrides Function GetRequestUrlPathForSignature(querypath As String) As String
            Return "/" & LalamoveUrl.UrlCombine(_apiVersion, querypath)
        End Function

        Public Async Function DoRequest(placeOrderRequestBody As PlaceOrder_RequestBody) As Task(Of PlaceOrder_Response)
            Dim httpClient As HttpClient = SmartLalamoveAPIV3Manager.GetHttpClientInstance()

            Dim requestUrlAddrees = New Uri(_requestFullPath)

            '#2. Put together 1. Http Header with Signature for Authorization
            Dim httpRequestHelper = New HttpRequestHelper()
            Dim requestUrlPathForSignature = GetRequestUrlPathForSignature(REQUEST_URL_PATH)
            ' This serialized string is what the helper receives with the signed path, so the
            ' signature covers this exact JSON.
            Dim httpRequestContent As String = JsonSerializationHelper.SerializeJsonObject(placeOrderRequestBody)
            Dim apiRequestMessage = httpRequestHelper.GetLalamoveRequestHttpRequestMessage(HttpMethod.Post, requestUrlPathForSignature, _country_UN_Locode,
                                                                                           _apiKey, _apiSecret, httpRequestContent)
            apiRequestMessage.RequestUri = requestUrlAddrees

            '#3: send API request to API
            Dim responseMessage As HttpResponseMessage = Await httpClient.SendAsync(apiRequestMessage)
            ' The content is buffered so it can be read here and read again later from the same
            ' response.
            Await responseMessage.Content.LoadIntoBufferAsync()
            Dim result As Boolean = responseMessage.IsSuccessStatusCode
            Dim responseContent As String = Await responseMessage.Content.ReadAsStringAsync()

            ' A non-success status throws with both messages before any parsing is attempted.
            If Not result Then
                Throw New LalamoveAPIWebException(apiRequestMessage, responseMessage)
            End If

            ' Parsing goes through PlaceOrder_Response.DeserializedJson rather than a direct
            ' JsonConvert call, unlike the other requests.
            Dim placeOrder_Response As PlaceOrder_Response = PlaceOrder_Response.DeserializedJson(responseContent)

            Return placeOrder_Response

        End Function
    End Class
End Namespace
