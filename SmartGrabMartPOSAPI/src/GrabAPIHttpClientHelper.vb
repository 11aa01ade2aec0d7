Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Threading

Public Class GrabAPIHttpClientHelper
    ''' <summary>
    ''' One HttpClient is shared by all requests. Either overload creates it on first use.
    ''' </summary>
    Private Shared _HttpClient As HttpClient

    Public Const BEARER_TOKEN_SCHEMA As String = "Bearer"

    Friend Shared Function GetHttpClientInstance() As HttpClient
        If (_HttpClient Is Nothing) Then
            ' Every request passes through the logging handler, which records it in the
            ' WebRequestInfo container.
            _HttpClient = New HttpClient(New HttpLoggingHandler(New HttpClientHandler()))
            _HttpClient.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("*/*"))
            _HttpClient.Timeout = New TimeSpan(0, 2, 0) 'default to 2 mins.
        End If

        Return _HttpClient
    End Function

    Friend Shared Function GetHttpClientInstance(ByVal schema As String, ByVal authenticationValue As String) As HttpClient
        If (_HttpClient Is Nothing) Then
            _HttpClient = New HttpClient(New HttpLoggingHandler(New HttpClientHandler()))
            _HttpClient.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("*/*"))
            _HttpClient.Timeout = New TimeSpan(0, 2, 0) 'default to 2 mins.
        End If

        ' Authorization is a default header on the shared client. Each call replaces it, so the
        ' latest token applies to every later request.
        If (_HttpClient.DefaultRequestHeaders.Contains("Authorization")) Then
            _HttpClient.DefaultRequestHeaders.Remove("Authorization")
        End If
        _HttpClient.DefaultRequestHeaders.Authorization = New AuthenticationHeaderValue(schema, authenticationValue)

        Return _HttpClient
    End Function

End Class
