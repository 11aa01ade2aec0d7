' Mirrors the Givado manager for authentication, using the stored URL. The three order methods do
' not use the stored URL or token. Each creates a new O2OEComAPIServices, which takes its base URL
' and API key from shared settings. Each method returns the deserialized reply, and a WebException
' passes through to the caller. Every public constructor chains to the private one, so TLS 1.2 is
' set process-wide before any request.
Imports System.Net

Public Class O2OEComAPIManager
    Private _BearerToken As String
    Private _ApiUrl As String

    ''' <summary>
    ''' Changes the protocol for the whole process, not just this instance.
    ''' </summary>
    Private Sub New()
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
    End Sub

    Public Sub New(ApiUrl As String)
        Me.New
        _ApiUrl = ApiUrl
    End Sub

    ''' <summary>
    ''' The token is stored but never read by the O2OECom order methods below.
    ''' </summary>
    Public Sub New(ApiUrl As String, BearerToken As String)
        Me.New(ApiUrl)
        _BearerToken = BearerToken
    End Sub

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
    ''' Authenticates with an API key against the stored URL.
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
    ''' sRequestOrderID becomes the id query value of the request URL, so the base URL given to this
    ''' manager has no effect here.
    ''' </summary>
    Public Function UpdateOrderStatus(bodyRequest As O2OEComUpdateOrderStatus, sRequestOrderID As String) As O2OEComUpdateOrderStatusResult

        Dim UpdateOrderStatusService As New O2OEComAPIServices

        Dim apiResult As O2OEComUpdateOrderStatusResult = Nothing
        Try
            apiResult = UpdateOrderStatusService.BuildUpdateOrderStatus(bodyRequest, sRequestOrderID)
        Catch webEx As WebException
            ' bring possible error message up to upper method
            Throw webEx
        End Try

        Return apiResult
    End Function

    ''' <summary>
    ''' Same flow as UpdateOrderStatus, but against the order history route with a history body.
    ''' </summary>
    Public Function UpdateOrderHistory(bodyRequest As O2OEComUpdateOrderHistory, sRequestOrderID As String) As O2OEComUpdateOrderHistoryResult

        Dim UpdateOrderStatus As New O2OEComAPIServices

        Dim apiResult As O2OEComUpdateOrderHistoryResult = Nothing
        Try
            apiResult = UpdateOrderStatus.BuildUpdateOrderHistory(bodyRequest, sRequestOrderID)
        Catch webEx As WebException
            ' bring possible error message up to upper method
            Throw webEx
        End Try

        Return apiResult
    End Function

    ''' <summary>
    ''' Takes no input; fetches the list of order statuses through the same request path as the
    ''' updates.
    ''' </summary>
    Public Function GetOrderStatusMaster() As O2OEComGetOrderStatusMasterResult

        Dim BuildGetOrderStatusMaster As New O2OEComAPIServices

        Dim apiResult As O2OEComGetOrderStatusMasterResult = Nothing
        Try
            apiResult = BuildGetOrderStatusMaster.BuildGetOrderStatusMaster()
        Catch webEx As WebException
            ' bring possible error message up to upper method
            Throw webEx
        End Try

        Return apiResult
    End Function
End Class
