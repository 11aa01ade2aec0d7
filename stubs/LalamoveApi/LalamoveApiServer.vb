' Stand-in for the delivery service's v3 REST API (quotations, orders, drivers, cities), on 127.0.0.1.
' Each call must carry "hmac key:time:signature" signed with the secret given at start; quotations and
' orders are kept in memory, and an order moves through its statuses by the operator's commands.
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text
Imports Newtonsoft.Json.Linq

Namespace LalamoveApi
    Public Class LalamoveApiServer
        Private ReadOnly _listener As New HttpListener
        Private ReadOnly _key, _secret As String
        Private ReadOnly _quotations As New Dictionary(Of String, JObject)
        Private ReadOnly _orders As New Dictionary(Of String, JObject)
        Private _next As Integer = 1000
        Public ReadOnly Property BaseUrl As String

        ''' <summary>Prices per service type: base fare and fare per stop after the first, in MYR.</summary>
        Private Shared ReadOnly Fares As New Dictionary(Of String, Decimal()) From {
            {"MOTORCYCLE", {5D, 2D}}, {"CAR", {9D, 3D}}, {"VAN", {25D, 6D}}, {"4X4", {30D, 7D}}, {"TRUCK330", {60D, 10D}}, {"TRUCK550", {80D, 12D}}}

        Public Sub New(port As Integer, apiKey As String, apiSecret As String)
            _key = apiKey
            _secret = apiSecret
            BaseUrl = $"http://127.0.0.1:{port}/"
            _listener.Prefixes.Add(BaseUrl)
        End Sub

        Public Sub Start()
            _listener.Start()
            Dim t As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
            t.Start()
        End Sub

        Private Sub Serve()
            While _listener.IsListening
                Dim ctx As HttpListenerContext
                Try
                    ctx = _listener.GetContext()
                Catch ex As Exception
                    Return
                End Try
                Try
                    SyncLock _orders
                        Handle(ctx)
                    End SyncLock
                Catch ex As Exception
                    ' A request the stand-in cannot read gets 400 with the reason.
                    Console.WriteLine(ex.Message)
                    ctx.Response.StatusCode = 400
                    ctx.Response.Close()
                End Try
            End While
        End Sub

        Public Sub [Stop]()
            _listener.Close()
        End Sub

        ''' <summary>What the driver does: ASSIGN gives the order a driver, then PICKED_UP, COMPLETED or REJECTED.</summary>
        Public Function Advance(orderId As String, status As String) As Boolean
            SyncLock _orders
                If Not _orders.ContainsKey(orderId) Then Return False
                Dim o = _orders(orderId)
                If status = "ASSIGN" Then
                    o("driverId") = "D" & orderId
                    o("status") = "ON_GOING"
                Else
                    o("status") = status
                End If
                If status = "COMPLETED" Then
                    For Each dropOff In o("stops").Skip(1)
                        dropOff("POD")("status") = "DELIVERED"
                    Next
                End If
                Return True
            End SyncLock
        End Function

        Private Sub Handle(ctx As HttpListenerContext)
            Dim req = ctx.Request
            Dim body As String
            Using sr As New StreamReader(req.InputStream)
                body = sr.ReadToEnd()
            End Using
            Dim path = req.Url.AbsolutePath
            Console.WriteLine($"{req.HttpMethod} {path} {body}")
            If Not IsSigned(req, path, body) Then
                Reply(ctx, 401, ErrorBody("ERR_UNAUTHORIZED", "Signature does not match"))
                Return
            End If
            Dim parts = path.Trim("/"c).Split("/"c)   ' v3, resource, id, sub-resource, sub-id
            Dim resource = If(parts.Length > 1, parts(1), "")
            Dim id = If(parts.Length > 2, parts(2), Nothing)
            Select Case True
                Case resource = "cities" AndAlso req.HttpMethod = "GET"
                    ' The cities list is fixed in this stub: one city, Kuala Lumpur, offering
                    ' every service type in Fares with only the door-to-door request, whatever the
                    ' caller asks for. The real API lists each city it serves.
                    Reply(ctx, 200, New JObject From {{"data", New JArray(New JObject From {{"locode", "MY KUL"}, {"name", "Kuala Lumpur"},
                        {"services", New JArray(Fares.Keys.Select(Function(k) New JObject From {{"key", k}, {"description", k},
                            {"specialRequests", New JArray(New JObject From {{"name", "DOOR_TO_DOOR"}, {"description", "Door to door"}})}}))}})}})
                Case resource = "quotations" AndAlso req.HttpMethod = "POST"
                    Quote(ctx, JObject.Parse(body)("data"))
                Case resource = "quotations" AndAlso req.HttpMethod = "GET" AndAlso id IsNot Nothing
                    If _quotations.ContainsKey(id) Then Reply(ctx, 200, New JObject From {{"data", _quotations(id)}}) Else Reply(ctx, 404, ErrorBody("ERR_QUOTATION_NOT_FOUND", "No quotation " & id))
                Case resource = "orders" AndAlso req.HttpMethod = "POST" AndAlso id Is Nothing
                    PlaceOrder(ctx, JObject.Parse(body)("data"))
                Case resource = "orders" AndAlso id IsNot Nothing AndAlso Not _orders.ContainsKey(id)
                    Reply(ctx, 404, ErrorBody("ERR_ORDER_NOT_FOUND", "No order " & id))
                Case resource = "orders" AndAlso req.HttpMethod = "GET" AndAlso parts.Length = 3
                    Reply(ctx, 200, New JObject From {{"data", _orders(id)}})
                Case resource = "orders" AndAlso req.HttpMethod = "DELETE" AndAlso parts.Length = 3
                    If CStr(_orders(id)("status")) = "ASSIGNING_DRIVER" Then
                        _orders(id)("status") = "CANCELED"
                        Reply(ctx, 204, Nothing)
                    Else
                        Reply(ctx, 422, ErrorBody("ERR_CANCELLATION_FORBIDDEN", "Order is " & CStr(_orders(id)("status"))))
                    End If
                Case resource = "orders" AndAlso parts.Length = 5 AndAlso parts(3) = "drivers"
                    Driver(ctx, req.HttpMethod, _orders(id), parts(4))
                Case resource = "orders" AndAlso req.HttpMethod = "POST" AndAlso parts.Length = 4 AndAlso parts(3) = "priority-fee"
                    Dim price = _orders(id)("priceBreakdown")
                    Dim fee = Decimal.Parse(CStr(JObject.Parse(body)("data")("priorityFee")), Globalization.CultureInfo.InvariantCulture)
                    price("priorityFee") = fee.ToString(Globalization.CultureInfo.InvariantCulture)
                    price("total") = (Decimal.Parse(CStr(price("totalExcludePriorityFee")), Globalization.CultureInfo.InvariantCulture) + fee).ToString(Globalization.CultureInfo.InvariantCulture)
                    Reply(ctx, 200, New JObject From {{"data", _orders(id)}})
                Case Else
                    Reply(ctx, 404, ErrorBody("ERR_NOT_FOUND", req.HttpMethod & " " & path))
            End Select
        End Sub

        Private Sub Quote(ctx As HttpListenerContext, data As JToken)
            Dim service = CStr(data("serviceType"))
            Dim stops = CType(data("stops"), JArray)
            If Not Fares.ContainsKey(If(service, "")) Then
                Reply(ctx, 422, ErrorBody("ERR_INVALID_SERVICE_TYPE", "Unknown service type " & service)) : Return
            End If
            If stops Is Nothing OrElse stops.Count < 2 Then
                Reply(ctx, 422, ErrorBody("ERR_INSUFFICIENT_STOPS", "At least two stops")) : Return
            End If
            ' The price comes from fixed fares per stop and ignores the route. For example, CAR
            ' with three stops gives 9 + 3 × 2 = 15 MYR. The real API prices by the route's
            ' distance, and orders here always report a distance of "0" m.
            Dim total = Fares(service)(0) + Fares(service)(1) * (stops.Count - 1)
            _next += 1
            Dim q = CType(data.DeepClone(), JObject)
            q("quotationId") = "Q" & _next
            q("expiresAt") = DateTime.UtcNow.AddMinutes(5).ToString("o")
            If q("scheduleAt") Is Nothing OrElse q("scheduleAt").Type = JTokenType.Null Then q("scheduleAt") = DateTime.UtcNow.ToString("o")
            For i = 0 To stops.Count - 1
                q("stops")(i)("stopId") = "S" & _next & "-" & i
            Next
            Dim amount = total.ToString(Globalization.CultureInfo.InvariantCulture)
            q("priceBreakdown") = New JObject From {{"base", amount}, {"totalExcludePriorityFee", amount}, {"total", amount}, {"currency", "MYR"}}
            _quotations(CStr(q("quotationId"))) = q
            Reply(ctx, 201, New JObject From {{"data", q}})
        End Sub

        Private Sub PlaceOrder(ctx As HttpListenerContext, data As JToken)
            Dim qid = CStr(data("quotationId"))
            If qid Is Nothing OrElse Not _quotations.ContainsKey(qid) Then
                Reply(ctx, 422, ErrorBody("ERR_INVALID_QUOTATION_ID", "No quotation " & qid)) : Return
            End If
            Dim q = _quotations(qid)
            If CDate(q("expiresAt")) < DateTime.UtcNow Then
                Reply(ctx, 422, ErrorBody("ERR_QUOTATION_EXPIRED", "Quotation " & qid & " expired")) : Return
            End If
            _next += 1
            Dim o As New JObject From {{"orderId", "O" & _next}, {"quotationId", qid}, {"priceBreakdown", q("priceBreakdown").DeepClone()},
                {"driverId", ""}, {"shareLink", BaseUrl & "share/O" & _next}, {"status", "ASSIGNING_DRIVER"},
                {"distance", New JObject From {{"value", "0"}, {"unit", "m"}}}, {"stops", q("stops").DeepClone()}, {"metadata", data("metadata")}}
            ' Each drop-off stop carries its proof of delivery, pending until the order is completed.
            For Each dropOff In o("stops").Skip(1)
                dropOff("POD") = New JObject From {{"status", "PENDING"}}
            Next
            _orders(CStr(o("orderId"))) = o
            _quotations.Remove(qid)
            Reply(ctx, 201, New JObject From {{"data", o}})
        End Sub

        Private Sub Driver(ctx As HttpListenerContext, method As String, order As JObject, driverId As String)
            If CStr(order("driverId")) <> driverId OrElse driverId = "" Then
                Reply(ctx, 404, ErrorBody("ERR_DRIVER_NOT_FOUND", "Driver " & driverId & " is not on the order")) : Return
            End If
            If method = "GET" Then
                ' The driver details are fixed in this stub: the phone is made up, the photo is
                ' empty and the coordinates are always the same point with the current time. The
                ' real API returns the assigned driver's actual details and location.
                Reply(ctx, 200, New JObject From {{"data", New JObject From {{"driverId", driverId}, {"name", "Driver " & driverId},
                    {"phone", "+60100000000"}, {"plateNumber", "W" & driverId}, {"photo", ""},
                    {"coordinates", New JObject From {{"lat", "3.1390"}, {"lng", "101.6869"}, {"updatedAt", DateTime.UtcNow.ToString("o")}}}}}})
            ElseIf method = "DELETE" AndAlso CStr(order("status")) = "ON_GOING" Then
                order("driverId") = ""
                order("status") = "ASSIGNING_DRIVER"
                Reply(ctx, 204, Nothing)
            Else
                Reply(ctx, 422, ErrorBody("ERR_CHANGE_DRIVER_FORBIDDEN", "Order is " & CStr(order("status"))))
            End If
        End Sub

        Private Function IsSigned(req As HttpListenerRequest, path As String, body As String) As Boolean
            Dim auth = If(req.Headers("Authorization"), "")
            If Not auth.StartsWith("hmac ") Then Return False
            Dim parts = auth.Substring(5).Split(":"c)
            If parts.Length <> 3 OrElse parts(0) <> _key Then Return False
            Dim raw = parts(1) & vbCrLf & req.HttpMethod & vbCrLf & path & vbCrLf & vbCrLf & body
            Using h As New HMACSHA256(Encoding.ASCII.GetBytes(_secret))
                Dim sig = String.Concat(h.ComputeHash(Encoding.ASCII.GetBytes(raw)).Select(Function(b) b.ToString("x2")))
                If sig = parts(2) Then Return True
            End Using
            ' Environment.NewLine, which the v3 client signs with, is a line feed alone under Mono.
            raw = raw.Replace(vbCrLf, vbLf)
            Using h As New HMACSHA256(Encoding.ASCII.GetBytes(_secret))
                Return String.Concat(h.ComputeHash(Encoding.ASCII.GetBytes(raw)).Select(Function(b) b.ToString("x2"))) = parts(2)
            End Using
        End Function

        Private Shared Function ErrorBody(id As String, message As String) As JObject
            Return New JObject From {{"errors", New JArray(New JObject From {{"id", id}, {"message", message}})}}
        End Function

        Private Shared Sub Reply(ctx As HttpListenerContext, status As Integer, body As JObject)
            ctx.Response.StatusCode = status
            If body IsNot Nothing Then
                Dim bytes = Encoding.UTF8.GetBytes(body.ToString(Newtonsoft.Json.Formatting.None))
                ctx.Response.ContentType = "application/json"
                ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
            End If
            ctx.Response.Close()
        End Sub
    End Class
End Namespace
