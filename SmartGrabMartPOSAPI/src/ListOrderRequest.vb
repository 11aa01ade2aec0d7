' Fetches GrabMart orders with an HTTP GET, either by a list of order IDs or by date and page for
' one merchant. The URL is built first, the response is checked, and the body is then deserialized
' into a ListOrderResponse. A non-success status is logged and thrown, a deserialization error is
' logged with the raw JSON and rethrown, and a success is logged with the raw JSON before the
' parsed result is returned. Each log write needs both a cashier and a connection string.
Imports System.Globalization
Imports System.Net.Http
Imports System.Web
Imports Newtonsoft.Json
Imports SmartGrabMart_POSAPI.POCO

Public Class ListOrderRequest : Implements IGrabMartPOSRequest

    Private Const API_ENDPOINT As String = "/partner/v1/orders"

    Public Property BaseUrl As String Implements IGrabMartPOSRequest.BaseUrl

    Public Property BearerToken As String Implements IGrabMartPOSRequest.BearerToken

    Public Property isSandBox As Boolean Implements IGrabMartPOSRequest.isSandBox


    Public Sub New(baseUrl As String, bearerToken As String, isSandbox As Boolean)

        Me.BaseUrl = baseUrl
        Me.BearerToken = bearerToken
        Me.isSandBox = isSandbox

    End Sub


    ''' <summary>
    ''' In ID mode, merchant "M1" with IDs "a" and "b" gives
    ''' "?merchantId=M1&amp;orderIDs=a&amp;orderIDs=b", and the date and page are ignored. In date
    ''' mode, page 2 gives "?merchantId=M1&amp;Date=&lt;yyyy-MM-dd&gt;&amp;page=2".
    ''' </summary>
    Private Function GetFullURL(merchantId As String, orderDate As Date, page As Integer, orderIds As List(Of String)) As String
        Dim strBaseUrl As String = UrlHelper.JoinUriSegments(Me.BaseUrl,
                                                             UrlHelper.GetModuleUrl(Me.isSandBox),
                                                             API_ENDPOINT
                                                             )
        ' A Nothing or empty list falls through to the date-and-page query.
        If orderIds IsNot Nothing AndAlso orderIds.Count > 0 Then
            Dim separator As String = "&"
            ' Each ID becomes its own repeated orderIDs parameter, URL-encoded so reserved
            ' characters cannot break the query string.
            Dim parts As IEnumerable(Of String) = orderIds.Select(Function(id) String.Format("orderIDs={0}", HttpUtility.UrlEncode(id)))
            Dim orderIdsStr As String = String.Join(separator, parts)

            Return String.Format("{0}?merchantId={1}&{2}",
                                 strBaseUrl,
                                 HttpUtility.UrlEncode(merchantId),
                                 orderIdsStr
                                 )
        End If

        ' The invariant culture keeps the date in four-digit-year, dash-separated form whatever
        ' the current thread culture is.
        Return String.Format("{0}?merchantId={1}&Date={2}&page={3}",
                             strBaseUrl,
                             HttpUtility.UrlEncode(merchantId),
                             orderDate.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture),
                             page
                             )
    End Function

    Public Async Function DoRequest(merchantId As String, orderDate As Date, page As Integer, orderIds As List(Of String), Optional cashier As String = "", Optional connectionString As String = "") As Task(Of ListOrderResponse)
        Dim strURI As String = Me.GetFullURL(merchantId, orderDate, page, orderIds)

        Dim request = New HttpRequestMessage(HttpMethod.Get, strURI)

        Dim httpClient As HttpClient = GrabAPIHttpClientHelper.GetHttpClientInstance("Bearer", Me.BearerToken)

        Dim response = Await httpClient.SendAsync(request)

        If response IsNot Nothing AndAlso Not response.IsSuccessStatusCode Then
            Dim errMsg As String = $"Failed to get list of order from GrabMart. {CType(response.StatusCode, Integer)} {response.ReasonPhrase}"

            If Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString) Then
                ' This failure log records no order ID and no response body, only the URL, the
                ' status and the error message.
                LogHelper.InsertGrabMartAPILog(connectionString, cashier, String.Empty,
                                               "ListOrder",
                                               strURI,
                                               response.StatusCode, "", "", errMsg)

            End If

            Throw New SmartGrabMart_POSAPI_WebException(errMsg, response)

        End If

        Dim retVal As ListOrderResponse

        Dim strJson As String = Await response.Content.ReadAsStringAsync()
        ' An order ID is logged only when exactly one was requested; with several IDs, or in date
        ' mode, the log gets an empty string.
        Dim orderId As String = If(orderIds IsNot Nothing AndAlso orderIds.Count = 1, orderIds.Item(0), String.Empty)

        ' JSON null values are skipped, so the matching properties keep their default values
        ' instead of being set to null.
        Dim setting As New JsonSerializerSettings() With {.NullValueHandling = NullValueHandling.Ignore}
        Try
            retVal = JsonConvert.DeserializeObject(Of ListOrderResponse)(strJson, setting)
        Catch ex As Exception
            If Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString) Then
                LogHelper.InsertGrabMartAPILog(connectionString, cashier, orderId,
                               "ListOrder",
                               strURI,
                               response.StatusCode, "", strJson, ex.Message)

            End If
            ' A bare Throw rethrows the parse error with its original stack trace once the raw
            ' JSON has been logged.
            Throw
        End Try

        ' The success log stores the raw response JSON, which lets a record be compared with what
        ' was parsed.
        If Not String.IsNullOrEmpty(cashier) And Not String.IsNullOrEmpty(connectionString) Then
            LogHelper.InsertGrabMartAPILog(connectionString, cashier, orderId,
                                           "ListOrder",
                                           strURI,
                                           response.StatusCode, "", strJson, "")

        End If


        Return retVal
    End Function


End Class
