' Stand-in for the Xilnex retail API as TouchFNB's SmartXilnexManager calls it (/logic/v2/...): sales
' invoices, sales by id, payments, returns, voucher redemption, shipments and sales orders (create,
' update, post to invoice, cancel). It checks the appid/token/auth headers against the keys it was
' started with, keeps sales and orders in memory, and gives every sale, order and line its own id.
' Start: mono XilnexServer.exe <port> <appid> <token> <auth>; point AcXilnexStore.XilnexAPIUrl at
' http://127.0.0.1:<port>/logic/v2
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json.Linq

''' <summary>
''' Each request reaches OnRequest, which arms BeginGetContext for the next request before it
''' handles this one. It then runs Handle under one lock on Sales, so no two requests work on sales,
''' orders, vouchers or the id counter at once. A header that does not match its key gives 401, and
''' any reply whose ok is false, including one built from a thrown exception's message, gives 400.
''' </summary>
Public Class XilnexServer
    Public ReadOnly Sales As New Dictionary(Of String, JObject)
    Public ReadOnly Orders As New Dictionary(Of String, JObject)
    Public ReadOnly RedeemedVouchers As New List(Of String)
    Private ReadOnly FKeys As String()
    Private ReadOnly FListener As New HttpListener
    Private FNextId As Integer = 100

    Public Sub New(ByVal appId As String, ByVal token As String, ByVal auth As String)
        FKeys = {appId, token, auth}
    End Sub

    Public Shared Sub Main(args As String())
        Dim server As New XilnexServer(args(1), args(2), args(3))
        server.Start(CInt(args(0)))
        Console.WriteLine("XilnexServer listening; Ctrl+C stops it.")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Public Sub Start(ByVal port As Integer)
        FListener.Prefixes.Add($"http://127.0.0.1:{port}/")
        FListener.Start()
        FListener.BeginGetContext(AddressOf OnRequest, Nothing)
    End Sub

    Public Sub [Stop]()
        FListener.Close()
    End Sub

    Private Sub OnRequest(ar As IAsyncResult)
        Dim ctx As HttpListenerContext
        Try
            ctx = FListener.EndGetContext(ar)
            FListener.BeginGetContext(AddressOf OnRequest, Nothing)
        Catch ex As Exception
            Return
        End Try
        Dim body As String
        Using r As New IO.StreamReader(ctx.Request.InputStream, Encoding.UTF8)
            body = r.ReadToEnd()
        End Using
        Dim status As Integer = 200
        Dim reply As JObject
        If ctx.Request.Headers("appid") <> FKeys(0) Or ctx.Request.Headers("token") <> FKeys(1) Or ctx.Request.Headers("auth") <> FKeys(2) Then
            status = 401
            reply = Failed("Unauthorized")
        Else
            Try
                SyncLock Sales
                    reply = Handle(ctx.Request.HttpMethod, ctx.Request.Url.AbsolutePath.TrimEnd("/"c).ToLower.Split("/"c).Skip(3).ToArray, If(body = "", New JObject, JObject.Parse(body)))
                End SyncLock
            Catch ex As Exception
                reply = Failed(ex.Message)
            End Try
            If reply("ok").ToObject(Of Boolean) = False Then status = 400
        End If
        Dim bytes = Encoding.UTF8.GetBytes(reply.ToString(Newtonsoft.Json.Formatting.None))
        ctx.Response.StatusCode = status
        ctx.Response.ContentType = "application/json"
        ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
        ctx.Response.Close()
    End Sub

    Private Shared Function Failed(ByVal msg As String) As JObject
        Return New JObject From {{"ok", False}, {"status", "Failed"}, {"error", msg}}
    End Function

    Private Shared Function Ok(ByVal status As String, ByVal data As JObject) As JObject
        Return New JObject From {{"ok", True}, {"status", status}, {"warning", ""}, {"error", ""}, {"data", data}}
    End Function

    Private Function NewId() As String
        FNextId += 1
        Return FNextId.ToString
    End Function

    ''' <summary>Gives the document and each of its lines an id, as Xilnex does when it stores them.</summary>
    Private Function Store(ByVal doc As JObject, ByVal lines As String()) As JObject
        doc("id") = NewId()
        For Each key In lines
            If doc(key) IsNot Nothing Then
                For Each line As JObject In doc(key)
                    line("id") = NewId()
                Next
            End If
        Next
        Return doc
    End Function

    ''' <summary>path: the segments after /logic/v2, e.g. {"sales", "salesinvoice"}.</summary>
    Private Function Handle(ByVal method As String, ByVal path As String(), ByVal req As JObject) As JObject
        Dim first = If(path.Length > 0, path(0), "")
        If first = "sales" Then
            If path.Length = 2 AndAlso path(1) = "salesinvoice" Then
                Dim sale = Store(CType(req("sale"), JObject), {"items", "collections"})
                Sales(sale("id").ToString) = sale
                Return Ok(sale("status").ToString, New JObject From {{"sale", sale}})
            ElseIf path.Length = 2 AndAlso path(1) = "salesreturn" Then
                Dim sale = Store(CType(req("sale"), JObject), {"items", "collections"})
                Sales(sale("id").ToString) = sale
                Return Ok("Returned", New JObject From {{"sale", sale}})
            ElseIf path.Length = 2 AndAlso method = "GET" Then
                If Not Sales.ContainsKey(path(1)) Then Return Failed("Sales not found")
                Return Ok("Success", New JObject From {{"sale", Sales(path(1))}})
            ElseIf path.Length = 3 AndAlso path(2) = "payments" Then
                If Not Sales.ContainsKey(path(1)) Then Return Failed("Sales not found")
                Dim collections = If(CType(Sales(path(1))("collections"), JArray), New JArray)
                For Each c As JObject In req("collections")
                    c("id") = NewId()
                    collections.Add(c)
                Next
                Sales(path(1))("collections") = collections
                Return Ok("Paid", New JObject From {{"collections", collections}})
            End If
        ElseIf first = "redemptionvoucher" Then
            For Each v As JObject In req("vouchers")
                If RedeemedVouchers.Contains(v("voucherNumber").ToString) Then Return Failed("Voucher " & v("voucherNumber").ToString & " already redeemed")
            Next
            For Each v As JObject In req("vouchers")
                RedeemedVouchers.Add(v("voucherNumber").ToString)
            Next
            Return Ok("Redeemed", req)
        ElseIf first = "shipment" Then
            Dim shipment = CType(req("shipment"), JObject)
            shipment("id") = NewId()
            Return Ok("Shipped", New JObject From {{"shipment", shipment}})
        ElseIf first = "salesorder" Then
            If path.Length = 1 Then
                Dim order = Store(CType(req("salesOrder"), JObject), {"salesOrderItems", "collections"})
                Orders(order("id").ToString) = order
                Return Ok("Confirmed", New JObject From {{"salesOrder", order}})
            End If
            If Not Orders.ContainsKey(path(1)) Then Return Failed("Sales order not found")
            Dim current = Orders(path(1))
            If current("status")?.ToString = "Cancelled" Then Return Failed("Sales order is cancelled")
            If path.Length = 2 Then
                Dim order = Store(CType(req("salesOrder"), JObject), {"salesOrderItems", "collections"})
                order("id") = path(1)
                Orders(path(1)) = order
                Return Ok("Updated", New JObject From {{"salesOrder", order}})
            ElseIf path(2) = "postsalesinvoice" Then
                Dim sale = CType(current.DeepClone(), JObject)
                sale("id") = NewId()
                sale("status") = "Completed"
                Sales(sale("id").ToString) = sale
                current("status") = "Invoiced"
                Return Ok("Completed", New JObject From {{"id", path(1)}, {"salesId", sale("id")}})
            ElseIf path(2) = "cancel" Then
                current("status") = "Cancelled"
                Return Ok("Cancelled", New JObject From {{"salesOrder", current}})
            End If
        End If
        Return Failed("Unknown API " & String.Join("/", path))
    End Function
End Class
