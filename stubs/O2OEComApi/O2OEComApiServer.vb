' Stand-in for the web store's admin REST API on 127.0.0.1 (index.php?route=rest/order_admin/...): the
' order status list, and order history entries that move an order to a status unless it is closed.
Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json.Linq

Namespace O2OEComApi
    Public Class O2OEComApiServer
        Private ReadOnly _listener As New HttpListener
        Private ReadOnly _adminId As String
        ''' <summary>Status id of each order; an order not seen yet is Pending (1).</summary>
        Public ReadOnly Orders As New Dictionary(Of String, String)
        Public ReadOnly Property BaseUrl As String

        Private Shared ReadOnly Statuses As New Dictionary(Of String, String) From {
            {"1", "Pending"}, {"2", "Processing Order"}, {"3", "Ready to Collect"}, {"5", "Complete"}, {"7", "Order Cancelled"}, {"8", "Not Collected"}}
        ''' <summary>Complete, Order Cancelled and Not Collected close an order.</summary>
        Private Shared ReadOnly Closed As String() = {"5", "7", "8"}

        Public Sub New(port As Integer, adminId As String)
            _adminId = adminId
            BaseUrl = $"http://127.0.0.1:{port}"
            _listener.Prefixes.Add(BaseUrl & "/")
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
            Dim route = ctx.Request.QueryString("route")
            Dim id = ctx.Request.QueryString("id")
            Console.WriteLine($"{ctx.Request.HttpMethod} {route} {id} {body}")
            If ctx.Request.Headers("x-oc-restadmin-id") <> _adminId Then
                Reply(ctx, 401, New JObject From {{"success", "false"}, {"error", "Unauthorized"}}) : Return
            End If
            Select Case route
                Case "rest/order_admin/orderStatusMaster"
                    Reply(ctx, 200, New JObject From {{"Success", "true"}, {"Data", New JArray(Statuses.Select(Function(s) New JObject From {{"order_status_id", s.Key}, {"language_id", "1"}, {"name", s.Value}}))}})
                Case "rest/order_admin/orderhistory", "rest/order_admin/orderstatus"
                    Dim req = JObject.Parse(If(body = "", "{}", body))
                    Dim target = If(CStr(req("order_status_id")), Statuses.FirstOrDefault(Function(s) s.Value = CStr(req("status"))).Key)
                    Dim current = If(Orders.ContainsKey(id), Orders(id), "1")
                    If target Is Nothing OrElse Not Statuses.ContainsKey(target) Then
                        Reply(ctx, 200, New JObject From {{"success", "false"}, {"error", "Unknown order status"}})
                    ElseIf Closed.Contains(current) Then
                        Reply(ctx, 200, New JObject From {{"success", "false"}, {"error", $"Order {id} is {Statuses(current)}"}})
                    Else
                        Orders(id) = target
                        Reply(ctx, 200, New JObject From {{"success", "true"}})
                    End If
                Case Else
                    Reply(ctx, 404, New JObject From {{"success", "false"}, {"error", "Unknown route"}})
            End Select
        End Sub

        Private Shared Sub Reply(ctx As HttpListenerContext, status As Integer, body As JObject)
            Dim bytes = Encoding.UTF8.GetBytes(body.ToString(Newtonsoft.Json.Formatting.None))
            ctx.Response.StatusCode = status
            ctx.Response.ContentType = "application/json"
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
            ctx.Response.Close()
        End Sub
    End Class

    Module Program
        ''' <summary>O2OEComApi.exe port adminId; Enter stops.</summary>
        Sub Main(args As String())
            Dim server As New O2OEComApiServer(CInt(If(args.Length > 0, args(0), "8092")), If(args.Length > 1, args(1), "admin"))
            server.Start()
            Console.WriteLine("Listening on " & server.BaseUrl)
            Console.ReadLine()
            server.Stop()
        End Sub
    End Module
End Namespace
