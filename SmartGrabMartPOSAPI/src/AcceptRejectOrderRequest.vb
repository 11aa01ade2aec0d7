' Sends a POST to the order prepare endpoint to move a Grab order to an accepted or rejected
' state. The call uses a per-call client that carries the bearer token over the shared logging
' handler. The URL joins the base URL, a module segment chosen by the sandbox flag, and the
' endpoint path. A non-success status throws SmartGrabMart_POSAPI_WebException. When both cashier
' and connection string are given, the outcome is logged first.
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Text.Encoding

Public Class AcceptRejectOrderRequest
    Implements IGrabMartPOSRequest

    Public Property BaseUrl As String Implements IGrabMartPOSRequest.BaseUrl
    Public Property BearerToken As String Implements IGrabMartPOSRequest.BearerToken
    Public Property isSandBox As Boolean Implements IGrabMartPOSRequest.isSandBox

    Private Const API_ENDPOINT As String = "/partner/v1/order/prepare"

    Public Sub New(ByVal baseUrl As String, ByVal bearerToken As String, ByVal isSandbox As Boolean)
        Me.BaseUrl = baseUrl
        Me.BearerToken = bearerToken
        Me.isSandBox = isSandbox
    End Sub

    Private Function GetFullURL() As String
        ' The sandbox flag changes only the middle segment returned by GetModuleUrl; the endpoint
        ' path is the same for both.
        Return UrlHelper.JoinUriSegments(BaseUrl, GetModuleUrl(isSandBox), API_ENDPOINT)
    End Function

    Public Async Function DoRequest(ByVal orderId As String, ByVal acceptance As POCO.AcceptanceOrderEnum, Optional ByVal cashier As String = "", Optional ByVal connectionString As String = "") As Threading.Tasks.Task(Of Boolean)
        Dim strGrabRequestAPI As String = GetFullURL()
        Dim request As New HttpRequestMessage(HttpMethod.Post, strGrabRequestAPI)

        'Setup post body
        Dim body_accept As POCO.AcceptRejectOrderRequestBody = New POCO.AcceptRejectOrderRequestBody()
        body_accept.orderId = orderId
        body_accept.toState = acceptance
        Dim requestBody As String = JsonConvert.SerializeObject(body_accept)

        'Make the request 
        Dim client As HttpClient = GrabAPIHttpClientHelper.GetHttpClientInstance(GrabAPIHttpClientHelper.BEARER_TOKEN_SCHEMA, BearerToken)
        ' Passing Nothing as the encoding makes StringContent use its default UTF-8, and the media
        ' type sets Content-Type to application/json.
        Dim content As New StringContent(requestBody, Nothing, "application/json")
        request.Content = content
        ' The request passes through the shared HttpLoggingHandler, so afterwards the web request
        ' info container holds this call's URL, bodies and messages.
        Dim response As HttpResponseMessage = Await client.SendAsync(request)

        'Handle response 
        'Throw error if request failed and was not graction fully handled.
        If (response IsNot Nothing) Then
            If Not (response.IsSuccessStatusCode) Then
                Dim strErrorMessage As String = String.Format("Failed to sent accept/reject Grab Order. {0} {1}", CInt(response.StatusCode), response.ReasonPhrase)

                ' A log row is written only when both cashier and connection string are non-empty.
                If (Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString)) Then
                    LogHelper.InsertGrabMartAPILog(connectionString, cashier, orderId, "AcceptRejectOrder", strGrabRequestAPI, response.StatusCode, JsonConvert.SerializeObject(body_accept), "", strErrorMessage)
                End If
                ' The message reads, for example, "Failed to sent accept/reject Grab Order. 400
                ' Bad Request", and the response travels with it.
                Throw New SmartGrabMart_POSAPI_WebException(strErrorMessage, response)
            End If
        End If


        If (Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString)) Then
            LogHelper.InsertGrabMartAPILog(connectionString, cashier, orderId, "AcceptRejectOrder", strGrabRequestAPI, response.StatusCode, JsonConvert.SerializeObject(body_accept), "", "")
        End If

        ' Reaching here with a response means the status was a success, so this returns True.
        Return response.IsSuccessStatusCode
    End Function



End Class
