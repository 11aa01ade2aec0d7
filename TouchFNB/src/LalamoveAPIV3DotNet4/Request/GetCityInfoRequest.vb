' Fetches city information with a signed GET to the cities endpoint and deserializes the JSON
' reply into GetCityInfo_Response. The constructor sets the URL and method once. DoRequest signs
' an empty body using the base class's signature path for cities, then sends it and reads the body
' through ProcessWebResponseAsString.
Imports TouchFNB.SmartLalamoveAPI.V3
Imports TouchFNB.SmartLalamoveAPI.V3.POCO
Imports System.Net
Imports System.IO

Namespace LalamoveAPIV3DotNet4.Request
Public Class GetCityInfoRequest
    Inherits ApiRequestAbstract

    Private Const _requestUrlPath As String = "cities"
    Private _requestFullPath As String = String.Empty

    Private _CountryMarket As LalamoveEnum.CountryUNLocodeEnum

    ''' <summary>
    ''' The parameter _apiVersion has the same name as the inherited field and is only passed on to
    ''' the base constructor.
    ''' </summary>
    Public Sub New(ByVal baseUrl As String, ByVal _apiVersion As String, ByVal apiKey As String, ByVal apiSecret As String, ByVal CountryMarket As LalamoveEnum.CountryUNLocodeEnum)
        MyBase.New(baseUrl, _apiVersion, apiKey, apiSecret)
        'hardcoded
        'format must be "/v3/cities"
        _requestFullPath = GetRequestFullPath(_requestUrlPath)
        _httpMethod = "GET"
        _CountryMarket = CountryMarket
    End Sub


    Public Function DoRequest() As GetCityInfo_Response
        Dim request As WebRequest = WebRequest.Create(_requestFullPath)
        request.Method = _httpMethod
        ' A GET carries no body, so an empty string is signed and nothing is written to the
        ' request stream.
        Dim requestJson As String = String.Empty

        Dim requestUrlPath_ForSignature As String = MyBase.GetRequestUrlPathForSignature(_requestUrlPath)
        Dim reqHeader As New Helper.RequestHeaderHelper(request, _apiKey, _apiSecret, _CountryMarket)
        request = reqHeader.SetRequestHeader(_httpMethod, requestUrlPath_ForSignature, requestJson)

        Dim response As WebResponse = SendRequest(request, requestJson)

        Dim responseJson As String = ProcessWebResponseAsString(response)
        Return Newtonsoft.Json.JsonConvert.DeserializeObject(Of GetCityInfo_Response)(responseJson)
    End Function


End Class
End Namespace
