' Reads one order with a signed GET to orders/{id} and deserializes the reply into
' GetOrderDetail_Response. Instead of replacing a placeholder, it appends the order id with
' LalamoveUrl.UrlCombine. The id goes both onto the full URL built in the constructor and onto the
' signature path.
Imports TouchFNB.SmartLalamoveAPI.V3
Imports TouchFNB.SmartLalamoveAPI.V3.POCO
Imports System.IO
Imports System.Net

Namespace LalamoveAPIV3DotNet4.Request
Public Class GetOrderDetailsRequest
    Inherits ApiRequestAbstract

    Private Const _requestUrlPath As String = "orders"
    Private _requestFullPath As String = String.Empty

    Private _CountryMarket As LalamoveEnum.CountryUNLocodeEnum

    Public Sub New(ByVal baseUrl As String, ByVal _apiVersion As String, ByVal apiKey As String, ByVal apiSecret As String, ByVal CountryMarket As LalamoveEnum.CountryUNLocodeEnum)
        MyBase.New(baseUrl, _apiVersion, apiKey, apiSecret)
        'hardcoded
        'format must be "/v3/orders"
        _requestFullPath = GetRequestFullPath(_requestUrlPath)
        _httpMethod = "GET"
        _CountryMarket = CountryMarket
    End Sub


    Public Function DoRequest(ByVal orderId As String) As GetOrderDetail_Response

        ' A new string is built on each call, so _requestFullPath stays at the bare orders URL.
        Dim currRequestFullPath As String = LalamoveUrl.UrlCombine(_requestFullPath, {orderId})
        Dim request As WebRequest = WebRequest.Create(currRequestFullPath)
        request.Method = _httpMethod
        Dim requestJson As String = String.Empty

        Dim requestUrlPath_ForSignature As String = GetRequestUrlPathForSignature(orderId)
        Dim reqHeader As New Helper.RequestHeaderHelper(request, _apiKey, _apiSecret, _CountryMarket)
        request = reqHeader.SetRequestHeader(_httpMethod, requestUrlPath_ForSignature, requestJson)

        Dim response As WebResponse = SendRequest(request, requestJson)

        Dim responseJson As String = ProcessWebResponseAsString(response)
        Return Newtonsoft.Json.JsonConvert.DeserializeObject(Of GetOrderDetail_Response)(responseJson)
    End Function

    ''' <summary>
    ''' Combines the version, orders and the id, then adds a leading slash, so order 55 with version
    ''' v3 gives /v3/orders/55, the same path as the called URL.
    ''' </summary>
    Private Function GetRequestUrlPathForSignature(ByVal orderId As String) As String
        'hardcoded 
        'format must be "/v3/orders/{id}"
        Dim path As String = LalamoveUrl.UrlCombine(_apiVersion, {_requestUrlPath, orderId})
        Return "/" & path
    End Function


End Class
End Namespace
