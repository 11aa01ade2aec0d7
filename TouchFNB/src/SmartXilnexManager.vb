Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json

''' <summary>
''' Calls the Xilnex API of one store (SmartXilnexStore: its URL and API keys). Each Do... sends the
''' JSON body, keeps the raw reply in ResponseJSON and the reply as an object in Response, and is
''' True when Xilnex answered ok; otherwise ErrorMessage says why.
''' </summary>
Public Class SmartXilnexManager
    ''' <summary>
    ''' Set once by the constructor; every request reads the store's URL and API keys from it at
    ''' call time, so later changes to that store object affect later calls.
    ''' </summary>
    Private ReadOnly FStore As SmartXilnexStore

    Public Sub New(ByVal Store As SmartXilnexStore)
        FStore = Store
    End Sub

    ''' <summary>The full address of an API path ("/logic/v2/..."), for the store's host, with the outlet when given.</summary>
    Public Function Urls(ByVal APIEndPoint As String, ByVal LocationName As String) As String
        ' GetLeftPart(Authority) keeps only the scheme, host and port of XilnexAPIUrl, so any path
        ' or query stored there is dropped before APIEndPoint is appended. Urls runs before Send's
        ' Try, so a URL that cannot be parsed throws to the Do... caller instead of filling
        ' ErrorMessage.
        Dim sUrl As String = New Uri(FStore.XilnexAPIUrl).GetLeftPart(UriPartial.Authority) & APIEndPoint
        ' Nothing also compares equal to "" here, so it adds no outlet. The separator depends on
        ' the path: "/x?a=1" with outlet "Main Hall" becomes "/x?a=1&outlet=Main%20Hall".
        If LocationName <> "" Then sUrl &= If(sUrl.Contains("?"), "&", "?") & "outlet=" & Uri.EscapeDataString(LocationName)
        Return sUrl
    End Function

    ''' <summary>
    ''' Only the invoice and sales order calls pass LocationName; the others always pass "", so
    ''' their URLs never carry an outlet.
    ''' </summary>
    Public Function DoSalesAPI_CreateSalesInvoice(ByVal LocationName As String, ByVal JSONString As String, ByVal Params As SmartXilnexStore_SalesAPI_CreateSalesInvoice_Params, ByRef Response As SmartXilnexStore_SalesAPI_CreateSalesInvoice_Response, ByRef ResponseJSON As String, ByRef ErrorMessage As String) As Boolean
        Return Send("POST", Urls(Params.APIEndPoint, LocationName), JSONString, Response, ResponseJSON, ErrorMessage)
    End Function

    Public Function DoSalesAPI_GetSalesByID(ByVal Params As SmartXilnexStore_SalesAPI_GetSalesByID_Params, ByRef Response As SmartXilnexStore_SalesAPI_GetSalesByID_Response, ByRef ResponseJSON As String, ByRef ErrorMessage As String) As Boolean
        ' A Nothing body tells Send to write no request body, which is what a GET needs.
        Return Send("GET", Urls(Params.APIEndPoint, ""), Nothing, Response, ResponseJSON, ErrorMessage)
    End Function

    Public Function DoSalesAPI_SalesAddPayment(ByVal JSONString As String, ByVal Params As SmartXilnexStore_SalesAPI_AddPayment_Params, ByRef Response As SmartXilnexStore_SalesAPI_AddPayment_Response, ByRef ResponseJSON As String, ByRef ErrorMessage As String) As Boolean
        Return Send("POST", Urls(Params.APIEndPoint, ""), JSONString, Response, ResponseJSON, ErrorMessage)
    End Function

    Public Function DoSalesAPI_SalesReturn(ByVal JSONString As String, ByVal Params As SmartXilnexStore_SalesAPI_SalesReturn_Params, ByRef Response As SmartXilnexStore_SalesAPI_SalesReturn_Response, ByRef ResponseJSON As String, ByRef ErrorMessage As String) As Boolean
        Return Send("POST", Urls(Params.APIEndPoint, ""), JSONString, Response, ResponseJSON, ErrorMessage)
    End Function

    Public Function DoVoucherAPI_Redeem(ByVal JSONString As String, ByVal Params As SmartXilnexStore_VoucherAPI_Redeem_Params, ByRef Response As SmartXilnexStore_VoucherAPI_Redeem_Response, ByRef ResponseJSON As String, ByRef ErrorMessage As String) As Boolean
        Return Send("POST", Urls(Params.APIEndPoint, ""), JSONString, Response, ResponseJSON, ErrorMessage)
    End Function

    Public Function DoShipmentAPI_Shipment(ByVal JSONString As String, ByVal Params As SmartXilnexStore_ShipmentAPI_Shipment_Params, ByRef Response As SmartXilnexStore_ShipmentAPI_Shipment_Response, ByRef ResponseJSON As String, ByRef ErrorMessage As String) As Boolean
        Return Send("POST", Urls(Params.APIEndPoint, ""), JSONString, Response, ResponseJSON, ErrorMessage)
    End Function

    Public Function DoSalesOrderAPI_CreateSalesOrder(ByVal LocationName As String, ByVal JSONString As String, ByVal Params As SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Params, ByRef Response As SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Response, ByRef ResponseJSON As String, ByRef ErrorMessage As String) As Boolean
        Return Send("POST", Urls(Params.APIEndPoint, LocationName), JSONString, Response, ResponseJSON, ErrorMessage)
    End Function

    Public Function DoSalesOrderAPI_UpdateSalesOrder(ByVal LocationName As String, ByVal JSONString As String, ByVal Params As SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Params, ByRef Response As SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Response, ByRef ResponseJSON As String, ByRef ErrorMessage As String) As Boolean
        ' Updating a sales order is the only call sent as PUT.
        Return Send("PUT", Urls(Params.APIEndPoint, LocationName), JSONString, Response, ResponseJSON, ErrorMessage)
    End Function

    Public Function DoSalesOrderAPI_PostSalesOrdertoInvoice(ByVal LocationName As String, ByVal JSONString As String, ByVal Params As SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Params, ByRef Response As SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Response, ByRef ResponseJSON As String, ByRef ErrorMessage As String) As Boolean
        Return Send("POST", Urls(Params.APIEndPoint, LocationName), JSONString, Response, ResponseJSON, ErrorMessage)
    End Function

    Public Function DoSalesOrderAPI_CancelSalesOrder(ByVal LocationName As String, ByVal JSONString As String, ByVal Params As SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Params, ByRef Response As SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Response, ByRef ResponseJSON As String, ByRef ErrorMessage As String) As Boolean
        Return Send("POST", Urls(Params.APIEndPoint, LocationName), JSONString, Response, ResponseJSON, ErrorMessage)
    End Function

    ''' <summary>
    ''' T is inferred from the caller's Response variable, and that is the type the reply JSON is
    ''' turned into.
    ''' </summary>
    Private Function Send(Of T)(ByVal sMethod As String, ByVal sUrl As String, ByVal JSONString As String, ByRef Response As T, ByRef ResponseJSON As String, ByRef ErrorMessage As String) As Boolean
        ' Both out strings are cleared first, so a failed call never returns text from an earlier
        ' call; Response is not reset and keeps its old value until deserialization succeeds.
        ResponseJSON = String.Empty
        ErrorMessage = String.Empty
        Try
            ' This is a process-wide setting and applies to every later connection made through
            ' ServicePointManager, not only to Xilnex.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim request As HttpWebRequest = CType(WebRequest.Create(sUrl), HttpWebRequest)
            request.Method = sMethod
            request.Accept = "application/json"
            request.Headers("appid") = FStore.XilnexAPIKeyAppID
            request.Headers("token") = FStore.XilnexAPIKeyToken
            request.Headers("auth") = FStore.XilnexAPIKeyAuth
            ' The header is sent only when the key is non-empty; Nothing is skipped too.
            If FStore.XilnexAPIKeyIdempotencyKey <> "" Then request.Headers("Idempotency-Key") = FStore.XilnexAPIKeyIdempotencyKey
            ' Only Nothing skips the body; an empty string still sends a zero-length JSON body.
            If JSONString IsNot Nothing Then
                Dim body As Byte() = Encoding.UTF8.GetBytes(JSONString)
                request.ContentType = "application/json"
                ' ContentLength is counted in UTF-8 bytes, not characters ("é" counts as 2), and
                ' must be set before the stream is opened.
                request.ContentLength = body.Length
                Using s As Stream = request.GetRequestStream()
                    s.Write(body, 0, body.Length)
                End Using
            End If
            Dim webResponse As HttpWebResponse
            Try
                webResponse = CType(request.GetResponse(), HttpWebResponse)
            Catch ex As WebException When ex.Response IsNot Nothing
                webResponse = CType(ex.Response, HttpWebResponse)
            End Try
            Using reader As New StreamReader(webResponse.GetResponseStream())
                ResponseJSON = reader.ReadToEnd()
            End Using
            webResponse.Close()
            ' Deserialization runs before the success check, so Response is filled even for error
            ' replies. A reply that is not JSON throws here, and ResponseJSON still holds the raw
            ' text.
            Response = JsonConvert.DeserializeObject(Of T)(ResponseJSON)
            Dim reply = Linq.JObject.Parse(ResponseJSON)
            ' Success needs a status below 300 and "ok" equal to true in any case. A JSON true
            ' prints as "True", so the comparison ignores case; a missing "ok" counts as failure.
            If CInt(webResponse.StatusCode) < 300 AndAlso String.Equals(If(reply("ok"), "").ToString, "true", StringComparison.OrdinalIgnoreCase) Then Return True
            ' "error" is used when present, otherwise "status". When neither exists the call
            ' throws, and the Catch stores the exception message instead.
            ErrorMessage = If(reply("error"), reply("status")).ToString
        Catch ex As Exception
            ErrorMessage = ex.Message
        End Try
        ' Every failure path ends here, including caught exceptions.
        Return False
    End Function
End Class
