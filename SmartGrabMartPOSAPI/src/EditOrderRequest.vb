' Sends an order edit to GrabMart as an HTTP PUT whose JSON body is the serialized request body
' and whose URL path carries that body's order ID. The URL is built from the base URL, a module
' segment chosen by the sandbox flag, and the endpoint template. A non-success status is
' optionally logged and then thrown as a web exception, while a success is optionally logged and
' reported as True. Logging happens only when both a cashier and a connection string are supplied.
Imports System.Net.Http
Imports Newtonsoft.Json
Imports SmartGrabMart_POSAPI.POCO


Public Class EditOrderRequest : Implements IGrabMartPOSRequest

    Private Const API_ENDPOINT As String = "/partner/v1/orders/{orderID}"

    Public Property BaseUrl As String Implements IGrabMartPOSRequest.BaseUrl

    Public Property BearerToken As String Implements IGrabMartPOSRequest.BearerToken

    Public Property isSandBox As Boolean Implements IGrabMartPOSRequest.isSandBox


    Public Sub New(baseUrl As String, bearerToken As String, isSandbox As Boolean)

        Me.BaseUrl = baseUrl
        Me.BearerToken = bearerToken
        Me.isSandBox = isSandbox

    End Sub

    ''' <summary>
    ''' The order ID is substituted into the template as given, without URL encoding; for an order
    ''' ID of "A-1" the final segment is "/partner/v1/orders/A-1".
    ''' </summary>
    Private Function GetFullURL(orderId As String) As String
        Return UrlHelper.JoinUriSegments(Me.BaseUrl,
                   UrlHelper.GetModuleUrl(Me.isSandBox),
                   API_ENDPOINT.Replace("{orderID}", $"{orderId}")
                   )
    End Function


    Public Async Function DoRequest(requestBody As EditOrderRequestBody, Optional cashier As String = "", Optional connectionString As String = "") As Task(Of Boolean)


        ' The order ID for the URL and the logs comes from the body itself, so orderID must be set
        ' before calling.
        Dim orderId As String = requestBody.orderID

        Dim strURI As String = Me.GetFullURL(orderId)
        Dim request = New HttpRequestMessage(HttpMethod.Put, strURI)
        Dim json As String = JsonConvert.SerializeObject(requestBody)

        Dim httpClient As HttpClient = GrabAPIHttpClientHelper.GetHttpClientInstance("Bearer", Me.BearerToken)
        ' A Nothing encoding leaves StringContent on its UTF-8 default, and the media type sets
        ' the Content-Type header to application/json.
        request.Content = New StringContent(json, Nothing, "application/json")

        Dim response = Await httpClient.SendAsync(request)

        If response IsNot Nothing AndAlso Not response.IsSuccessStatusCode Then
            ' The status is cast to Integer so the message shows the numeric code followed by the
            ' reason phrase, for example "404 Not Found".
            Dim errMsg As String = $"Failed to sent delivery report to GrabMart. {CType(response.StatusCode, Integer)} {response.ReasonPhrase}"

            If Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString) Then
                LogHelper.InsertGrabMartAPILog(connectionString, cashier, orderId,
                                    "EditOrder",
                                    strURI,
                                    response.StatusCode, JsonConvert.SerializeObject(requestBody), "", errMsg)

            End If

            ' The response travels with the exception, so callers can inspect the status after
            ' catching it.
            Throw New SmartGrabMart_POSAPI_WebException(errMsg, response)

        End If


        If Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString) Then
            LogHelper.InsertGrabMartAPILog(connectionString, cashier, orderId,
                                "EditOrder",
                                strURI,
                                response.StatusCode, JsonConvert.SerializeObject(requestBody), "", "")

        End If

        ' Every non-success status throws above, so a value returned from here is True.
        Return response.IsSuccessStatusCode
    End Function
End Class
