' Talks to the O2OECom REST admin routes. Each Build method serializes its body to JSON and
' appends a route, plus the order id where needed, to the shared base URL. It sends the request
' through O2OEComAPIRequest and deserializes the reply text into the matching result type. Every
' request uses PUT with JSON headers and the API key header.
Imports Newtonsoft.Json
Imports System.Net
Public Class O2OEComAPIServices
    Public Function BuildUpdateOrderStatus(body As O2OEComUpdateOrderStatus, OrderID As String) As O2OEComUpdateOrderStatusResult
        Dim jsonDataBody As String = JsonConvert.SerializeObject(body)
        ' For OrderID "15" the URL is the base followed by
        ' "/index.php?route=rest/order_admin/orderstatus&id=15"; the id is concatenated without
        ' escaping.
        Dim RequestAPIUrl As String = O2OEComApiUrl.O2OECom_BASE_API_URL + "/index.php?route=rest/order_admin/orderstatus&id=" & OrderID
        Dim apiResponse As String = O2OEComAPIRequest(jsonDataBody, RequestAPIUrl)

        Return JsonConvert.DeserializeObject(Of O2OEComUpdateOrderStatusResult)(apiResponse)
    End Function

    Public Function BuildUpdateOrderHistory(body As O2OEComUpdateOrderHistory, OrderID As String) As O2OEComUpdateOrderHistoryResult
        Dim jsonDataBody As String = JsonConvert.SerializeObject(body)
        Dim RequestAPIUrl As String = O2OEComApiUrl.O2OECom_BASE_API_URL + "/index.php?route=rest/order_admin/orderhistory&id=" & OrderID
        Dim apiResponse As String = O2OEComAPIRequest(jsonDataBody, RequestAPIUrl)

        Return JsonConvert.DeserializeObject(Of O2OEComUpdateOrderHistoryResult)(apiResponse)
    End Function

    Public Function BuildGetOrderStatusMaster() As O2OEComGetOrderStatusMasterResult
        Dim RequestAPIUrl As String = O2OEComApiUrl.O2OECom_BASE_API_URL + "/index.php?route=rest/order_admin/orderStatusMaster"
        ' Even this read is sent as a PUT, with an empty string as the body.
        Dim apiResponse As String = O2OEComAPIRequest("", RequestAPIUrl)

        Return JsonConvert.DeserializeObject(Of O2OEComGetOrderStatusMasterResult)(apiResponse)
    End Function

    ''' <summary>
    ''' UploadString returns the reply body as text and raises WebException on an error status,
    ''' which the manager methods pass on.
    ''' </summary>
    Private Function O2OEComAPIRequest(jsonDataBody As String, RequestAPIUrl As String) As String
        Using webClient As New WebClient()

        ' The method is fixed, so every route above is called with PUT.
        Dim method As String = "PUT"
        webClient.Headers.Add(HttpRequestHeader.ContentType, "application/json")
        webClient.Headers.Add(HttpRequestHeader.Accept, "application/json")
        ' Authentication here is the API key header from DefaultSetting, not a bearer token.
        webClient.Headers.Add("x-oc-restadmin-id", DefaultSetting.sO2OEcomAPIKey)
        Return webClient.UploadString(RequestAPIUrl, method, jsonDataBody)
        End Using
    End Function
End Class
