Imports Newtonsoft.Json
Imports System.Net

Public Class AuthenticationAPIService
    Public Property Username As String
    Public Property Password As String
    Public Property ApiKey As String
    Public Property ApiUrl As String

    Public Sub New(pApiUrl As String, pUsername As String, pPassword As String)
        ApiUrl = pApiUrl
        Username = pUsername
        Password = pPassword
    End Sub

    ''' <summary>
    ''' Username and Password are set to empty strings rather than left as Nothing.
    ''' </summary>
    Public Sub New(pApiUrl As String, pApiKey As String)
        ApiUrl = pApiUrl
        ApiKey = pApiKey
        Username = String.Empty
        Password = String.Empty
    End Sub

    'Call functions
    Public Function DoAPIRequest() As POST_ApiAuthentication_Result
        Dim LResult As String = DoAuthenticationRequest(ApiUrl)
        Return Newtonsoft.Json.JsonConvert.DeserializeObject(Of POST_ApiAuthentication_Result)(LResult)
    End Function

    ''' <summary>
    ''' The relative path is resolved against BaseAddress. A base URL that has a path needs a
    ''' trailing slash, or its last segment is replaced.
    ''' </summary>
    Private Function DoAuthenticationRequest(baseApiUrl As String) As String
        Using LWebClient As New System.Net.WebClient
        LWebClient.BaseAddress = baseApiUrl

        Dim LApiUrl As String = "oauth2/token/client_credentials"
        Dim LMethod As String = "POST"

        Dim LapiPostData As String = "" 'data depending on the API

        LWebClient.Headers.Add(HttpRequestHeader.ContentType, "application/json")

        ' ApiKey must already be Base64. With the username/password constructor it is Nothing, and
        ' the header carries the Base64 of Username:Password instead.
        LWebClient.Headers.Add(HttpRequestHeader.Authorization, "Basic " & If(ApiKey, GetBase64AuthCode()))


        ' Posts an empty body. WebClient throws WebException on an error status.
        Return LWebClient.UploadString(LApiUrl, LapiPostData)
        End Using

    End Function

    Private Function GetBase64AuthCode() As String 'BASE64(CLIENT_ID and CLIENT_SECRET).
        Dim LSeparator As String = ":"
        Dim LUsername As String = Username
        Dim LPassword As String = Password
        Dim LApiKey As String = LUsername & LSeparator & LPassword

        ' For example, "id:secret" becomes "aWQ6c2VjcmV0".
        Dim LByteStream As Byte() = Text.Encoding.UTF8.GetBytes(LApiKey)
        Return Convert.ToBase64String(LByteStream) 'The key we need to pass for authentication.
    End Function

End Class
