' Sends a mark-order request body to the GrabMart partner API as JSON and reports whether it
' succeeded. The URL joins the base URL, a module segment chosen by the sandbox flag and the fixed
' endpoint. The call is authorised with a bearer token. If both a cashier and a connection string
' are given, the attempt is written to the API log before the method returns or throws.
Imports System.Net.Http
Imports Newtonsoft.Json
Imports SmartGrabMart_POSAPI.POCO

Public Class MarkOrderRequest
    Implements IGrabMartPOSRequest

    Private Const API_ENDPOINT = "/partner/v1/orders/mark"

    Public Property BaseUrl As String Implements IGrabMartPOSRequest.BaseUrl
    Public Property BearerToken As String Implements IGrabMartPOSRequest.BearerToken
    Public Property isSandBox As Boolean Implements IGrabMartPOSRequest.isSandBox

    Public Sub New(baseUrl As String, bearerToken As String, isSandbox As Boolean)
        Me.BaseUrl = baseUrl
        Me.BearerToken = bearerToken
        Me.isSandBox = isSandbox
    End Sub

    Private Function GetFullURL() As String
        ' The segments join in a fixed order: base URL, then the module path for the sandbox flag,
        ' then the endpoint.
        Return SmartGrabMart_POSAPI.UrlHelper.JoinUriSegments(Me.BaseUrl, UrlHelper.GetModuleUrl(Me.isSandBox), MarkOrderRequest.API_ENDPOINT)
    End Function

    Public Async Function DoRequest(requestBody As MarkOrderRequestBody, Optional cashier As String = "", Optional connectionString As String = "") As Task(Of Boolean)
        Dim fullUrl As String = GetFullURL()

        'send request
        Dim request As New HttpRequestMessage(HttpMethod.Post, fullUrl)
        Dim jsonString As String = JsonConvert.SerializeObject(requestBody)
        Dim client = GrabAPIHttpClientHelper.GetHttpClientInstance("Bearer", Me.BearerToken)

        ' Passing Nothing as the encoding makes StringContent use UTF-8.
        Dim content As New StringContent(jsonString, Nothing, "application/json")
        request.Content = content

        Dim response = Await client.SendAsync(request)

        If Not response Is Nothing AndAlso Not response.IsSuccessStatusCode Then
            Dim msg As String = $"Failed to sent mark order for delivery to GrabMart. {CInt(response.StatusCode)} {response.ReasonPhrase}"
            ' Logging needs both values to be non-empty. If either keeps its default of "", the
            ' request is still sent but nothing is logged.
            If Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString) Then
                InsertGrabMartAPILog(connectionString, cashier, requestBody.orderId, "MarkOrderReady", fullUrl, response.StatusCode, JsonConvert.SerializeObject(requestBody), "", msg)
            End If
            ' A failure reaches the caller as an exception that carries the response, not as a
            ' False result.
            Throw New SmartGrabMart_POSAPI_WebException(msg, response)
        End If

        If Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString) Then
            InsertGrabMartAPILog(connectionString, cashier, requestBody.orderId, "MarkOrderReady", fullUrl, response.StatusCode, JsonConvert.SerializeObject(requestBody), "", "")
        End If

        ' Non-success statuses throw above, so a successful response reaches this line and returns
        ' True.
        Return response.IsSuccessStatusCode
    End Function

End Class
