' Wraps the Givado service calls behind one object that holds a base URL and, optionally, a bearer
' token. Each public method builds a one-shot service object from the stored values and runs its
' request. The result comes back as a deserialized object, and a WebException passes straight
' through to the caller. Every public constructor chains to the private one, so TLS 1.2 is set
' before any request is made.
Imports System.Net

Public Class GivadoAPIManager
    Private _BearerToken As String
    Private _ApiUrl As String
    ''' <summary>
    ''' Sets the process-wide ServicePointManager protocol, so this choice also affects every other
    ''' connection the application opens after construction.
    ''' </summary>
    Private Sub New()
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
    End Sub

    Public Sub New(ApiUrl As String)
        Me.New
        _ApiUrl = ApiUrl
    End Sub

    ''' <summary>
    ''' The token is only read by UpdateOrderStatus; an instance built with the one-argument
    ''' constructor passes Nothing as the token there.
    ''' </summary>
    Public Sub New(ApiUrl As String, BearerToken As String)
        Me.New(ApiUrl)
        _BearerToken = BearerToken
    End Sub

    ''' <summary>
    ''' Authenticates with a username and password against the stored base URL.
    ''' </summary>
    Public Function GetAPIAuthentication(username As String, password As String) As POST_ApiAuthentication_Result
        Dim AuthenticationAPIService As New AuthenticationAPIService(_ApiUrl, username, password)

        Dim apiResult As POST_ApiAuthentication_Result = Nothing
        Try
            apiResult = AuthenticationAPIService.DoAPIRequest()
        Catch webEx As WebException
            ' bring possible error message up to upper method
            Throw webEx
        End Try

        Return apiResult
    End Function

    ''' <summary>
    ''' Authenticates with a single API key instead of username and password.
    ''' </summary>
    Public Function GetAPIAuthentication(paramAPIKey As String) As POST_ApiAuthentication_Result
        Dim AuthenticationAPIService As New AuthenticationAPIService(_ApiUrl, paramAPIKey)

        Dim apiResult As POST_ApiAuthentication_Result = Nothing
        Try
            apiResult = AuthenticationAPIService.DoAPIRequest()
        Catch webEx As WebException
            ' bring possible error message up to upper method
            Throw webEx
        End Try

        Return apiResult
    End Function
    ''' <summary>
    ''' Uses the bearer token given to the constructor; the token is never fetched or refreshed
    ''' here.
    ''' </summary>
    Public Function UpdateOrderStatus(bodyRequest As GivadoUpdateOrderStatus) As GivadoUpdateOrderStatusResult
        Dim UpdateOrderStatusService As New UpdateOrderStatusAPIService(_ApiUrl, _BearerToken)

        Dim apiResult As GivadoUpdateOrderStatusResult = Nothing
        Try
            apiResult = UpdateOrderStatusService.DoAPIRequest(bodyRequest)
        Catch webEx As WebException
            ' bring possible error message up to upper method
            Throw webEx
        End Try

        Return apiResult
    End Function

End Class
