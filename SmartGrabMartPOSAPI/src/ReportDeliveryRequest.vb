' Posts a delivery-state change for one order to the GrabMart partner API. The caller passes the
' order id and the states it moves from and to, and these are packed into a request body. The body
' goes as JSON with a bearer token to a URL whose module segment depends on the sandbox flag. When
' a cashier and a connection string are both supplied, each attempt is logged under
' "UpdateDeliveryState". A non-success status is logged with its message and then raised as an
' exception.
Imports System.Net.Http
Imports Newtonsoft.Json
Imports SmartGrabMart_POSAPI.POCO

Public Class ReportDeliveryRequest
    Implements IGrabMartPOSRequest

    Private Const API_ENDPOINT = "/partner/v1/order/delivery"

    Public Property BaseUrl As String Implements IGrabMartPOSRequest.BaseUrl

    Public Property BearerToken As String Implements IGrabMartPOSRequest.BearerToken

    Public Property isSandBox As Boolean Implements IGrabMartPOSRequest.isSandBox


    Public Sub New(baseUrl As String, bearerToken As String, isSandbox As Boolean)
        Me.BaseUrl = baseUrl
        Me.BearerToken = bearerToken
        Me.isSandBox = isSandbox
    End Sub

    Private Function GetFullURL() As String
        Return SmartGrabMart_POSAPI.UrlHelper.JoinUriSegments(Me.BaseUrl, UrlHelper.GetModuleUrl(Me.isSandBox), ReportDeliveryRequest.API_ENDPOINT)
    End Function

    Public Async Function DoRequest(orderId As String, fromState As DeliveryStateEnum, toState As DeliveryStateEnum, Optional cashier As String = "", Optional connectionString As String = "") As Task(Of Boolean)
        Dim fullUrl As String = GetFullURL()

        'send request
        Dim request As New HttpRequestMessage(HttpMethod.Post, fullUrl)
        ' The body is built here from the arguments, so fromState and toState are sent exactly as
        ' passed. No check is made that they differ.
        Dim requestBody As New ReportDeliveryRequestBody
        requestBody.orderId = orderId
        requestBody.fromState = fromState
        requestBody.toState = toState

        Dim jsonString As String = JsonConvert.SerializeObject(requestBody)
        Dim client = GrabAPIHttpClientHelper.GetHttpClientInstance("Bearer", Me.BearerToken)

        Dim content As New StringContent(jsonString, Nothing, "application/json")
        request.Content = content


        Dim response = Await client.SendAsync(request)
        If Not response Is Nothing AndAlso Not response.IsSuccessStatusCode Then
            Dim msg As String = $"Failed to sent delivery report to GrabMart. {CInt(response.StatusCode)} {response.ReasonPhrase}"

            If Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString) Then
                ' The logged payload is the body serialized again, the same text as jsonString.
                ' The response-body argument is left empty.
                InsertGrabMartAPILog(connectionString, cashier, orderId, "UpdateDeliveryState", fullUrl, response.StatusCode, JsonConvert.SerializeObject(requestBody), "", msg)
            End If
            Throw New SmartGrabMart_POSAPI_WebException(msg, response)
        End If

        If Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString) Then
            ' A success entry has an empty message, which tells it apart from the failure entry
            ' above.
            InsertGrabMartAPILog(connectionString, cashier, orderId, "UpdateDeliveryState", fullUrl, response.StatusCode, JsonConvert.SerializeObject(requestBody), "", "")
        End If

        ' Failures throw above instead of giving False, so a successful response returns True
        ' here.
        Return response.IsSuccessStatusCode
    End Function

End Class
