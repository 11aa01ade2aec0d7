' Places an order by POSTing a serialized PlaceOrder_RequestBody to the orders endpoint and
' deserializing the reply into PlaceOrder_Response. The steps run in a fixed order. It serializes
' with the POST settings, builds signed headers from the method, path and body, and writes that
' same body. It then sends the request and reads the reply.
Imports Newtonsoft.Json
Imports TouchFNB.SmartLalamoveAPI.V3
Imports TouchFNB.SmartLalamoveAPI.V3.POCO
Imports System.Net
Imports System.IO

Namespace LalamoveAPIV3DotNet4.Request
Public Class PlaceOrderRequest
    Inherits ApiRequestAbstract

    Private Const _requestUrlPath As String = "orders"
    Private _requestFullPath As String = String.Empty

    Private _CountryMarket As LalamoveEnum.CountryUNLocodeEnum

    Public Sub New(ByVal baseUrl As String, ByVal apiVersion As String, ByVal apiKey As String, ByVal apiSecret As String, ByVal UN_LocodeEnum As LalamoveEnum.CountryUNLocodeEnum)
        MyBase.New(baseUrl, apiVersion, apiKey, apiSecret)
        'hardcoded
        'format must be "/v3/orders"
        _requestFullPath = GetRequestFullPath(_requestUrlPath)
        _httpMethod = "POST"
        _CountryMarket = UN_LocodeEnum
    End Sub

    Public Function DoRequest(ByVal placeOrderBody As PlaceOrder_RequestBody) As PlaceOrder_Response
        Dim request As WebRequest = WebRequest.Create(_requestFullPath)
        request.Method = _httpMethod
        Dim jSerializerSetting As Newtonsoft.Json.JsonSerializerSettings = POST_JsonSerializerSettings.GetInstace()
        ' Null properties are left out of the JSON, and this exact string is both used for the
        ' headers and written as the body.
        Dim requestJson As String = Newtonsoft.Json.JsonConvert.SerializeObject(placeOrderBody, GetType(PlaceOrder_RequestBody), jSerializerSetting)

        Dim reqHeader As New Helper.RequestHeaderHelper(request, _apiKey, _apiSecret, _CountryMarket)
        Dim requestUrlPath_ForSignature As String = GetRequestUrlPathForSignature(_requestUrlPath)
        ' Headers must be set before GetRequestStream, because after that call the WebRequest
        ' refuses header changes.
        request = reqHeader.SetRequestHeader(_httpMethod, requestUrlPath_ForSignature, requestJson)

        Using streamWriter As StreamWriter = New StreamWriter(request.GetRequestStream())
            streamWriter.Write(requestJson)
        End Using

        ' The reply body is read as text through ProcessWebResponseAsString before it is
        ' deserialized.
        Dim response As WebResponse = SendRequest(request, requestJson)
        Dim responseJson As String = ProcessWebResponseAsString(response)
        Return Newtonsoft.Json.JsonConvert.DeserializeObject(Of PlaceOrder_Response)(responseJson)
    End Function

End Class
End Namespace
