' Fetches one quotation by its id and maps the JSON reply to GetQuotationDetail_Response, using
' the same steps as the order lookup. The constructor resolves the "quotations" endpoint once.
' Each DoRequest then appends the id and signs a path made by the override from the same id. It
' sends the message on the client shared through SmartLalamoveAPIV3Manager and turns any failed
' status into LalamoveAPIWebException.
Imports System.Net.Http
Imports TouchFNB.SmartLalamoveAPI.V3.Helper
Imports TouchFNB.SmartLalamoveAPI.V3.LalamoveEnum
Imports TouchFNB.SmartLalamoveAPI.V3.POCO
Imports TouchFNB.SmartLalamoveAPI.V3.Response


Namespace SmartLalamoveAPI.V3.Request
    Public Class GetQuotationDetailRequest : Inherits BaseApiRequest
        Private Const REQUEST_URL_PATH As String = "quotations"
        ''' <summary>
        ''' Endpoint URL without an id, computed once in the constructor; every call adds its own
        ''' quotation id to it.
        ''' </summary>
        Private _requestFullPath As String = String.Empty


        Public Sub New(baseUrl As String, apiKey As String, apiSecret As String, countryUNLocode As CountryUNLocodeEnum)
            MyBase.New(baseUrl, apiKey, apiSecret, countryUNLocode)
            _requestFullPath = GetRequestFullPath(REQUEST_URL_PATH)
        End Sub

        ''' <summary>
        ''' The version, "quotations" and the id are joined and prefixed with "/" so the signed path
        ''' matches the URL DoRequest sends for that id.
        ''' </summary>
        Protected Overrides Function GetRequestUrlPathForSignature(quotationId As String) As String
            Return "/" & LalamoveUrl.UrlCombine(_apiVersion, REQUEST_URL_PATH, quotationId)
        End Function

        Public Async Function DoRequest(quotationID As String) As Task(Of GetQuotationDetail_Response)
            Dim finalRequesUrl = LalamoveUrl.UrlCombine(_requestFullPath, quotationID)
            Dim httpClient As HttpClient = SmartLalamoveAPIV3Manager.GetHttpClientInstance()

            Dim requestUrlAddrees = New Uri(finalRequesUrl)

            '#2. Put together 1. Http Header with Signature for Authorization
            Dim httpRequestHelper = New HttpRequestHelper()
            Dim requestUrlPathForSignature = GetRequestUrlPathForSignature(quotationID)
            ' No request body for this GET, so the signature is computed over empty content.
            Dim httpRequestContent = String.Empty
            Dim apiRequestMessage = httpRequestHelper.GetLalamoveRequestHttpRequestMessage(HttpMethod.Get, requestUrlPathForSignature, _country_UN_Locode,
                                                                                           _apiKey, _apiSecret, httpRequestContent)
            ' The full URL is assigned only after the signed message exists, so the signature
            ' stays tied to the path while the request goes to the full address.
            apiRequestMessage.RequestUri = requestUrlAddrees

            '#3: send API request to API
            Dim responseMessage As HttpResponseMessage = Await httpClient.SendAsync(apiRequestMessage)
            ' The body is buffered before reading so the response content can still be read by
            ' anything given the response later.
            Await responseMessage.Content.LoadIntoBufferAsync()
            Dim result = responseMessage.IsSuccessStatusCode
            Dim responseContent = responseMessage.Content.ReadAsStringAsync().Result

            ' The body is already read when this check runs, but it is only deserialized on
            ' success; on failure the exception carries the raw messages instead.
            If Not result Then
                Throw New LalamoveAPIWebException(apiRequestMessage, responseMessage)
            End If

            Dim getQuotationDetailsResposne As GetQuotationDetail_Response = Newtonsoft.Json.JsonConvert.DeserializeObject(Of GetQuotationDetail_Response)(responseContent)

            Return getQuotationDetailsResposne

        End Function
    End Class
End Namespace
