' Looks up details of the driver on an order with a signed GET to
' orders/{orderId}/drivers/{driverId}. The constructor stores the URL template, the method and the
' market code. DoRequest fills the two ids into a copy of the template and into the signature path
' and signs an empty body. It then sends the request and deserializes the reply into
' GetDriverDetail_Response.
Imports TouchFNB.SmartLalamoveAPI.V3
Imports TouchFNB.SmartLalamoveAPI.V3.POCO
Imports System.Net
Imports System.IO

Namespace LalamoveAPIV3DotNet4.Request
Public Class GetDriverDetailRequest
    Inherits ApiRequestAbstract

    Private Const _requestUrlPath As String = "orders/{orderId}/drivers/{driverId}"
    Private _requestFullPath As String = String.Empty

    ''' <summary>
    ''' Market code passed to RequestHeaderHelper on each call.
    ''' </summary>
    Private _UN_LocodeEnum As LalamoveEnum.CountryUNLocodeEnum

    Public Sub New(ByVal baseUrl As String, ByVal apiVersion As String, ByVal apiKey As String, ByVal apiSecret As String, ByVal UN_LocodeEnum As LalamoveEnum.CountryUNLocodeEnum)
        MyBase.New(baseUrl, apiVersion, apiKey, apiSecret)
        'hardcoded
        'format must be "/v3/orders/{orderId}/drivers/{driverId}"
        _requestFullPath = GetRequestFullPath(_requestUrlPath)
        _httpMethod = "GET"
        _UN_LocodeEnum = UN_LocodeEnum
    End Sub


    Public Overloads Function DoRequest(ByVal orderId As String, ByVal driverID As String) As GetDriverDetail_Response
        Dim currRequestFullPath As String = _requestFullPath
        ' Replacing on a local copy keeps the placeholders in _requestFullPath for later calls
        ' with other ids.
        currRequestFullPath = currRequestFullPath.Replace("{orderId}", orderId)
        currRequestFullPath = currRequestFullPath.Replace("{driverId}", driverID)
        Dim request As WebRequest = WebRequest.Create(currRequestFullPath)
        request.Method = _httpMethod
        Dim requestJson As String = String.Empty

        Dim requestUrlPath_ForSignature As String = GetRequestUrlPathForSignature_ByOrderIdByDriverId(orderId, driverID)
        Dim reqHeader As New Helper.RequestHeaderHelper(request, _apiKey, _apiSecret, _UN_LocodeEnum)
        request = reqHeader.SetRequestHeader(_httpMethod, requestUrlPath_ForSignature, requestJson)

        Dim response As WebResponse = SendRequest(request, requestJson)

        Dim responseJson As String = ProcessWebResponseAsString(response)
        Return Newtonsoft.Json.JsonConvert.DeserializeObject(Of GetDriverDetail_Response)(responseJson)
    End Function

    ''' <summary>
    ''' The ids are substituted after the template is combined with the API version, and a leading
    ''' slash is prepended, giving for example /v3/orders/12/drivers/7 to match the URL that is
    ''' called.
    ''' </summary>
    Private Function GetRequestUrlPathForSignature_ByOrderIdByDriverId(ByVal orderId As String, ByVal driverID As String) As String
        'hardcoded 
        'format must be "/v3/orders/{orderId}/drivers/{driverId}"
        Dim path As String = LalamoveUrl.UrlCombine(_apiVersion, {_requestUrlPath})

        path = path.Replace("{orderId}", orderId)
        path = path.Replace("{driverId}", driverID)

        Return "/" & path
    End Function
End Class
End Namespace
