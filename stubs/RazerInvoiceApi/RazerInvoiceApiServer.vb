' Stand-in for the payment gateway's merchant invoice API on 127.0.0.1 (index.php?op=AddInvoice,
' QueryStatus, EditInvoice, DeletePaymentLink). Each call's checksum is checked against the verify key
' given at start. Invoices are held in memory and stay unpaid (paid "PENDING"): only Pay (the "pay" command
' or a test's own call) marks one paid ("TRUE").
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text
Imports Newtonsoft.Json.Linq

Namespace RazerInvoiceApi
    Public Class RazerInvoiceApiServer
        Private ReadOnly _listener As New HttpListener
        Private ReadOnly _merchantId, _verifyKey As String
        Public ReadOnly Invoices As New Dictionary(Of String, JObject)
        Private _next As Integer = 5000
        Public ReadOnly Property BaseUrl As String

        Public Sub New(port As Integer, merchantId As String, verifyKey As String)
            _merchantId = merchantId
            _verifyKey = verifyKey
            _listener.Prefixes.Add($"http://127.0.0.1:{port}/")
            BaseUrl = $"http://127.0.0.1:{port}/RMS/API/Invoice/index.php"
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
                    SyncLock Invoices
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

        ''' <summary>The customer pays an invoice's link.</summary>
        Public Function Pay(invoiceId As String) As Boolean
            SyncLock Invoices
                If Not Invoices.ContainsKey(invoiceId) OrElse CStr(Invoices(invoiceId)("deleted")) = "1" Then Return False
                Invoices(invoiceId)("paid") = "TRUE"
                Return True
            End SyncLock
        End Function

        Private Sub Handle(ctx As HttpListenerContext)
            Dim form As String
            Using sr As New StreamReader(ctx.Request.InputStream)
                form = sr.ReadToEnd()
            End Using
            Dim fields = Web.HttpUtility.ParseQueryString(form)
            Dim body = If(fields("params"), "{}")
            Dim op = ctx.Request.QueryString("op")
            Console.WriteLine($"{op} {body}")
            Dim req = JObject.Parse(body)
            Dim result As New JObject From {{"MsgID", req("MsgID")}}
            Dim invoiceId = CStr(req("invoice_id"))
            If fields("checksum") <> CheckSum(body) OrElse CStr(req("merchant_id")) <> _merchantId Then
                result("error_code") = "E01" : result("error_desc") = "Invalid checksum or merchant"
            ElseIf op = "AddInvoice" Then
                _next += 1
                invoiceId = _next.ToString()
                Invoices(invoiceId) = New JObject From {{"orderid", req("orderid")}, {"amount", req("amount")}, {"paid", "PENDING"}, {"deleted", "0"}}
                result("invoice_id") = invoiceId
                ' Opening this link sends no form, so Handle gives it the E01 checksum reply;
                ' unlike the gateway's link, it serves no payment page.
                result("pymt_link") = $"{BaseUrl}?pay={invoiceId}"
                result("sms_send_status") = "0"
            ElseIf Not Invoices.ContainsKey(If(invoiceId, "")) OrElse CStr(Invoices(invoiceId)("deleted")) = "1" Then
                result("invoice_id") = invoiceId
                result("error_code") = "E02" : result("error_desc") = "Invoice not found"
            ElseIf op = "QueryStatus" Then
                result("invoice_id") = invoiceId
                result("sent") = "TRUE"
                result("paid") = Invoices(invoiceId)("paid")
                result("pymt_link") = $"{BaseUrl}?pay={invoiceId}"
            ElseIf CStr(Invoices(invoiceId)("paid")) = "TRUE" Then
                result("invoice_id") = invoiceId
                result("error_code") = "E03" : result("error_desc") = "Invoice is paid"
            ElseIf op = "DeletePaymentLink" Then
                Invoices(invoiceId)("deleted") = "1"
                result("invoice_id") = invoiceId
                result("response") = "Success"
            ElseIf op = "EditInvoice" Then
                For Each p In req.Properties().Where(Function(x) x.Name <> "merchant_id" AndAlso x.Name <> "MsgID")
                    Invoices(invoiceId)(p.Name) = p.Value
                Next
                result("invoice_id") = invoiceId
                result("response") = "Success"
            Else
                result("error_code") = "E04" : result("error_desc") = "Unknown operation " & op
            End If
            Dim reply As New JObject From {{"results", result}, {"checksum", CheckSum(result.ToString(Newtonsoft.Json.Formatting.None))}, {"datetime", DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")}}
            Dim bytes = Encoding.UTF8.GetBytes(reply.ToString(Newtonsoft.Json.Formatting.None))
            ctx.Response.ContentType = "application/json"
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
            ctx.Response.Close()
        End Sub

        ''' <summary>md5(body + sha1(md5(verifyKey))), in lower-case hex.</summary>
        Private Function CheckSum(body As String) As String
            Return Hex(MD5.Create(), body & Hex(SHA1.Create(), Hex(MD5.Create(), _verifyKey)))
        End Function

        Private Shared Function Hex(algorithm As HashAlgorithm, text As String) As String
            Return String.Concat(algorithm.ComputeHash(Encoding.ASCII.GetBytes(text)).Select(Function(b) b.ToString("x2")))
        End Function
    End Class

    Module Program
        ''' <summary>RazerInvoiceApi.exe port merchantId verifyKey; then "pay invoiceId"; Enter alone stops.</summary>
        Sub Main(args As String())
            Dim server As New RazerInvoiceApiServer(CInt(If(args.Length > 0, args(0), "8093")), If(args.Length > 1, args(1), "merchant"), If(args.Length > 2, args(2), "verify"))
            server.Start()
            Console.WriteLine("Listening on " & server.BaseUrl)
            Do
                Dim line = Console.ReadLine()
                If String.IsNullOrWhiteSpace(line) Then Exit Do
                Dim parts = line.Split(" "c)
                If parts.Length = 2 AndAlso parts(0) = "pay" Then Console.WriteLine(If(server.Pay(parts(1)), "paid", "no such invoice"))
            Loop
            server.Stop()
        End Sub
    End Module
End Namespace
