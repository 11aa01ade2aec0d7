' Stand-in for the delivery platform's partner API (OAuth2 token endpoint and the partner order endpoints that
' SmartGrabMartPOSAPI calls). An HTTP server on 127.0.0.1 that issues bearer tokens, holds orders in memory and
' applies each call to them. Orders, states and rules are this stand-in's own.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class GrabMartApiServer
    Public Const CancelLimitPerDay As Integer = 3
    Private Shared ReadOnly DeliverySteps As String() = {"ACCEPTED", "DRIVER_ALLOCATED", "COLLECTED", "DELIVERED"}
    Private Shared ReadOnly DeliveryStateNames As String() = {"Accepted", "FindDriver", "Collected", "Delivered"}
    Private Shared ReadOnly PauseDurations As New Dictionary(Of String, TimeSpan) From {
        {"30m", TimeSpan.FromMinutes(30)}, {"1h", TimeSpan.FromHours(1)}, {"24h", TimeSpan.FromHours(24)}}
    Private Shared ReadOnly CancelReasons As JArray = JArray.Parse(
        "[{""code"":""1001"",""reason"":""Items are unavailable""},{""code"":""1002"",""reason"":""Too many orders now""},{""code"":""1003"",""reason"":""Shop is closed""}]")

    Private ReadOnly listener As New HttpListener
    Private ReadOnly clientId, clientSecret As String
    Private ReadOnly tokens As New Dictionary(Of String, Date)
    Private ReadOnly orders As New Dictionary(Of String, JObject)
    Private ReadOnly pausedUntil As New Dictionary(Of String, Date)
    Private ReadOnly cancelled As New Dictionary(Of String, Integer)

    Public ReadOnly Property BaseUrl As String

    Public Sub New(port As Integer, clientId As String, clientSecret As String, ordersJson As String)
        Me.clientId = clientId
        Me.clientSecret = clientSecret
        For Each o As JObject In JArray.Parse(ordersJson)
            orders(o.Value(Of String)("orderID")) = o
        Next
        BaseUrl = $"http://127.0.0.1:{port}"
        listener.Prefixes.Add(BaseUrl & "/")
    End Sub

    Public Sub Start()
        listener.Start()
        Dim t As New Thread(AddressOf Serve) With {.IsBackground = True}
        t.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Serve()
        While listener.IsListening
            Dim ctx As HttpListenerContext
            Try
                ctx = listener.GetContext()
            Catch ex As Exception
                Return
            End Try
            Dim body As String = New StreamReader(ctx.Request.InputStream).ReadToEnd()
            Dim status As Integer = 200, reply As JToken = New JObject
            Try
                SyncLock orders
                    reply = Handle(ctx.Request, If(body = "", New JObject, JObject.Parse(body)), status)
                End SyncLock
            Catch ex As Exception
                status = 400 : reply = New JObject From {{"message", ex.Message}}
            End Try
            If status <> 200 AndAlso reply.Type = JTokenType.String Then reply = New JObject From {{"message", reply}}
            Console.WriteLine($"{ctx.Request.HttpMethod} {ctx.Request.RawUrl} -> {status}")
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(reply.ToString(Formatting.None))
            ctx.Response.StatusCode = status
            ctx.Response.ContentType = "application/json"
            ctx.Response.Headers.Add("X-Request-ID", Guid.NewGuid().ToString())
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
            ctx.Response.Close()
        End While
    End Sub

    ' Carries out one call; status is set for any answer but 200.
    Private Function Handle(req As HttpListenerRequest, body As JObject, ByRef status As Integer) As JToken
        Dim path As String = req.Url.AbsolutePath
        If path = "/grabid/v1/oauth2/token" AndAlso req.HttpMethod = "POST" Then
            If body.Value(Of String)("client_id") <> clientId OrElse body.Value(Of String)("client_secret") <> clientSecret OrElse
               body.Value(Of String)("grant_type") <> "client_credentials" OrElse body.Value(Of String)("scope") <> "mart.partner_api" Then
                status = 401 : Return "invalid_client"
            End If
            Dim token As String = Guid.NewGuid().ToString("N")
            tokens(token) = Date.UtcNow.AddHours(1)
            Return New JObject From {{"access_token", token}, {"token_type", "Bearer"}, {"expires_in", 3600}}
        End If

        For Each m In {"/grabmart-sandbox", "/grabmart"}
            If path.StartsWith(m & "/partner/v1/") Then path = path.Substring(m.Length) : Exit For
        Next
        If Not path.StartsWith("/partner/v1/") Then status = 404 : Return "no such endpoint"
        Dim auth As String = If(req.Headers("Authorization"), "")
        Dim expiry As Date
        If Not auth.StartsWith("Bearer ") OrElse Not tokens.TryGetValue(auth.Substring(7), expiry) OrElse expiry < Date.UtcNow Then
            status = 401 : Return "invalid or expired token"
        End If

        Dim q = req.QueryString
        Dim order As JObject = Nothing
        Dim id As String = If(q("orderId"), If(body.Value(Of String)("orderId"), body.Value(Of String)("orderID")))
        If path.StartsWith("/partner/v1/orders/") AndAlso path <> "/partner/v1/orders/mark" Then id = path.Substring(19)
        If id IsNot Nothing AndAlso Not orders.TryGetValue(id, order) Then status = 404 : Return "order not found"
        Dim state As String = order?.Value(Of String)("orderState")

        Select Case req.HttpMethod & " " & If(order IsNot Nothing AndAlso path.StartsWith("/partner/v1/orders/") AndAlso path <> "/partner/v1/orders/mark", "/partner/v1/orders/{id}", path)
            Case "GET /partner/v1/orders"
                Dim ids As String() = q.GetValues("orderIDs")
                Dim found As IEnumerable(Of JObject) = orders.Values.Where(Function(o) o.Value(Of String)("merchantID") = q("merchantId"))
                If ids IsNot Nothing Then Return New JObject From {{"orders", New JArray(found.Where(Function(o) ids.Contains(o.Value(Of String)("orderID"))))}, {"more", False}}
                Dim day As Date = Date.ParseExact(q("Date"), "yyyy-MM-dd", Nothing)
                Dim page As Integer = Math.Max(1, CInt(q("page")))
                found = found.Where(Function(o) o.Value(Of Date)("orderTime").Date = day).OrderBy(Function(o) o.Value(Of Date)("orderTime"))
                Return New JObject From {{"orders", New JArray(found.Skip((page - 1) * 10).Take(10))}, {"more", found.Count() > page * 10}}

            Case "POST /partner/v1/order/prepare"
                If state <> "PENDING" Then status = 409 : Return $"order is {state}"
                order("orderState") = If(body.Value(Of String)("toState") = "Accepted", "ACCEPTED", "REJECTED")

            Case "PUT /partner/v1/orders/{id}"
                If state <> "PENDING" AndAlso state <> "ACCEPTED" Then status = 409 : Return $"order is {state}"
                Dim edited As JObject = If(body.Value(Of Boolean)("onlyRecalculate"), CType(order.DeepClone(), JObject), order)
                Dim items As JArray = edited("items")
                For Each change As JObject In body("items")
                    Dim item = items.FirstOrDefault(Function(i) i.Value(Of String)("id") = change.Value(Of String)("id"))
                    If item Is Nothing Then status = 400 : Return $"no item {change("id")} in the order"
                    If change.Value(Of String)("status") = "DELETED" Then
                        item.Remove()
                    Else
                        item("quantity") = change("quantity") : item("price") = change("price")
                    End If
                Next
                Dim subtotal As Integer = items.Sum(Function(i) i.Value(Of Integer)("quantity") * i.Value(Of Integer)("price"))
                edited("price")("total") = edited("price").Value(Of Integer)("total") - edited("price").Value(Of Integer)("subtotal") + subtotal
                edited("price")("subtotal") = subtotal
                Return edited("price")

            Case "PUT /partner/v1/order/readytime"
                Dim est As JObject = order("orderReadyEstimation")
                Dim newTime As Date = body.Value(Of Date)("newOrderReadyTime")
                If state <> "ACCEPTED" OrElse Not est.Value(Of Boolean)("allowChange") Then status = 409 : Return "ready time can't be changed"
                If newTime > est.Value(Of Date)("maxOrderReadyTime") Then status = 400 : Return "later than the latest ready time"
                est("newOrderReadyTime") = newTime

            Case "POST /partner/v1/orders/mark"
                If state <> "ACCEPTED" AndAlso state <> "DRIVER_ALLOCATED" Then status = 409 : Return $"order is {state}"
                If body.Value(Of Integer)("markStatus") <> 1 Then status = 400 : Return "unknown mark status"
                order("markStatus") = body("markStatus")

            Case "POST /partner/v1/order/delivery"
                Dim from As Integer = Array.IndexOf(DeliveryStateNames, body.Value(Of String)("fromState"))
                Dim [to] As Integer = Array.IndexOf(DeliveryStateNames, body.Value(Of String)("toState"))
                If from < 0 OrElse DeliverySteps(from) <> state OrElse [to] <> from + 1 Then status = 409 : Return $"order is {state}"
                order("orderState") = DeliverySteps([to])

            Case "GET /partner/v1/order/cancelable"
                Return Cancelable(order, q("merchantId"), status)

            Case "PUT /partner/v1/order/cancel"
                Dim check As JObject = Cancelable(order, body.Value(Of String)("merchantID"), status)
                If status <> 200 Then Return check
                If Not check.Value(Of Boolean)("cancelAble") Then status = 409 : Return check.Value(Of String)("nonCancellationReason")
                If Not CancelReasons.Any(Function(r) r.Value(Of String)("code") = body.Value(Of String)("cancelCode")) Then status = 400 : Return "unknown cancel code"
                order("orderState") = "CANCELLED"
                cancelled(order.Value(Of String)("merchantID")) = CancelCount(order.Value(Of String)("merchantID")) + 1
                Return New JObject From {{"cancelAble", True}, {"nonCancellationReason", ""}}

            Case "PUT /partner/v1/merchant/pause"
                Dim merchant As String = body.Value(Of String)("merchantID")
                Dim until As Date
                Dim paused As Boolean = pausedUntil.TryGetValue(merchant, until) AndAlso until > Date.UtcNow
                If body.Value(Of Boolean)("isPause") Then
                    If Not PauseDurations.ContainsKey(body.Value(Of String)("duration")) Then status = 400 : Return "duration must be 30m, 1h or 24h"
                    If paused Then status = 409 : Return "store is already paused"
                    pausedUntil(merchant) = Date.UtcNow.Add(PauseDurations(body.Value(Of String)("duration")))
                Else
                    If Not paused Then status = 409 : Return "store is not paused"
                    pausedUntil.Remove(merchant)
                End If

            Case Else
                status = 404 : Return "no such endpoint"
        End Select
        Return New JObject
    End Function

    ' An order can be cancelled by its merchant until it is collected, within the merchant's daily limit.
    Private Function Cancelable(order As JObject, merchantId As String, ByRef status As Integer) As JObject
        If order Is Nothing OrElse order.Value(Of String)("merchantID") <> merchantId Then status = 404 : Return New JObject From {{"message", "order not found"}}
        Dim reason As String = ""
        If Not {"PENDING", "ACCEPTED", "DRIVER_ALLOCATED"}.Contains(order.Value(Of String)("orderState")) Then
            reason = $"order is {order.Value(Of String)("orderState")}"
        ElseIf CancelCount(merchantId) >= CancelLimitPerDay Then
            reason = "daily cancellation limit reached"
        End If
        Return New JObject From {{"cancelAble", reason = ""}, {"nonCancellationReason", reason}, {"limitType", "daily"},
            {"limitTimes", CancelLimitPerDay}, {"cancelReasons", If(reason = "", CancelReasons, New JArray)}}
    End Function

    Private Function CancelCount(merchantId As String) As Integer
        Dim n As Integer
        cancelled.TryGetValue(merchantId, n)
        Return n
    End Function
End Class
