' Requests a price quotation by POSTing a JSON body to the quotations endpoint and deserializing
' the reply into GetQuotation_Response. The constructor fixes the URL and method. DoRequest
' serializes the parameters with the POST settings and signs the method, path and body through
' RequestHeaderHelper. It then writes the body, sends it and reads the reply through
' ProcessWebResponseAsString.
Imports Newtonsoft.Json
Imports TouchFNB.SmartLalamoveAPI.V3
Imports TouchFNB.SmartLalamoveAPI.V3.POCO
Imports System.Net
Imports System.IO

Namespace LalamoveAPIV3DotNet4.Request
Public Class GetQuotationRequest
    Inherits ApiRequestAbstract

    Private Const _requestUrlPath As String = "quotations"
    Private _requestFullPath As String = String.Empty

    Private _CountryMarket As LalamoveEnum.CountryUNLocodeEnum

    Public Sub New(ByVal baseUrl As String, ByVal apiVersion As String, ByVal apiKey As String, ByVal apiSecret As String, ByVal UN_LocodeEnum As LalamoveEnum.CountryUNLocodeEnum)
        MyBase.New(baseUrl, apiVersion, apiKey, apiSecret)
        'hardcoded
        'format must be "/v3/quotations"
        _requestFullPath = GetRequestFullPath(_requestUrlPath)
        _httpMethod = "POST"
        _CountryMarket = UN_LocodeEnum
    End Sub

    ''' <summary>
    ''' Calculate a quotation by specific UN/LOCODE and parameters that you passed.
    ''' All quotations by using our system public API will be charged by transactions, no matter the quotation is accepted or not.
    ''' </summary>
    Public Function DoRequest(ByVal quotationParam As GetQuotation_RequestBody) As GetQuotation_Response
        Dim request As WebRequest = WebRequest.Create(_requestFullPath)
        request.Method = _httpMethod
        Dim jSerializerSetting As Newtonsoft.Json.JsonSerializerSettings = POST_JsonSerializerSettings.GetInstace()
        Dim requestJson As String = Newtonsoft.Json.JsonConvert.SerializeObject(quotationParam, GetType(GetQuotation_Response), jSerializerSetting)

        Dim reqHeader As New Helper.RequestHeaderHelper(request, _apiKey, _apiSecret, _CountryMarket)
        ' The signature path comes from the base class using the bare quotations path, since no id
        ' is involved.
        Dim requestUrlPath_ForSignature As String = GetRequestUrlPathForSignature(_requestUrlPath)
        ' Headers must be fully set before GetRequestStream below, because a WebRequest does not
        ' accept header changes once the body stream is open.
        request = reqHeader.SetRequestHeader(_httpMethod, requestUrlPath_ForSignature, requestJson)

        Using streamWriter As StreamWriter = New StreamWriter(request.GetRequestStream())
            ' The requestJson that was passed to the header helper is the one written, so the body
            ' sent matches the one the headers were built from.
            streamWriter.Write(requestJson)
        End Using

        Dim response As WebResponse = SendRequest(request, requestJson)
        Dim responseJson As String = ProcessWebResponseAsString(response)
        Return Newtonsoft.Json.JsonConvert.DeserializeObject(Of GetQuotation_Response)(responseJson)
    End Function

End Class
End Namespace
