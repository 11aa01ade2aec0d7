' Sends a Givado order status update. DoAPIRequest hands the body to UpdateOrderStatus, which sets
' JSON headers and the bearer token. It then posts to the orderStatusUpdate path relative to the
' base URL kept by BearerAPIBaseService. The reply text is deserialized into
' GivadoUpdateOrderStatusResult.
Imports Newtonsoft.Json
Imports System.Net


Public Class UpdateOrderStatusAPIService
    Inherits BearerAPIBaseService

    Sub New(ApiUrl As String, BearerToken As String)
        MyBase.New(ApiUrl, BearerToken)
    End Sub

    Public Function DoAPIRequest(body As GivadoUpdateOrderStatus) As GivadoUpdateOrderStatusResult
        Dim apiResponse As String = UpdateOrderStatus(body)
        Dim apiResult As GivadoUpdateOrderStatusResult = JsonConvert.DeserializeObject(Of GivadoUpdateOrderStatusResult)(apiResponse)

        Return apiResult
    End Function

    Private Function UpdateOrderStatus(UpdateOrderStatusAPI As GivadoUpdateOrderStatus) As String
        ' A missing body fails with ArgumentException before any network call.
        If UpdateOrderStatusAPI Is Nothing Then Throw New ArgumentException("UpdateOrderStatusAPI is Nothing. Can not process online order without UpdateOrderStatusAPI information.")

        'Prepare Web Client
        Using webClient As New WebClient()
        ' The relative path is resolved against this, so a base ending in "/api/" gives
        ' ".../api/orderStatusUpdate", while "/api" gives ".../orderStatusUpdate".
        webClient.BaseAddress = _baseApiUrl

        Dim REQUEST_URL As String = GivadoApiUrl.UPDATE_ORDERSTATUS_REQUEST_URL
        Dim jsonBody As String = JsonConvert.SerializeObject(UpdateOrderStatusAPI)

        'Adding Web Client Header
        webClient.Headers.Add(HttpRequestHeader.ContentType, "application/json")
        webClient.Headers.Add(HttpRequestHeader.Accept, "application/json")

        'Web Client Add Header Bearer Token
        webClient.AddBearerTokenAuthentication(_bearerToken)

        ' This UploadString overload sends POST; an error status raises WebException.
        Dim response As String = webClient.UploadString(REQUEST_URL, jsonBody)

        Return response
        End Using
    End Function
End Class
