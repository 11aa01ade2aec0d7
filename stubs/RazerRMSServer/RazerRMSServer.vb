' Stand-in for Razer Merchant Services' terminal API, as TouchFNB's SmartRMSManager calls it: reload PINs
' (stock/initiate, stock/confirm, stock inquiry), bill payment (bill/initiate, bill/confirm) and the
' Touch 'n Go reload host (tngreload/*: profile, host authentication, card validation, fund request taken from the
' wallet, card transaction and blacklist uploads). It checks each request's mol-req-sign HMAC-SHA1 signature with
' the merchant's secret key, keeps its wallet, products and orders in memory, and returns reload PINs
' triple-DES encrypted with the merchant key and vector key, as the program expects.
' Start: mono RazerRMSServer.exe <port> <merchant secret key> <vector key (Base64)> [wallet balance]
'        [PRODUCTCODE=face value ...] [biller:BILLERCODE ...]   (the reload products and billers it sells)
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text
Imports Newtonsoft.Json.Linq

Public Class RazerRMSServer
    ''' <summary>Reload products by code: name and face value.</summary>
    Public ReadOnly Products As New Dictionary(Of String, Decimal)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>Billers accepted by bill/initiate.</summary>
    Public ReadOnly Billers As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Public WalletBalance As Decimal
    Private ReadOnly FSecretKey As String, FVectorKey As String
    Private ReadOnly FPending As New Dictionary(Of String, JObject)
    Private ReadOnly FOrders As New Dictionary(Of String, JObject)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly FListener As New HttpListener
    Private FPort As Integer, FSerial As Integer = 5000

    Public Sub New(ByVal secretKey As String, ByVal vectorKey As String, ByVal wallet As Decimal)
        FSecretKey = secretKey
        FVectorKey = vectorKey
        WalletBalance = wallet
    End Sub

    Public Shared Sub Main(args As String())
        Dim server As New RazerRMSServer(args(1), args(2), If(args.Length > 3, CDec(args(3)), 1000D))
        For Each a In args.Skip(4)
            If a.StartsWith("biller:") Then server.Billers.Add(a.Substring(7)) Else server.Products(a.Split("="c)(0)) = CDec(a.Split("="c)(1))
        Next
        server.Start(CInt(args(0)))
        Console.WriteLine("RazerRMSServer listening; Ctrl+C stops it.")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Public Sub Start(ByVal port As Integer)
        FPort = port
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
        Dim reply As JObject
        Dim status As Integer = 200
        If Not Signed(ctx.Request, body) Then
            status = 401
            reply = New JObject From {{"respCode", "31"}}
        Else
            SyncLock FOrders
                reply = Handle(ctx.Request.Url.AbsolutePath.TrimEnd("/"c).ToLower, If(body = "", New JObject, JObject.Parse(body)), ctx.Request.QueryString)
            End SyncLock
        End If
        Dim bytes = Encoding.UTF8.GetBytes(reply.ToString(Newtonsoft.Json.Formatting.None))
        ctx.Response.StatusCode = status
        ctx.Response.ContentType = "application/json"
        ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
        ctx.Response.Close()
    End Sub

    ''' <summary>authorization: mol-req-sign Base64(terminal id):Base64(HMAC-SHA1 hex of method, URL, body, x-mol-date-time and terminal id).</summary>
    Private Function Signed(ByVal req As HttpListenerRequest, ByVal body As String) As Boolean
        Dim auth As String = If(req.Headers("authorization"), "")
        If Not auth.StartsWith("mol-req-sign ") Then Return False
        Dim parts = auth.Substring(13).Split(":"c)
        If parts.Length <> 2 Then Return False
        Dim terminalId = Encoding.UTF8.GetString(Convert.FromBase64String(parts(0)))
        Dim url = $"http://127.0.0.1:{FPort}{req.Url.PathAndQuery}"
        Using h As New HMACSHA1(Encoding.ASCII.GetBytes(FSecretKey))
            Dim expected = BitConverter.ToString(h.ComputeHash(Encoding.ASCII.GetBytes(req.HttpMethod & url & body & req.Headers("x-mol-date-time") & terminalId))).Replace("-", "").ToLower()
            Return Encoding.UTF8.GetString(Convert.FromBase64String(parts(1))) = expected
        End Using
    End Function

    Private Function Handle(ByVal path As String, ByVal req As JObject, ByVal query As Specialized.NameValueCollection) As JObject
        Select Case path
            Case "/terminal/v1/stock/initiate"
                Dim code = CStr(req("productCode"))
                If Not Products.ContainsKey(code) Then Return New JObject From {{"respCode", "06"}, {"referenceId", req("referenceId")}}
                If Products(code) * CInt(req("quantity")) > WalletBalance Then Return New JObject From {{"respCode", "14"}, {"referenceId", req("referenceId")}}
                Return Pending(req, "stock")
            Case "/terminal/v1/bill/initiate"
                If Not Billers.Contains(CStr(req("billerCode"))) Then Return New JObject From {{"respCode", "07"}, {"referenceId", req("referenceId")}}
                If CDec(req("amount")) <= 0 Then Return New JObject From {{"respCode", "15"}, {"referenceId", req("referenceId")}}
                If CDec(req("amount")) > WalletBalance Then Return New JObject From {{"respCode", "14"}, {"referenceId", req("referenceId")}}
                Return Pending(req, "bill")
            Case "/terminal/v1/stock/confirm", "/terminal/v1/bill/confirm"
                Dim token = CStr(req("authorizationToken"))
                If Not FPending.ContainsKey(token) Then Return New JObject From {{"respCode", "03"}}
                Dim init = FPending(token)
                FPending.Remove(token)
                Dim order As New JObject From {{"referenceId", init("referenceId")}, {"respCode", "00"}, {"orderId", "OR" & Guid.NewGuid.ToString("N").Substring(0, 10)}}
                If path.Contains("stock") Then
                    Dim code = CStr(init("productCode"))
                    WalletBalance -= Products(code) * CInt(init("quantity"))
                    FSerial += 1
                    order("instruction") = "Dial *122*PIN# to reload."
                    ' The PIN is not a real reload PIN as the service sells. It is worked out from
                    ' the running serial number, so the first sale (serial 5001) gives
                    ' 1000000000000 + 5001 × 7919 = 1000039602919, which is then encrypted.
                    order("stocks") = New JArray(New JObject From {{"respCode", "00"}, {"productCode", code}, {"productName", code},
                        {"serialNo1", "SN" & FSerial}, {"pin1", Encrypt((1000000000000L + FSerial * 7919L).ToString)},
                        {"expiryDate", Date.Today.AddYears(1).ToString("MM/dd/yyyy hh:mm:ss tt", Globalization.CultureInfo.InvariantCulture)}, {"instruction", "Dial *122*PIN# to reload."}})
                Else
                    WalletBalance -= CDec(init("amount"))
                End If
                order("walletBalance") = WalletBalance.ToString(Globalization.CultureInfo.InvariantCulture)
                FOrders(CStr(init("referenceId"))) = order
                Return order
            Case "/terminal/v1/stock"
                Dim ref = If(query("referenceId"), CStr(req("referenceId")))
                If ref Is Nothing OrElse Not FOrders.ContainsKey(ref) Then Return New JObject From {{"respCode", "05"}}
                Return FOrders(ref)
            Case "/terminal/v1/tngreload/tngprofile"
                ' The profile is fixed, unlike the service's per-terminal one: the terminal ID is
                ' "TNG" followed by the port, and the cap limit is 1500, whatever the request
                ' holds. The token is new on each call, and no later tngreload call checks it.
                Return New JObject From {{"messageCode", "TA101"}, {"respCode", "00"}, {"referenceId", req("referenceId")}, {"terminalId", "TNG" & FPort}, {"capLimit", "1500"},
                    {"authorizationToken", Guid.NewGuid.ToString("N")}}
            Case "/terminal/v1/tngreload/hostauthentication"
                ' Host authentication always answers 00 with fixed challenge and cryptogram
                ' fields. It checks nothing from the request apart from echoing its reference and
                ' date-time.
                Return New JObject From {{"messageCode", "TA201"}, {"respCode", "00"}, {"referenceId", req("referenceId")}, {"hostChallenge", "0000000000000000"},
                    {"hostCryptogram", "0000000000000000"}, {"transactionDateTime", req("transactionDateTime")}}
            ' Card validation, and the card transaction and blacklist uploads below, always answer
            ' 00, and nothing from them is kept.
            Case "/terminal/v1/tngreload/onlinecardvalidation"
                Return New JObject From {{"messageCode", "TA301"}, {"respCode", "00"}, {"referenceId", req("referenceId")}}
            Case "/terminal/v1/tngreload/fundrequest"
                Dim amount = CDec(req("requestedAmount"))
                If amount > WalletBalance Then Return New JObject From {{"messageCode", "TA401"}, {"respCode", "14"}, {"referenceId", req("referenceId")}}
                WalletBalance -= amount
                FSerial += 1
                Return New JObject From {{"messageCode", "TA401"}, {"respCode", "00"}, {"referenceId", req("referenceId")}, {"receiptNo", "RC" & FSerial},
                    {"transactionDateTime", req("transactionDateTime")}, {"approvalCryptogram", Guid.NewGuid.ToString("N").Substring(0, 16).ToUpper}, {"cardTransNumber", req("CardTransNumber")},
                    {"cardMfgNumber", req("cardMfgNumber")}, {"requestedAmount", amount}, {"productName", "Touch 'n Go reload"}, {"denomination", amount}, {"serviceCharge", 0},
                    {"gstAmount", 0}, {"instruction", "Card reloaded."}}
            Case "/terminal/v1/tngreload/cardtransaction"
                Return New JObject From {{"messageCode", "TA501"}, {"respCode", "00"}, {"referenceId", req("referenceId")}}
            Case "/terminal/v1/tngreload/blacklistedcard"
                Return New JObject From {{"messageCode", "TA601"}, {"respCode", "00"}, {"referenceId", req("referenceId")}}
        End Select
        Return New JObject From {{"respCode", "02"}}
    End Function

    Private Function Pending(ByVal req As JObject, ByVal kind As String) As JObject
        Dim token = Guid.NewGuid.ToString("N")
        FPending(token) = req
        Return New JObject From {{"respCode", "00"}, {"referenceId", req("referenceId")}, {"authorizationToken", token}}
    End Function

    ''' <summary>The PIN as the program reads it: triple-DES (CBC, PKCS7), key = Base64 of the secret key written twice, IV = Base64 vector key.</summary>
    Private Function Encrypt(ByVal pin As String) As String
        Using des As New TripleDESCryptoServiceProvider, t = des.CreateEncryptor(Convert.FromBase64String(FSecretKey & FSecretKey), Convert.FromBase64String(FVectorKey))
            Dim data = Encoding.UTF8.GetBytes(pin)
            Return Convert.ToBase64String(t.TransformFinalBlock(data, 0, data.Length))
        End Using
    End Function
End Class
