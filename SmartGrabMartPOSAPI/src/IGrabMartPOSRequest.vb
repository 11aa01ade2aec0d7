''' <summary>
''' Settings shared by every request object: target host, bearer token, sandbox flag.
''' </summary>
Public Interface IGrabMartPOSRequest
    Property BaseUrl As String
    Property BearerToken As String
    Property isSandBox As Boolean

End Interface
