' Sends signed JSON requests to a remote stock-inquiry service and returns the raw response text.
' DoInquiryStockRequest has the shared FSmartRMS field build the command body, stamps the request
' with the current UTC time, and passes both to Submitrequest. Submitrequest signs the request
' with an HMAC and sends it. The button handler runs one inquiry, deserializes the reply, and
' separately decrypts the Base64 text in TextBox1 into TextBox2.
Imports System.Net
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports SmartAccLibrary.SmartAcc.Security
Imports SmartAccLibrary.SmartAcc.Communication

Public Class frmBuildItem
    ''' <summary>
    ''' Shared by both request methods: it holds the command text built for the next request, the
    ''' terminal credentials and the HMAC helper.
    ''' </summary>
    Dim FSmartRMS As New SmartRMS

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim oRMS As New SmartRMSManager
        Dim dDateTime As DateTime
        Dim strResponse As String
        dDateTime = DateTime.Now
        strResponse = DoInquiryStockRequest("1005-01-1000221-3812")

        Dim ModelStockRequest As SmartRMS.StockRequestResponse
        ModelStockRequest = Newtonsoft.Json.JsonConvert.DeserializeObject(Of SmartRMS.StockRequestResponse)(strResponse)

        Dim objRMS As New SmartRMS
        ' The key is fixed and the IV comes from SmartRMS. TextBox1 must hold valid Base64, or
        ' FromBase64String throws.
        Dim sAccSec As New SmartAccSecurity(Convert.FromBase64String("<base64-key>"), Convert.FromBase64String(objRMS.TripleDESVectorKey))
        TextBox2.Text = System.Text.Encoding.UTF8.GetString(sAccSec.Decrypt(Convert.FromBase64String(TextBox1.Text)))

    End Sub
    ''' <summary>
    ''' Returns an empty string on any failure, so callers cannot tell a failed call from an empty
    ''' reply. A bSubmitType of False sends a POST with a body, and True sends a GET.
    ''' </summary>
    Public Function Submitrequest(strPostData As String, strUrl As String, TrxDatetime As String, bSubmitType As Boolean, Optional IsTouchNGOTransaction As Boolean = False) As String

        Dim strResponse As String = String.Empty
        Try
            ' This assignment changes the protocol for every later connection in the process, not
            ' just this request.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

            Dim strMethod As String = ""
            Dim strContentType As String = ""

            If bSubmitType = 0 Then
                strMethod = "POST"
                strContentType = "application/json"
            Else
                strMethod = "GET"
                strContentType = "application/json"
            End If
            Dim request As WebRequest
            request = WebRequest.Create(strUrl)

            request.Method = strMethod
            Dim postData As String = strPostData
            Dim postDataBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(postData)
            Dim terminalIdBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(If(IsTouchNGOTransaction, FSmartRMS.TNGMerchantTerminalId, "<merchant-terminal-id>"))

            ' The signed text is the method, URL, body, timestamp and terminal id joined in that
            ' order. The body is signed even for a GET, where it is never sent.
            Dim PosHMACcode As String = FSmartRMS.GenerateHMACSHA1String(strMethod + strUrl + postData + TrxDatetime + If(IsTouchNGOTransaction, FSmartRMS.TNGMerchantTerminalId, "<merchant-terminal-id>"), If(IsTouchNGOTransaction, FSmartRMS.TNGMerchantSecretKey, "<merchant-secret-key>"))
            Dim HMACbb As Byte() = System.Text.Encoding.UTF8.GetBytes(PosHMACcode)

            request.ContentType = strContentType

            ' Both parts of the header are Base64 of UTF-8 text. The second part encodes the HMAC
            ' string returned by GenerateHMACSHA1String, not raw hash bytes.
            request.Headers.Add("authorization", "mol-req-sign " + Convert.ToBase64String(terminalIdBytes) + ":" + Convert.ToBase64String(HMACbb))
            request.Headers.Add("x-mol-date-time", TrxDatetime)
            ' The timeout is in milliseconds, so this is 30 seconds.
            request.Timeout = 30000

            Dim dataStream As Stream
            If bSubmitType = 0 Then
                dataStream = request.GetRequestStream()
                dataStream.Write(postDataBytes, 0, postDataBytes.Length)
                dataStream.Close()
            End If
            Dim response As WebResponse = request.GetResponse()
            dataStream = response.GetResponseStream()
            Dim reader As New StreamReader(dataStream)
            strResponse = reader.ReadToEnd()
            reader.Close()
            dataStream.Close()
            response.Close()
            Submitrequest = strResponse
        Catch webEx As WebException
            If webEx.Response IsNot Nothing Then
                Dim dStream As Stream = webEx.Response.GetResponseStream()
                Dim dReader As New StreamReader(dStream)
                ' A response that is not a protocol error is not logged at all.
                If webEx.Status = WebExceptionStatus.ProtocolError Then

                    Dim response As HttpWebResponse = DirectCast(webEx.Response, HttpWebResponse)
                    InsertError(70001, $"Webexception! {CInt(response.StatusCode)} : {response.StatusDescription}", dReader.ReadToEnd())
                End If
            Else
                InsertError(70001, "Failed to Connect to Razer Merchant Service Server", webEx.Message + strResponse)
            End If
            Return ""
        Catch ex As Exception
            InsertError(70001, "Failed to Connect to Razer Merchant Service Server", ex.Message + strResponse)
            Return ""
        End Try

    End Function

    Public Function DoInquiryStockRequest(Refno As String) As String
        ' This must run first, because it fills the RMSCommandText value read on the next line.
        FSmartRMS.BuildCommandInquiryStockRequest(Refno)

        Dim strRequest As String = FSmartRMS.RMSCommandText
        Dim strurl As String = "https://api.molreloads.com/terminal/v1/stock"
        Dim dDateTime As DateTime

        dDateTime = DateTime.Now()
        dDateTime = dDateTime.ToUniversalTime()

        ' The letters T and Z are copied as literals, so 14:05:09 UTC is written as "…T14:05:09Z".
        ' The same string goes into the header and the signature.
        DoInquiryStockRequest = Submitrequest(strRequest, strurl, dDateTime.ToString("yyyy-MM-ddTHH:mm:ssZ", Globalization.CultureInfo.InvariantCulture), True, False)

        Return DoInquiryStockRequest
    End Function
End Class
