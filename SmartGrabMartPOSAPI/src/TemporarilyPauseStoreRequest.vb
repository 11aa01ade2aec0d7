' Asks GrabMart to temporarily pause a merchant store by sending the serialized request body as an
' HTTP PUT to the pause endpoint. The URL is the base URL, the sandbox-dependent module segment
' and the endpoint path. Unlike the other request classes here, a 409 Conflict does not throw: it
' is logged and yields False. Any other non-success status is logged and thrown, and a success is
' logged and returns True. Logging requires both a cashier and a connection string.
Imports System.Net
Imports System.Net.Http
Imports Newtonsoft.Json
Imports SmartGrabMart_POSAPI.POCO


Public Class TemporarilyPauseStoreRequest : Implements IGrabMartPOSRequest

    Private Const API_ENDPOINT As String = "/partner/v1/merchant/pause"

    Public Property BaseUrl As String Implements IGrabMartPOSRequest.BaseUrl

    Public Property BearerToken As String Implements IGrabMartPOSRequest.BearerToken

    Public Property isSandBox As Boolean Implements IGrabMartPOSRequest.isSandBox


    Public Sub New(baseUrl As String, bearerToken As String, isSandbox As Boolean)

        Me.BaseUrl = baseUrl
        Me.BearerToken = bearerToken
        Me.isSandBox = isSandbox

    End Sub

    Private Function GetFullURL() As String
        Return UrlHelper.JoinUriSegments(Me.BaseUrl,
                                         UrlHelper.GetModuleUrl(Me.isSandBox),
                                         API_ENDPOINT
                                         )
    End Function

    Public Async Function DoRequest(requestBody As TemporarilyPauseStoreRequestBody, Optional cashier As String = "", Optional connectionString As String = "") As Task(Of Boolean)
        Dim strURI As String = Me.GetFullURL()
        Dim request = New HttpRequestMessage(HttpMethod.Put, strURI)
        Dim json As String = JsonConvert.SerializeObject(requestBody)
        Dim httpClient As HttpClient = GrabAPIHttpClientHelper.GetHttpClientInstance("Bearer", Me.BearerToken)
        ' A Nothing encoding means StringContent uses UTF-8, with an application/json content
        ' type.
        request.Content = New StringContent(json, Nothing, "application/json")

        Dim response = Await httpClient.SendAsync(request)

        If response IsNot Nothing AndAlso Not response.IsSuccessStatusCode Then
            ' The numeric status and the reason phrase in this message identify why the pause was
            ' refused.
            Dim errMsg As String = $"Failed to pause store in GrabMart. {CType(response.StatusCode, Integer)} {response.ReasonPhrase}"

            If Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString) Then
                ' The store-level call has no order, so the log's order ID column is left empty.
                LogHelper.InsertGrabMartAPILog(connectionString, cashier, "",
                "TemporarilyPauseStore",
                strURI,
                response.StatusCode, JsonConvert.SerializeObject(requestBody), "", errMsg)
            End If
            ' A 409 is logged here and then falls through, and
            ' the method returns False.
            If response.StatusCode <> HttpStatusCode.Conflict Then
                Throw New SmartGrabMart_POSAPI_WebException(errMsg, response)
            End If

        End If


        ' The IsSuccessStatusCode check stops a 409, which falls through from above, from being
        ' logged a second time as a success.
        If response.IsSuccessStatusCode AndAlso Not String.IsNullOrEmpty(cashier) AndAlso Not String.IsNullOrEmpty(connectionString) Then
            LogHelper.InsertGrabMartAPILog(connectionString, cashier, "",
            "TemporarilyPauseStore",
            strURI,
            response.StatusCode, JsonConvert.SerializeObject(requestBody), "", "")

        End If


        ' The result is True on success and False only for the 409 case, since every other failure
        ' has already thrown.
        Return response.IsSuccessStatusCode
    End Function


End Class
