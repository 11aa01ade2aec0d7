' Sends an updated order ready time to GrabMart as an HTTP PUT of the serialized request body to a
' fixed endpoint. The URL comes from the base URL, the sandbox-dependent module segment and the
' endpoint path. A non-success status is optionally logged under "UpdateOrderReadyTime" and then
' thrown, while a success is optionally logged and returns True.
Imports System.Net.Http
Imports Newtonsoft.Json
Imports SmartGrabMart_POSAPI.POCO


Public Class NewOrderReadyTimeRequest : Implements IGrabMartPOSRequest

    Private Const API_ENDPOINT As String = "partner/v1/order/readytime"

    Public Property BaseUrl As String Implements IGrabMartPOSRequest.BaseUrl

    Public Property BearerToken As String Implements IGrabMartPOSRequest.BearerToken

    Public Property isSandBox As Boolean Implements IGrabMartPOSRequest.isSandBox


    Public Sub New(baseUrl As String, bearerToken As String, isSandbox As Boolean)

        Me.BaseUrl = baseUrl
        Me.BearerToken = bearerToken
        Me.isSandBox = isSandbox

    End Sub


    ''' <summary>
    ''' No order ID is placed in the path, so the order is identified only by the JSON body.
    ''' </summary>
    Private Function GetFullURL() As String
        Return UrlHelper.JoinUriSegments(Me.BaseUrl,
                   UrlHelper.GetModuleUrl(Me.isSandBox),
                   API_ENDPOINT
                   )
    End Function

    Public Async Function DoRequest(requestBody As NewOrderReadyTimeRequestBody, Optional cashier As String = "", Optional connectionString As String = "") As Task(Of Boolean)

        Dim strURI As String = Me.GetFullURL()
        Dim request = New HttpRequestMessage(HttpMethod.Put, strURI)
        Dim json As String = JsonConvert.SerializeObject(requestBody)

        Dim httpClient As HttpClient = GrabAPIHttpClientHelper.GetHttpClientInstance("Bearer", Me.BearerToken)
        ' The Nothing encoding falls back to UTF-8, and the header is marked application/json.
        request.Content = New StringContent(json, Nothing, "application/json")

        Dim response = Await httpClient.SendAsync(request)

        If response IsNot Nothing AndAlso Not response.IsSuccessStatusCode Then
            Dim errMsg As String = $"Failed to sent new order time to GrabMart. {CType(response.StatusCode, Integer)} {response.ReasonPhrase}"

            ' The log row takes its order ID from the body's orderId, so the entry can be matched
            ' to the order even though the URL has none.
            If Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString) Then
                LogHelper.InsertGrabMartAPILog(connectionString, cashier, requestBody.orderId,
                                               "UpdateOrderReadyTime",
                                               strURI,
                                               response.StatusCode, JsonConvert.SerializeObject(requestBody), "", errMsg)

            End If

            ' The exception carries the response, so callers can still read its status and
            ' content.
            Throw New SmartGrabMart_POSAPI_WebException(errMsg, response)

        End If

        ' The success log reuses the same serialized body and leaves the error column empty.
        If Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString) Then
            LogHelper.InsertGrabMartAPILog(connectionString, cashier, requestBody.orderId,
                                           "UpdateOrderReadyTime",
                                           strURI,
                                           response.StatusCode, JsonConvert.SerializeObject(requestBody), "", "")

        End If

        ' Any non-success status has already thrown, so a returned value is True.
        Return response.IsSuccessStatusCode
    End Function


End Class
