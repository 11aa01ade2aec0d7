' Adds a header "Authorization: Bearer <token>" to a WebClient, as an extension method.
Imports System.Runtime.CompilerServices
Imports System.Net
Public Module O2OEComWebClientExtension
    <Extension()>
    Public Sub O2OEComAddBearerTokenAuthentication(ByVal webClient As WebClient, ByVal bearerToken As String)
        webClient.Headers.Add(HttpRequestHeader.Authorization, "Bearer " & bearerToken)
    End Sub
End Module
