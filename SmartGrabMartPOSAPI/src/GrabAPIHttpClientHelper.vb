Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Threading

Public Class GrabAPIHttpClientHelper
    ''' <summary>
    ''' One message handler is shared by all requests. Either overload creates it on first use.
    ''' </summary>
    Private Shared _HttpClient As HttpClient
    Private Shared _Handler As HttpMessageHandler
    Private Shared ReadOnly _Lock As New Object()

    Public Const BEARER_TOKEN_SCHEMA As String = "Bearer"

    Friend Shared Function GetHttpClientInstance() As HttpClient
        SyncLock _Lock
            If (_HttpClient Is Nothing) Then
                ' Every request passes through the logging handler, which records it in the
                ' WebRequestInfo container.
                _Handler = New HttpLoggingHandler(New HttpClientHandler())
                _HttpClient = NewClient()
            End If
        End SyncLock

        Return _HttpClient
    End Function

    Friend Shared Function GetHttpClientInstance(ByVal schema As String, ByVal authenticationValue As String) As HttpClient
        GetHttpClientInstance()

        ' Authorization is a default header on a client made for this call over the shared
        ' handler, so each caller's token applies only to its own requests.
        Dim client As HttpClient = NewClient()
        client.DefaultRequestHeaders.Authorization = New AuthenticationHeaderValue(schema, authenticationValue)

        Return client
    End Function

    Private Shared Function NewClient() As HttpClient
        Dim client As New HttpClient(_Handler, False)
        client.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("*/*"))
        client.Timeout = New TimeSpan(0, 2, 0) 'default to 2 mins.
        Return client
    End Function

End Class
