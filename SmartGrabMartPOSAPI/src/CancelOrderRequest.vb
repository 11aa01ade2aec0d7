' Wraps two GrabMart partner order-cancellation calls: one sends a PUT with a JSON body to cancel
' an order, and the other sends a GET with merchant and order IDs in the query to ask whether the
' order can be cancelled. Each class builds its URL from the base URL, a module path chosen by the
' sandbox flag and a fixed endpoint. It then sends the request through a client obtained with the
' bearer token and throws on a non-success status. Responses are deserialized into POCO types.
' Each call is logged only when both a cashier and a connection string are supplied.
Imports System.Net.Http
Imports Newtonsoft.Json
Imports System.Net.Http.Headers
Imports Newtonsoft.Json.Linq

Public Class CancelOrderRequest
    Implements IGrabMartPOSRequest

    Public Property BaseUrl As String Implements IGrabMartPOSRequest.BaseUrl
    Public Property BearerToken As String Implements IGrabMartPOSRequest.BearerToken
    Public Property isSandBox As Boolean Implements IGrabMartPOSRequest.isSandBox
    ''' <summary>
    ''' Appended after the base URL and the module segment to form the request URL.
    ''' </summary>
    Private Const API_ENDPOINT As String = "/partner/v1/order/cancel"

    Public Sub New(baseUrl As String, bearerToken As String, isSandbox As Boolean)
        Me.BaseUrl = baseUrl
        Me.BearerToken = bearerToken
        Me.isSandBox = isSandbox
    End Sub

    Private Function GetFullURL() As String
        ' The module segment comes from isSandBox, so the same endpoint reaches either the sandbox
        ' or the live host, depending on the flag given to the constructor.
        Return UrlHelper.JoinUriSegments(BaseUrl, UrlHelper.GetModuleUrl(isSandBox), API_ENDPOINT)
    End Function

    ''' <summary>
    ''' Returns the deserialized cancel response; cashier and connectionString are used only to
    ''' decide whether to write a log row and what to write into it.
    ''' </summary>
    Public Async Function DoRequest(requestBody As POCO.CancelOrderRequestBody, Optional cashier As String = "", Optional connectionString As String = "") As Task(Of POCO.CancelOrderResponse)
        Dim apiURL As String = GetFullURL()

        'Calling 'PUT' request
        Dim request As New HttpRequestMessage(HttpMethod.Put, apiURL)
        Dim client As HttpClient = GrabAPIHttpClientHelper.GetHttpClientInstance("Bearer", BearerToken)

        Dim jsonCont = JsonConvert.SerializeObject(requestBody)
        ' The serialized body is sent with the application/json media type; passing Nothing for
        ' the encoding leaves StringContent on its default.
        Dim strContent As New StringContent(jsonCont, Nothing, "application/json")
        request.Content = strContent

        'Get response
        Dim response As HttpResponseMessage = Await client.SendAsync(request)

        'Validate response
        If Not response Is Nothing AndAlso Not response.IsSuccessStatusCode Then
            Dim errMsg As String = $"Failed to cancel order from GrabMart. {CInt(response.StatusCode)} {response.ReasonPhrase}"
            ' Log
            If Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString) Then
                ' The failure is logged with the request JSON and an empty response before the
                ' throw, so a failed cancel still leaves a log record.
                LogHelper.InsertGrabMartAPILog(connectionString, cashier, requestBody.orderID, "CancelOrder", apiURL, response.StatusCode, JsonConvert.SerializeObject(requestBody), "", errMsg)
            End If
            ' Because of this throw, the caller never receives a result object for a non-success
            ' status; the exception carries the response for inspection.
            Throw New SmartGrabMart_POSAPI_WebException(errMsg, response)
        End If

        'Deserialize
        Dim resultJsonStr = Await response.Content.ReadAsStringAsync()
        Dim result = JsonConvert.DeserializeObject(Of POCO.CancelOrderResponse)(resultJsonStr)

        If Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString) Then
            ' On success the log stores the request JSON and the re-serialized response, with an
            ' empty error text.
            LogHelper.InsertGrabMartAPILog(connectionString, cashier, requestBody.orderID, "CancelOrder", apiURL, response.StatusCode, JsonConvert.SerializeObject(requestBody), JsonConvert.SerializeObject(result), "")
        End If

        Return result
    End Function

End Class

Public Class CheckCancellationEligibilityRequest
    Implements IGrabMartPOSRequest

    Public Property BaseUrl As String Implements IGrabMartPOSRequest.BaseUrl
    Public Property BearerToken As String Implements IGrabMartPOSRequest.BearerToken
    Public Property isSandBox As Boolean Implements IGrabMartPOSRequest.isSandBox
    Private Const API_ENDPOINT As String = "/partner/v1/order/cancelable"

    Public Sub New(baseUrl As String, bearerToken As String, isSandbox As Boolean)
        Me.BaseUrl = baseUrl
        Me.BearerToken = bearerToken
        Me.isSandBox = isSandbox
    End Sub

    Private Function GetFullURL(merchantId As String, orderId As String) As String
        Dim fullUrl = UrlHelper.JoinUriSegments(BaseUrl, UrlHelper.GetModuleUrl(isSandBox), API_ENDPOINT)
        ' Values are inserted exactly as given, so merchantId "M1" and orderId "O9" yield
        ' "...?merchantId=M1&orderId=O9".
        Return $"{fullUrl}?merchantId={merchantId}&orderId={orderId}"
    End Function

    Public Async Function DoRequest(merchantId As String, orderId As String, Optional cashier As String = "", Optional connectionString As String = "") As Task(Of POCO.CheckCancellationEligibilityResponse)
        Dim apiURL As String = GetFullURL(merchantId, orderId)

        'Calling 'GET' request
        Dim request As New HttpRequestMessage(HttpMethod.Get, apiURL)
        Dim client As HttpClient = GrabAPIHttpClientHelper.GetHttpClientInstance("Bearer", BearerToken)

        'Get response
        Dim response As HttpResponseMessage = Await client.SendAsync(request)

        'Validate response
        If Not response Is Nothing AndAlso Not response.IsSuccessStatusCode Then
            Dim errMsg As String = $"Failed to check cancellation eligibility from GrabMart. {CInt(response.StatusCode)} {response.ReasonPhrase}"
            ' Log
            If Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString) Then
                ' No request body is logged because the inputs travel in the URL; the error
                ' message is passed through JsonConvert, so it is stored as a quoted JSON string.
                LogHelper.InsertGrabMartAPILog(connectionString, cashier, orderId, "CheckCancellationEligibility", apiURL, response.StatusCode, "", "", JsonConvert.SerializeObject(errMsg))
            End If
            Throw New SmartGrabMart_POSAPI_WebException(errMsg, response)
        End If

        'Deserialize
        Dim resultJsonStr = Await response.Content.ReadAsStringAsync()
        Dim result = JsonConvert.DeserializeObject(Of POCO.CheckCancellationEligibilityResponse)(resultJsonStr)

        If Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString) Then
            ' Success is logged with the same operation name, with an empty request body and the
            ' re-serialized eligibility result.
            LogHelper.InsertGrabMartAPILog(connectionString, cashier, orderId, "CheckCancellationEligibility", apiURL, response.StatusCode, "", JsonConvert.SerializeObject(result), "")
        End If

        Return result
    End Function

End Class
