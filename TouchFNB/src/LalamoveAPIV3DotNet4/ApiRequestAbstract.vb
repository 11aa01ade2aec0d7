Imports System.IO
Imports System.Net
Imports Newtonsoft.Json
Imports TouchFNB.SmartLalamoveAPI.V3
Imports TouchFNB.SmartLalamoveAPI.V3.POCO

Namespace LalamoveAPIV3DotNet4.Request
    ''' <summary>
    ''' Base of the WebRequest (.NET 4) v3 requests: the URL under baseUrl/apiVersion, the signed
    ''' path, and the send and read of one call.
    ''' </summary>
    Public MustInherit Class ApiRequestAbstract
        Protected _baseUrl As String
        Protected _apiVersion As String
        Protected _apiKey As String
        Protected _apiSecret As String
        ''' <summary>
        ''' Left as GET unless a derived request sets it.
        ''' </summary>
        Protected _httpMethod As String = "GET"

        Public Sub New(baseUrl As String, apiVersion As String, apiKey As String, apiSecret As String)
            _baseUrl = baseUrl
            ' An empty or Nothing version falls back to "v3".
            _apiVersion = If(String.IsNullOrEmpty(apiVersion), "v3", apiVersion)
            _apiKey = apiKey
            _apiSecret = apiSecret
        End Sub

        Protected Function GetRequestFullPath(requestUrlPath As String) As String
            ' The URL actually called includes the base URL, while the signed path does not.
            Return LalamoveUrl.UrlCombine(_baseUrl, _apiVersion, requestUrlPath)
        End Function

        ''' <summary>
        ''' The signed path is the version and request path under a leading "/", without the base
        ''' URL. It is overridable so a request can sign a different path.
        ''' </summary>
        Protected Overridable Function GetRequestUrlPathForSignature(requestUrlPath As String) As String
            Return "/" & LalamoveUrl.UrlCombine(_apiVersion, requestUrlPath)
        End Function

        ''' <summary>Sends the request; a refused call throws its WebException.</summary>
        Protected Function SendRequest(request As WebRequest, requestJson As String) As WebResponse
            ' One shared container is overwritten on every call. The request and its JSON are
            ' stored before GetResponse, so they can still be logged when it throws. WebResponse
            ' then keeps the previous call's value.
            Dim container = LalamoveAPIV3Net4_RequestContainer.GetInstance()
            container.WebRequest = request
            container.RequestJson = requestJson
            container.WebResponse = request.GetResponse()
            Return container.WebResponse
        End Function

        Protected Function ProcessWebResponseAsString(response As WebResponse) As String
            Return New WebResponseHelper().ProcessWebResponse(response)
        End Function
    End Class
End Namespace

Namespace LalamoveAPIV3DotNet4.Helper
    ''' <summary>Puts the signature, market and request id on a v3 request.</summary>
    Public Class RequestHeaderHelper
        Private ReadOnly _request As WebRequest
        Private ReadOnly _apiKey, _apiSecret As String
        ''' <summary>
        ''' Its name is sent as the Market header.
        ''' </summary>
        Private ReadOnly _market As SmartLalamoveAPI.V3.LalamoveEnum.CountryUNLocodeEnum

        Public Sub New(request As WebRequest, apiKey As String, apiSecret As String, market As SmartLalamoveAPI.V3.LalamoveEnum.CountryUNLocodeEnum)
            _request = request
            _apiKey = apiKey
            _apiSecret = apiSecret
            _market = market
        End Sub

        Public Function SetRequestHeader(httpMethod As String, urlPathForSignature As String, requestJson As String) As WebRequest
            Dim auth As New SmartLalamoveAPI.V3.Helper.AuthenticationHelper
            ' The same timestamp goes into both the signature and the Authorization header, so
            ' they must come from one value.
            Dim time = auth.GetTimeStampInMilliseconds().ToString()
            Dim signature = auth.GetSignature(time, httpMethod, urlPathForSignature, requestJson, _apiSecret)
            ' The header is "hmac " followed by the key, time and signature as the helper joins
            ' them.
            _request.Headers("Authorization") = "hmac " & auth.GetAuthenticationHeaderString(_apiKey, time, signature)
            _request.Headers("Market") = _market.ToString()
            ' A new Request-ID on every call.
            _request.Headers("Request-ID") = Guid.NewGuid().ToString()
            ' The JSON content type is set for every method, GET included.
            _request.ContentType = "application/json"
            Return _request
        End Function
    End Class
End Namespace

Namespace LalamoveAPIV3DotNet4
    ''' <summary>The last call made, kept for the log.</summary>
    Public Class LalamoveAPIV3Net4_RequestContainer
        ''' <summary>
        ''' Created on first use and shared by all v3 requests.
        ''' </summary>
        Private Shared _instance As LalamoveAPIV3Net4_RequestContainer

        Public Shared Function GetInstance() As LalamoveAPIV3Net4_RequestContainer
            If _instance Is Nothing Then _instance = New LalamoveAPIV3Net4_RequestContainer
            Return _instance
        End Function

        Public Property WebRequest As WebRequest
        Public Property RequestJson As String
        Public Property WebResponse As WebResponse
        ''' <summary>
        ''' SendRequest does not set this.
        ''' </summary>
        Public Property ResponseJson As String
    End Class

    Public Module HandleGenericWebException
        Public Function ReadResponseContent(response As WebResponse) As String
            ' Passes the call on to LalamoveWebExceptionHandling.
            Return LalamoveWebExceptionHandling.ReadResponseContent(response)
        End Function

        Public Function DeserializedErrorResponse(responseContent As String) As LalamoveAPIErrorResponse
            ' Parses an error body into LalamoveAPIErrorResponse; a body that is not JSON throws.
            Return JsonConvert.DeserializeObject(Of LalamoveAPIErrorResponse)(responseContent)
        End Function
    End Module
End Namespace
