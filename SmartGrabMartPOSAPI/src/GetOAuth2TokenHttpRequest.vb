' Requests an OAuth2 client-credentials token by POSTing a JSON body to the base URL plus a fixed
' endpoint, then deserializes the reply. DoRequest sends through the shared client from
' GrabAPIHttpClientHelper and writes log entries through LogHelper only when both cashier and
' connectionString are non-empty; the logged request never contains the client secret. A null
' response, a non-success status or an unparsable body is logged first and then thrown as
' SmartGrabMart_POSAPI_WebException. BearerToken and isSandBox are only stored to satisfy the
' interface, since DoRequest reads neither.
Imports System.Net.Http
Imports Newtonsoft.Json
Imports SmartGrabMart_POSAPI.POCO

Public Class GetOAuth2TokenHttpRequest
    Implements IGrabMartPOSRequest

    ''' <summary>
    ''' Joined onto BaseUrl for every call; the base URL alone decides which host is used.
    ''' </summary>
    Private Const API_ENDPOINT As String = "/grabid/v1/oauth2/token"


    Private _BaseUrl As String
    Public Property BaseUrl As String Implements IGrabMartPOSRequest.BaseUrl
        Get
            Return _BaseUrl
        End Get
        Set(value As String)
            _BaseUrl = value
        End Set
    End Property


    Private _BearerToken As String
    Public Property BearerToken As String Implements IGrabMartPOSRequest.BearerToken
        Get
            Return _BearerToken
        End Get
        Set(value As String)
            _BearerToken = value
        End Set
    End Property

    Private _isSandBox As Boolean
    Public Property isSandBox As Boolean Implements IGrabMartPOSRequest.isSandBox
        Get
            Return _isSandBox
        End Get
        Set(value As Boolean)
            _isSandBox = value
        End Set
    End Property


    ''' <summary>
    ''' Only BaseUrl is set here, so BearerToken stays Nothing and isSandBox stays False unless the
    ''' caller sets them.
    ''' </summary>
    Public Sub New(baseUrl As String)
        MyBase.New()

        Me.BaseUrl = baseUrl
    End Sub

    Public Async Function DoRequest(clientId As String, clientSecret As String, Optional cashier As String = "", Optional connectionString As String = "") As Task(Of GetOAuth2TokenResponse)
        Dim url = UrlHelper.JoinUriSegments(Me.BaseUrl, API_ENDPOINT)
        Dim requestMsg = New HttpRequestMessage(HttpMethod.Post, url)

        ' Grant type and scope are fixed, so only the credentials vary between calls.
        Dim reqBody = New GetOAuth2TokenRequestBody() With {
            .client_id = clientId,
            .client_secret = clientSecret,
            .grant_type = "client_credentials",
            .scope = "mart.partner_api"
        }

        Dim reqBodyText = JsonConvert.SerializeObject(reqBody)
        ' The log keeps the request without the client secret.
        Dim logReqBodyText = JsonConvert.SerializeObject(New GetOAuth2TokenRequestBody() With {.client_id = clientId, .grant_type = reqBody.grant_type, .scope = reqBody.scope})

        Dim response As HttpResponseMessage = Nothing
        Dim tokenResponse As GetOAuth2TokenResponse
        Dim resBodyText As String
        Dim client = GrabAPIHttpClientHelper.GetHttpClientInstance()

        ' The content type is passed explicitly, and the JSON text is sent as it was serialized
        ' above.
        Dim reqContent = New StringContent(reqBodyText, Nothing, "application/json")
        requestMsg.Content = reqContent

        response = Await client.SendAsync(requestMsg)
        If response Is Nothing Then
            Dim errMsg = "Response return is nothing/null. Unable to process web response."
            ' Because the And operator evaluates both sides, an empty cashier or an empty
            ' connection string is enough to skip logging without any error.
            If Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString) Then
                LogHelper.InsertGrabMartAPILog(connectionString, cashier, String.Empty, "GetOAuth2Token", url, String.Empty, logReqBodyText, "", errMsg)
            End If
            Throw New SmartGrabMart_POSAPI_WebException($"Response return is nothing/null. Unable to process web response.", response)
        End If

        If response IsNot Nothing AndAlso Not response.IsSuccessStatusCode Then
            ' A 401 reply with reason Unauthorized gives "Failed to GET OAuth2 Token. 401
            ' Unauthorized", and the same text goes into both the log and the exception.
            Dim errMsg = $"Failed to GET OAuth2 Token. {CInt(response.StatusCode)} {response.ReasonPhrase}"
            If Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString) Then
                LogHelper.InsertGrabMartAPILog(connectionString, cashier, String.Empty, "GetOAuth2Token", url, response.StatusCode, logReqBodyText, "", errMsg)
            End If
            Throw New SmartGrabMart_POSAPI_WebException($"Failed to GET OAuth2 Token. {CInt(response.StatusCode)} {response.ReasonPhrase}", response)
        End If

        resBodyText = Await response.Content.ReadAsStringAsync()
        tokenResponse = Nothing

        Try
            tokenResponse = JsonConvert.DeserializeObject(Of GetOAuth2TokenResponse)(resBodyText)
        Catch ex As JsonReaderException
            Dim exDesc = $"response body is not a valid JSON. See inner exception for detail.{vbCrLf}{ex.Message}{vbCrLf}{ex.InnerException?.Message}"
            If Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString) Then
                LogHelper.InsertGrabMartAPILog(connectionString, cashier, String.Empty, "GetOAuth2Token", url, response.StatusCode, logReqBodyText, "", exDesc)
            End If
            Throw New SmartGrabMart_POSAPI_WebException($"response body is not a valid JSON. See inner exception for detail.", response, ex)
        End Try
        ' The success entry logs the re-serialized reply without the access token, not the raw text,
        ' with an empty error field.
        If Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString) Then
            ' A body of literal null deserializes to Nothing, which is then logged as "null" and
            ' returned to the caller as Nothing.
            Dim loggedResponse = If(tokenResponse Is Nothing, Nothing, New GetOAuth2TokenResponse() With {.token_type = tokenResponse.token_type, .expires_in = tokenResponse.expires_in})
            LogHelper.InsertGrabMartAPILog(connectionString, cashier, String.Empty, "GetOAuth2Token", url, response.StatusCode, logReqBodyText, JsonConvert.SerializeObject(loggedResponse), "")
        End If

        ' Callers must handle a Nothing result even though the status was a success.
        Return tokenResponse
    End Function


End Class
