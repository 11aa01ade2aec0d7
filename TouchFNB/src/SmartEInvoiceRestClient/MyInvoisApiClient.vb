Imports System.Net.Http
Imports System.Net.Http.Headers
Imports Newtonsoft.Json

Namespace Global.SmartEInvoiceRestClient.SmartEInvoiceRestClient

    ''' <summary>
    ''' Calls the MyInvois REST API at BaseUrl: the identity token, document submission, submission
    ''' status, document details and taxpayer TIN validation. A reply other than 2xx is returned
    ''' with its error body, not thrown; only a failed connection throws.
    ''' </summary>
    Public Class MyInvoisApiClient
        ''' <summary>
        ''' One HttpClient is shared by every instance, so all clients reuse its connections and its
        ''' 60-second timeout; the token and onbehalfof headers go on each request message, not on
        ''' the shared client, so clients with different tokens don't mix them.
        ''' </summary>
        Private Shared ReadOnly Http As New HttpClient With {.Timeout = TimeSpan.FromSeconds(60)}

        Public Property BaseUrl As String
        ''' <summary>
        ''' Login sets this to the token on success and to Nothing on failure; Send puts it in every
        ''' Bearer header, so the other calls need a successful Login first.
        ''' </summary>
        Public Property AccessToken As String
        ''' <summary>The taxpayer TIN an intermediary acts for; empty when the taxpayer logs in itself.</summary>
        Public Property OnBehalfOf As String = ""

        Public Sub New(baseUrl As String)
            Me.BaseUrl = baseUrl.TrimEnd("/"c)
        End Sub

        ''' <summary>
        ''' Posts the client-credentials form, which the HTTP content encodes, to the token
        ''' endpoint. A 2xx reply is deserialized and its token stored. Any other status returns a
        ''' reply whose only filled field is errorresponse. Timeouts and connection failures surface
        ''' as exceptions.
        ''' </summary>
        Public Async Function Login(clientId As String, clientSecret As String) As Task(Of MyInvoisLoginResponse)
            Using request As New HttpRequestMessage(HttpMethod.Post, BaseUrl & "/connect/token")
                request.Content = New FormUrlEncodedContent(New Dictionary(Of String, String) From {
                    {"client_id", clientId}, {"client_secret", clientSecret}, {"grant_type", "client_credentials"}, {"scope", "InvoicingAPI"}})
                ' Sent only for an intermediary; with OnBehalfOf empty the token is for the
                ' taxpayer itself.
                If OnBehalfOf <> "" Then request.Headers.Add("onbehalfof", OnBehalfOf)
                Using reply = Await Http.SendAsync(request)
                    Dim body = Await reply.Content.ReadAsStringAsync()
                    If reply.IsSuccessStatusCode Then
                        Dim token = JsonConvert.DeserializeObject(Of MyInvoisLoginResponse)(body)
                        AccessToken = token.access_token
                        Return token
                    End If
                    ' Clearing the token means later calls do not keep using a token from an
                    ' earlier successful login.
                    AccessToken = Nothing
                    Return New MyInvoisLoginResponse With {.errorresponse = ParseOrNothing(Of MyInvoisLoginErrorResponse)(body)}
                End Using
            End Using
        End Function

        Public Function SubmitDocument(request As MyInvoisSubmitDocumentRequest) As Task(Of MyInvoisApiResponse(Of MyInvoisSubmitDocumentResponse, MyInvoisStandardErrorResponse))
            ' Newtonsoft is used with default settings, so each model property name becomes its
            ' JSON key exactly as written.
            Return Send(Of MyInvoisSubmitDocumentResponse, MyInvoisStandardErrorResponse)(HttpMethod.Post, "/api/v1.0/documentsubmissions", JsonConvert.SerializeObject(request))
        End Function

        Public Function GetSubmission(submissionUid As String) As Task(Of MyInvoisApiResponse(Of MyInvoisGetSubmissionResponse, MyInvoisStandardErrorResponse))
            ' Escaping keeps a "/" or "?" inside the id within one path segment.
            Return Send(Of MyInvoisGetSubmissionResponse, MyInvoisStandardErrorResponse)(HttpMethod.Get, "/api/v1.0/documentsubmissions/" & Uri.EscapeDataString(submissionUid), Nothing)
        End Function

        Public Function GetDocumentDetails(uuid As String) As Task(Of MyInvoisApiResponse(Of MyInvoisGetDocumentDetailsResponse, MyInvoisStandardErrorResponse))
            Return Send(Of MyInvoisGetDocumentDetailsResponse, MyInvoisStandardErrorResponse)(HttpMethod.Get, "/api/v1.0/documents/" & Uri.EscapeDataString(uuid) & "/details", Nothing)
        End Function

        Public Function ValidateTaxpayerTin(tin As String, idType As String, idValue As String) As Task(Of MyInvoisApiResponse(Of String, MyInvoisStandardErrorResponse))
            ' All three values are escaped. Because TData is String, Data is the raw reply body
            ' rather than parsed JSON.
            Return Send(Of String, MyInvoisStandardErrorResponse)(HttpMethod.Get, String.Format("/api/v1.0/taxpayer/validate/{0}?idType={1}&idValue={2}",
                Uri.EscapeDataString(tin), Uri.EscapeDataString(idType), Uri.EscapeDataString(idValue)), Nothing)
        End Function

        ''' <summary>
        ''' The body is read for every status. On 2xx only Data is set, otherwise only
        ''' ErrorResponse. The raw request and reply bodies are kept either way. A json of Nothing
        ''' means a request without content, as for the GET calls.
        ''' </summary>
        Private Async Function Send(Of TData, TError)(method As HttpMethod, path As String, json As String) As Task(Of MyInvoisApiResponse(Of TData, TError))
            Using request As New HttpRequestMessage(method, BaseUrl & path)
                request.Headers.Authorization = New AuthenticationHeaderValue("Bearer", AccessToken)
                If json IsNot Nothing Then request.Content = New StringContent(json, Text.Encoding.UTF8, "application/json")
                Using reply = Await Http.SendAsync(request)
                    Dim result As New MyInvoisApiResponse(Of TData, TError) With {
                        .StatusCode = CInt(reply.StatusCode), .RequestBody = json, .Body = Await reply.Content.ReadAsStringAsync()}
                    If result.IsSuccessStatusCode() Then
                        ' A String TData takes the body unparsed, cast through Object, since a
                        ' plain-text body would not deserialize as a JSON string.
                        result.Data = If(GetType(TData) Is GetType(String), CType(CObj(result.Body), TData), ParseOrNothing(Of TData)(result.Body))
                    Else
                        ' Left as Nothing when the error body is not JSON of the TError shape.
                        result.ErrorResponse = ParseOrNothing(Of TError)(result.Body)
                    End If
                    Return result
                End Using
            End Using
        End Function

        ''' <summary>
        ''' Only JsonException is caught, so malformed JSON yields Nothing, or the default for a
        ''' value type, and any other failure still propagates.
        ''' </summary>
        Private Shared Function ParseOrNothing(Of T)(body As String) As T
            Try
                Return JsonConvert.DeserializeObject(Of T)(body)
            Catch ex As JsonException
                Return Nothing
            End Try
        End Function
    End Class

End Namespace
