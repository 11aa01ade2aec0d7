''' <summary>
''' Abstract base that stores a base API URL and a bearer token, both set once by the constructor,
''' for derived services to use.
''' </summary>
Public MustInherit Class BearerAPIBaseService

    Protected _bearerToken As String
    Protected _baseApiUrl As String

    Public Sub New(BaseApiUrl As String, BearerToken As String)
        _bearerToken = BearerToken
        _baseApiUrl = BaseApiUrl
    End Sub

End Class
