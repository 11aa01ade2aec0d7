' Reads a stored quotation with a signed GET to quotations/{id} and deserializes the reply into
' GetQuotationDetail_Response. The id is appended to the full URL with LalamoveUrl.UrlCombine.
' This class overrides the base signature-path method so the id also appears in the signed path.
Imports Newtonsoft.Json
Imports TouchFNB.SmartLalamoveAPI.V3
Imports TouchFNB.SmartLalamoveAPI.V3.POCO
Imports System.Net
Imports System.IO

Namespace LalamoveAPIV3DotNet4.Request
Public Class GetQuotationDetailRequest
    Inherits ApiRequestAbstract

    Private Const _requestUrlPath As String = "quotations"
    Private _requestFullPath As String = String.Empty

    Private _CountryMarket As LalamoveEnum.CountryUNLocodeEnum

    Public Sub New(ByVal baseUrl As String, ByVal apiVersion As String, ByVal apiKey As String, ByVal apiSecret As String, ByVal UN_LocodeEnum As LalamoveEnum.CountryUNLocodeEnum)
        MyBase.New(baseUrl, apiVersion, apiKey, apiSecret)
        'hardcoded
        'format must be "/v3/quotations"
        _requestFullPath = GetRequestFullPath(_requestUrlPath)
        _httpMethod = "GET"
        _CountryMarket = UN_LocodeEnum
    End Sub

    Public Overloads Function DoRequest(ByVal quotationID As String) As GetQuotationDetail_Response
        ' The quotation id is appended on a fresh string, which leaves the stored quotations URL
        ' unchanged for the next call.
        Dim currRequestFullPath As String = LalamoveUrl.UrlCombine(_requestFullPath, {quotationID})
        Dim request As WebRequest = WebRequest.Create(currRequestFullPath)
        request.Method = _httpMethod
        Dim jSerializerSetting As Newtonsoft.Json.JsonSerializerSettings = POST_JsonSerializerSettings.GetInstace()

        ' A GET sends no body, so an empty string goes to the header helper.
        Dim requestJson As String = String.Empty

        Dim reqHeader As New Helper.RequestHeaderHelper(request, _apiKey, _apiSecret, _CountryMarket)
        Dim requestUrlPath_ForSignature As String = GetRequestUrlPathForSignature(quotationID)
        request = reqHeader.SetRequestHeader(_httpMethod, requestUrlPath_ForSignature, requestJson)

        Dim response As WebResponse = SendRequest(request, requestJson)
        Dim responseJson As String = ProcessWebResponseAsString(response)
        Return Newtonsoft.Json.JsonConvert.DeserializeObject(Of GetQuotationDetail_Response)(responseJson)
    End Function

    ''' <summary>
    ''' Overrides the base version so the signed path includes the quotation id; with version v3 and
    ''' id Q1 the result is /v3/quotations/Q1, matching the URL that is requested.
    ''' </summary>
    Protected Overrides Function GetRequestUrlPathForSignature(ByVal quotationID As String) As String
        'hardcoded 
        'format must be "/v3/quotations/{id}"
        Dim path As String = LalamoveUrl.UrlCombine(_apiVersion, {_requestUrlPath, quotationID})
        Return "/" & path
    End Function
End Class
End Namespace
