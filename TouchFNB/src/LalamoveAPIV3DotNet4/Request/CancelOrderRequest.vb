' Cancels an order by sending DELETE to orders/{id}. The constructor fixes the full URL template
' and the method. DoRequest puts the order id into both the called URL and the signature path and
' signs an empty body through RequestHeaderHelper. It then records the request and response on the
' container from GetInstance and reports success only on HTTP 204.
Imports TouchFNB.SmartLalamoveAPI.V3
Imports TouchFNB.SmartLalamoveAPI.V3.POCO
Imports System.Net

Namespace LalamoveAPIV3DotNet4.Request
Public Class CancelOrderRequest
    Inherits ApiRequestAbstract

    Private Const _requestUrlPath As String = "orders/{id}"
    Private _requestFullPath As String = String.Empty

    Private _CountryMarket As LalamoveEnum.CountryUNLocodeEnum

    Public Sub New(ByVal baseUrl As String, ByVal apiVersion As String, ByVal apiKey As String, ByVal apiSecret As String, ByVal countryMarket As LalamoveEnum.CountryUNLocodeEnum)
        MyBase.New(baseUrl, apiVersion, apiKey, apiSecret)

        _requestFullPath = GetRequestFullPath(_requestUrlPath)
        _httpMethod = "DELETE"
        _CountryMarket = countryMarket
    End Sub

    ''' <summary>
    '''  Cancel order with driver assigned is not supported. 
    '''  Order can only be cancel when status is  `ASSIGNING_DRIVER`
    ''' </summary>
    ''' <param name="orderId"></param>
    ''' <returns></returns>
    Public Overloads Function DoRequest(ByVal orderId As String) As Boolean
        ' The template is copied on each call, so _requestFullPath keeps its {id} placeholder and
        ' one instance can cancel several orders.
        Dim requestFullPath_ByOrderId As String = _requestFullPath
        requestFullPath_ByOrderId = requestFullPath_ByOrderId.Replace("{id}", orderId)

        Dim request As WebRequest = WebRequest.Create(requestFullPath_ByOrderId)
        request.Method = _httpMethod
        Dim requestJson As String = String.Empty

        ' The signed path and the called URL both receive the same order id; if they differed, the
        ' headers would describe a different path from the one requested.
        Dim requestUrlPath_ForSignature As String = GetRequestUrlPathForSignature_ByOrderId(orderId)
        Dim reqHeader As New Helper.RequestHeaderHelper(request, _apiKey, _apiSecret, _CountryMarket)
        request = reqHeader.SetRequestHeader(_httpMethod, requestUrlPath_ForSignature, requestJson)

        Dim container As LalamoveAPIV3Net4_RequestContainer = LalamoveAPIV3Net4_RequestContainer.GetInstance()
        container.WebRequest = request
        container.RequestJson = requestJson

        Dim response As WebResponse = SendRequest(request, requestJson)
        container.WebResponse = response
        ' No body is read from a cancel reply, so ResponseJson is set empty here.
        container.ResponseJson = String.Empty

        Dim httpResponse As HttpWebResponse = CType(response, HttpWebResponse)
        ' Only 204 No Content counts as cancelled; any other status that reaches this point
        ' returns False.
        If httpResponse.StatusCode = HttpStatusCode.NoContent Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Function GetRequestUrlPathForSignature_ByOrderId(ByVal orderId As String) As String
        'hardcoded 
        'format must be "/v3/orders/{id}"
        Dim path As String = LalamoveUrl.UrlCombine(_apiVersion, {_requestUrlPath})

        path = path.Replace("{id}", orderId)
        Return "/" & path
    End Function

End Class
End Namespace
