' Adds an "Authorization: Bearer <token>" header to a WebClient; UpdateOrderStatusAPIService uses
' it.
Imports System.Runtime.CompilerServices
Imports System.Net
Public Module WebClientExtension
    <Extension()>
    Public Sub AddBearerTokenAuthentication(ByVal webClient As WebClient, ByVal bearerToken As String)
        webClient.Headers.Add(HttpRequestHeader.Authorization, "Bearer " & bearerToken)
    End Sub
End Module
