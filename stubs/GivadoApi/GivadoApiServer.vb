' Stand-in for the online-order platform's POS API on 127.0.0.1: a client-credentials token for the
' licence key given at start, and order status updates that move each order forward or refuse the move;
' also its older command API for PIN pickup orders (login, updateorder), posted to the base address.
Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json.Linq

Namespace GivadoApi
    Public Class GivadoApiServer
        Private ReadOnly _listener As New HttpListener
        Private ReadOnly _apiKey As String
        Private ReadOnly _tokens As New HashSet(Of String)
        ''' <summary>Status of each order by its platform order number; an order not seen yet is NEW.</summary>
        Public ReadOnly Orders As New Dictionary(Of String, String)
        Public ReadOnly Property BaseUrl As String

        ''' <summary>The moves allowed from each status; Delivered, UnDelivered and Cancelled are final.</summary>
        Private Shared ReadOnly Moves As New Dictionary(Of String, String()) From {
            {"NEW", {"Processing", "Cancelled"}},
            {"Processing", {"ReadyToShip", "ReadyToPickUp", "ToSelfPickup", "Cancelled"}},
            {"ReadyToShip", {"Shipping", "ToSelfPickup", "Cancelled"}},
            {"Shipping", {"Delivered", "UnDelivered", "Cancelled"}},
            {"ToSelfPickup", {"ReadyToPickUp", "Cancelled"}},
            {"ReadyToPickUp", {"Delivered", "Cancelled"}}}

        ''' <summary>The moves of a PIN pickup order; COLLECTED, REJECTED and NOTCOLLECT are final.</summary>
        Private Shared ReadOnly PinMoves As New Dictionary(Of String, String()) From {
            {"NEW", {"PROCESSING", "REJECTED"}},
            {"PROCESSING", {"READYCOLLECT", "REJECTED"}},
            {"READYCOLLECT", {"COLLECTED", "NOTCOLLECT", "REJECTED"}}}

        Public Sub New(port As Integer, apiKey As String)
            _apiKey = apiKey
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
                    SyncLock Orders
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

        Private Sub Handle(ctx As HttpListenerContext)
            Dim body As String
            Using sr As New StreamReader(ctx.Request.InputStream)
                body = sr.ReadToEnd()
            End Using
            Dim auth = If(ctx.Request.Headers("Authorization"), "")
            Console.WriteLine($"{ctx.Request.HttpMethod} {ctx.Request.Url.AbsolutePath} {body}")
            Select Case ctx.Request.Url.AbsolutePath.TrimStart("/"c)
                Case "oauth2/token/client_credentials"
                    If auth <> "Basic " & _apiKey Then
                        Reply(ctx, 401, New JObject From {{"success", 0}, {"error", "invalid client"}}) : Return
                    End If
                    Dim token = Guid.NewGuid().ToString("N")
                    ' Tokens stay in the set for as long as the server runs and are never checked
                    ' against the 3600 seconds returned, so an old token keeps working here,
                    ' unlike an OAuth2 server, which refuses a token once its expires_in has
                    ' passed.
                    _tokens.Add(token)
                    Reply(ctx, 200, New JObject From {{"success", 1}, {"data", New JObject From {{"access_token", token}, {"expires_in", 3600}, {"token_type", "Bearer"}}}})
                Case "orderStatusUpdate"
                    If Not auth.StartsWith("Bearer ") OrElse Not _tokens.Contains(auth.Substring(7)) Then
                        Reply(ctx, 401, New JObject From {{"success", 0}, {"error", "invalid token"}}) : Return
                    End If
                    Dim req = JObject.Parse(body)
                    Dim status = CStr(req("status"))
                    Dim numbers = req("orderList").Select(Function(o) CStr(o("eCommOrderNumber"))).ToList()
                    Dim refused = numbers.FirstOrDefault(Function(n) Not Moves.ContainsKey(Current(n)) OrElse Not Moves(Current(n)).Contains(status))
                    If refused IsNot Nothing Then
                        Reply(ctx, 200, New JObject From {{"success", 0}, {"status", Current(refused)}, {"error", $"Order {refused} cannot move from {Current(refused)} to {status}"}})
                        Return
                    End If
                    For Each n In numbers
                        Orders(n) = status
                    Next
                    Reply(ctx, 200, New JObject From {{"success", 1}, {"status", status}, {"data", New JArray(numbers)}})
                Case ""
                    Dim req = JObject.Parse(body)
                    Dim fail = Function(code As String, message As String) New JObject From {{"status", "fail"}, {"statuscode", code}, {"statusMsg", message}}
                    Select Case CStr(req("cmd"))
                        Case "login"
                            If CStr(req("pwd")) <> _apiKey Then
                                Reply(ctx, 200, fail("401", "Invalid user or password")) : Return
                            End If
                            Dim session = Guid.NewGuid().ToString("N")
                            _tokens.Add(session)
                            Reply(ctx, 200, New JObject From {{"status", "pass"}, {"statuscode", "200"}, {"userid", req("userid")}, {"sessioncode", session}})
                        Case "updateorder"
                            Dim id = CStr(req("orderid")), status = CStr(req("orderstatus"))
                            If Not _tokens.Contains(CStr(req("sessioncode"))) Then
                                Reply(ctx, 200, fail("401", "Session expired"))
                            ElseIf Not PinMoves.ContainsKey(Current(id)) OrElse Not PinMoves(Current(id)).Contains(status) Then
                                Reply(ctx, 200, fail("409", $"Order {id} cannot move from {Current(id)} to {status}"))
                            Else
                                Orders(id) = status
                                Reply(ctx, 200, New JObject From {{"status", "pass"}, {"statuscode", "200"}, {"orderid", id}, {"orderstatus", status}, {"cmd", "updateorder"}})
                            End If
                        Case Else
                            Reply(ctx, 200, fail("400", "Unknown command"))
                    End Select
                Case Else
                    Reply(ctx, 404, New JObject From {{"success", 0}, {"error", "not found"}})
            End Select
        End Sub

        Private Function Current(orderNumber As String) As String
            Return If(Orders.ContainsKey(orderNumber), Orders(orderNumber), "NEW")
        End Function

        Private Shared Sub Reply(ctx As HttpListenerContext, status As Integer, body As JObject)
            Dim bytes = Encoding.UTF8.GetBytes(body.ToString(Newtonsoft.Json.Formatting.None))
            ctx.Response.StatusCode = status
            ctx.Response.ContentType = "application/json"
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
            ctx.Response.Close()
        End Sub
    End Class

    Module Program
        ''' <summary>GivadoApi.exe port licenceKey; Enter stops.</summary>
        Sub Main(args As String())
            Dim server As New GivadoApiServer(CInt(If(args.Length > 0, args(0), "8091")), If(args.Length > 1, args(1), "key"))
            server.Start()
            Console.WriteLine("Listening on " & server.BaseUrl)
            Console.ReadLine()
            server.Stop()
        End Sub
    End Module
End Namespace
