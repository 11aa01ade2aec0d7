' Removes the driver assigned to an order by sending DELETE to orders/{orderId}/drivers/{driverId}
' with a JSON reason body. DoRequest fills both ids into the called URL and the signature path and
' serializes the body with the POST settings. It signs the method, path and body through
' RequestHeaderHelper, writes the body and records the exchange on the request container. It
' returns True only for HTTP 204.
Imports TouchFNB.SmartLalamoveAPI.V3
Imports TouchFNB.SmartLalamoveAPI.V3.POCO
Imports System.IO
Imports System.Net

Namespace LalamoveAPIV3DotNet4.Request
Public Class ChangeDriverRequest
    Inherits ApiRequestAbstract

    Private Const _requestUrlPath As String = "orders/{orderId}/drivers/{driverId}"
    Private _requestFullPath As String = String.Empty

    Private _CountryMarket As LalamoveEnum.CountryUNLocodeEnum

    Public Sub New(ByVal baseUrl As String, ByVal apiVersion As String, ByVal apiKey As String, ByVal apiSecret As String, ByVal countryMarket As LalamoveEnum.CountryUNLocodeEnum)
        MyBase.New(baseUrl, apiVersion, apiKey, apiSecret)
        'hardcoded
        'format must be "/v3/orders/{orderId}/drivers/{driverId}"
        _requestFullPath = GetRequestFullPath(_requestUrlPath)
        _httpMethod = "DELETE"
        _CountryMarket = countryMarket
    End Sub


    ''' <summary>
    ''' Cancel Driver Assigned
    ''' 1. The ChangeDriver api only works with statuses ASSIGNED and ON_GOING.
    ''' 2. For CANCEL_NO_DRIVER, CANCEL_WRONG_ADDRESS and others frequently used reasons, if you don't want to use our reason, you can also set ownReason as true with your own reason.
    ''' </summary>
    Public Overloads Function DoRequest(ByVal orderId As String, ByVal driverId As String, ByVal ChangeDriverReasonBody As ChangeDriver_RequestBody) As Boolean
        Dim requestFullPath_ByOrderId As String = _requestFullPath
        ' Both placeholders are replaced on a per-call copy, so the template stays reusable; order
        ' 12 with driver 7 gives .../orders/12/drivers/7.
        requestFullPath_ByOrderId = requestFullPath_ByOrderId.Replace("{orderId}", orderId).Replace("{driverId}", driverId)

        Dim request As WebRequest = WebRequest.Create(requestFullPath_ByOrderId)
        request.Method = _httpMethod
        Dim jSerializerSetting As Newtonsoft.Json.JsonSerializerSettings = POST_JsonSerializerSettings.GetInstace()
        ' The POST settings drop null properties of the reason body, so unset fields never appear
        ' in the JSON that is signed and sent.
        Dim requestJson As String = Newtonsoft.Json.JsonConvert.SerializeObject(ChangeDriverReasonBody, GetType(ChangeDriver_RequestBody), jSerializerSetting)

        Dim requestUrlPath_ForSignature As String = GetRequestUrlPathForSignature_ByOrderId(orderId, driverId)
        Dim reqHeader As New Helper.RequestHeaderHelper(request, _apiKey, _apiSecret, _CountryMarket)
        ' Headers, including those built from requestJson, must be set before the request stream
        ' is opened, because a WebRequest rejects header changes once writing has started.
        request = reqHeader.SetRequestHeader(_httpMethod, requestUrlPath_ForSignature, requestJson)

        Using streamWriter As StreamWriter = New StreamWriter(request.GetRequestStream())
            ' The exact string given to the header helper is written, so the sent body matches
            ' what the headers were built from.
            streamWriter.Write(requestJson)
        End Using

        Dim container As LalamoveAPIV3Net4_RequestContainer = LalamoveAPIV3Net4_RequestContainer.GetInstance()
        container.WebRequest = request
        container.RequestJson = requestJson

        Dim response As WebResponse = SendRequest(request, requestJson)
        container.WebResponse = response
        container.ResponseJson = String.Empty

        Dim httpResponse As HttpWebResponse = CType(response, HttpWebResponse)
        ' A driver change succeeds only on 204 No Content; any other status returns False.
        If httpResponse.StatusCode = HttpStatusCode.NoContent Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Function GetRequestUrlPathForSignature_ByOrderId(ByVal orderId As String, ByVal driverId As String) As String
        'hardcoded 
        'format must be "/v3/orders/{orderId}/drivers/{driverId}"
        Dim path As String = LalamoveUrl.UrlCombine(_apiVersion, {_requestUrlPath})

        path = path.Replace("{orderId}", orderId).Replace("{driverId}", driverId)
        Return "/" & path
    End Function


End Class
End Namespace
