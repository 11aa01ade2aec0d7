' Asks for a new quotation by posting a GetQuotation_RequestBody as JSON to the "quotations"
' endpoint and returns the parsed GetQuotation_Response. The endpoint URL is resolved once in the
' constructor and used as is, with no id appended. The override receives a path segment rather
' than an id. The serialized body is passed with the signed path to HttpRequestHelper, so the
' signature covers that content, and any non-success status raises LalamoveAPIWebException.
Imports System.Net.Http
Imports TouchFNB.SmartLalamoveAPI.V3.Helper
Imports TouchFNB.SmartLalamoveAPI.V3.LalamoveEnum
Imports TouchFNB.SmartLalamoveAPI.V3.POCO
Imports TouchFNB.SmartLalamoveAPI.V3.Response


Namespace SmartLalamoveAPI.V3.Request
    Public Class GetQuotationRequest : Inherits BaseApiRequest
        Private Const REQUEST_URL_PATH As String = "quotations"
        Private _requestFullPath As String = String.Empty


        Public Sub New(baseUrl As String, apiKey As String, apiSecret As String, countryUNLocode As CountryUNLocodeEnum)
            MyBase.New(baseUrl, apiKey, apiSecret, countryUNLocode)
            _requestFullPath = GetRequestFullPath(REQUEST_URL_PATH)
        End Sub

        ''' <summary>
        ''' Unlike the detail lookups, the argument here is the path segment itself, so DoRequest
        ''' passes "quotations" and the signed path becomes "/" plus the version and "quotations".
        ''' </summary>
        Protected Overrides Function GetRequestUrlPathForSignature(querypath As String) As String
            Return "/" & LalamoveUrl.UrlCombine(_apiVersion, querypath)
        End Function

        Public Async Function DoRequest(getQuotationRequestParam As GetQuotation_RequestBody) As Task(Of GetQuotation_Response)
            Dim httpClient As HttpClient = SmartLalamoveAPIV3Manager.GetHttpClientInstance()

            Dim requestUrlAddrees = New Uri(_requestFullPath)

            '#2. Put together 1. Http Header with Signature for Authorization
            Dim httpRequestHelper = New HttpRequestHelper()
            Dim requestUrlPathForSignature = GetRequestUrlPathForSignature(REQUEST_URL_PATH)
            ' The body is serialized once and the same string is handed to the helper, so the
            ' signature covers exactly this JSON.
            Dim httpRequestContent As String = JsonSerializationHelper.SerializeJsonObject(getQuotationRequestParam)
            Dim apiRequestMessage = httpRequestHelper.GetLalamoveRequestHttpRequestMessage(HttpMethod.Post, requestUrlPathForSignature, _country_UN_Locode,
                                                                                           _apiKey, _apiSecret, httpRequestContent)
            ' Replaces any address the helper set with the full endpoint URL, while the signature
            ' stays over the short path.
            apiRequestMessage.RequestUri = requestUrlAddrees

            '#3: send API request to API
            Dim responseMessage As HttpResponseMessage = Await httpClient.SendAsync(apiRequestMessage)
            ' Buffering keeps the body readable after this method reads it, for example from the
            ' response passed to the exception.
            Await responseMessage.Content.LoadIntoBufferAsync()
            Dim result = responseMessage.IsSuccessStatusCode
            Dim responseContent As String = Await responseMessage.Content.ReadAsStringAsync()


            ' Failures throw before deserializing, so an error body is never parsed as a
            ' quotation.
            If Not result Then
                Throw New LalamoveAPIWebException(apiRequestMessage, responseMessage)
            End If

            Dim getQuotationResposne As GetQuotation_Response = Newtonsoft.Json.JsonConvert.DeserializeObject(Of GetQuotation_Response)(responseContent)

            Return getQuotationResposne

        End Function
    End Class
End Namespace
