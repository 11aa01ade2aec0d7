' Sends e-wallet payment, reversal, inquiry and refund requests to a remote payment service over
' HTTP and returns the URL-decoded reply text. Each public Do method first has the shared
' SmartRazerPay instance build a command, then reads RazerPayCommandText back for both the request
' and the log entry, so the build must come before the send. GetRazerPayURL picks a base address
' from the sandbox flag and the action, then appends that action's script path. Transport failures
' are caught inside the two request helpers and come back as an empty string rather than an
' exception.
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Public Class RazerPayManager
    ''' <summary>
    ''' Holds the sandbox flag, the service URLs and the last built command. Each Do method
    ''' overwrites the command, so concurrent calls on one manager would share and clobber it.
    ''' </summary>
    Private FSmartRazerPay As SmartRazerPay
    Public Sub New()
        FSmartRazerPay = New SmartRazerPay()
    End Sub

    ''' <summary>
    ''' These values only steer GetRazerPayURL's choice of host and path; the numbers themselves are
    ''' never sent in this class.
    ''' </summary>
    Public Enum RazerPayAction
        Payment = 1
        Inquiry = 2
        Reversal = 3
        Refund = 4
        PreTransaction = 5
        EVoucher = 6
    End Enum

    ''' <summary>
    ''' Example: with IsSandBox not equal to "Y" and Refund, the result is ServiceUrlProduction2 +
    ''' "/refund.php". In sandbox mode every action uses ServiceUrlSandbox and only the path
    ''' differs. An unknown action yields "" in production, or the bare sandbox URL.
    ''' </summary>
    Public Function GetRazerPayURL(ByVal enumRazerPayAction As RazerPayAction) As String
        Dim strServer As String

        If FSmartRazerPay.IsSandBox = "Y" Then '/// The sandbox URL is only for testing purpose ONLY!
            strServer = FSmartRazerPay.ServiceUrlSandbox
        Else '/// For production
            ' Payment and pre-creation go to the first production host; operations on an existing
            ' transaction and e-vouchers go to the second.
            Select Case enumRazerPayAction
                Case RazerPayManager.RazerPayAction.Payment, RazerPayManager.RazerPayAction.PreTransaction
                    strServer = FSmartRazerPay.ServiceUrlProduction
                Case RazerPayManager.RazerPayAction.Inquiry, RazerPayManager.RazerPayAction.Reversal, RazerPayManager.RazerPayAction.Refund, RazerPayManager.RazerPayAction.EVoucher
                    strServer = FSmartRazerPay.ServiceUrlProduction2
                Case Else
                    strServer = ""
            End Select
        End If

        Dim strAction As String
        Select Case enumRazerPayAction
            Case RazerPayManager.RazerPayAction.Payment
                strAction = "/payment.php"
            Case RazerPayManager.RazerPayAction.Inquiry
                strAction = "/inquiry.php"
            Case RazerPayManager.RazerPayAction.Reversal
                strAction = "/reversal.php"
            Case RazerPayManager.RazerPayAction.Refund
                strAction = "/refund.php"
            Case RazerPayManager.RazerPayAction.PreTransaction
                strAction = "/precreate.php"
            Case RazerPayManager.RazerPayAction.EVoucher
                strAction = "/evoucher.php"
            Case Else
                strAction = ""
        End Select

        Return strServer + strAction
    End Function

    ''' <summary>
    ''' Posts strPostData as a UTF-8 form body with a 30-second timeout and returns the decoded
    ''' reply. Every failure returns "", so callers cannot tell a network error from an empty reply.
    ''' </summary>
    Private Function RazerPayRequest(ByVal strPostData As String, ByVal strUrl As String, Optional ByVal bIsSetTimeOut As Boolean = False) As String
        Dim strResponse As String = String.Empty

        Try
            Dim webClient As WebRequest = WebRequest.Create(strUrl)
            webClient.Method = "POST"

            Dim requestData As String = strPostData
            Dim byteArray() As Byte = System.Text.Encoding.UTF8.GetBytes(requestData)
            webClient.ContentType = "application/x-www-form-urlencoded"
            ' The length comes from the encoded bytes, not the string, because multi-byte
            ' characters make the two differ.
            webClient.ContentLength = byteArray.Length
            webClient.Timeout = 30000

            Dim dataStream As System.IO.Stream = webClient.GetRequestStream()


            dataStream.Write(byteArray, 0, byteArray.Length)
            ' Closing the request stream completes the body before GetResponse waits for the
            ' reply.
            dataStream.Close()

            Dim response As WebResponse = webClient.GetResponse()
            dataStream = response.GetResponseStream()
            Dim reader As New StreamReader(dataStream)
            Dim str As String = reader.ReadToEnd()

            strResponse = str

            reader.Close()
            dataStream.Close()
            response.Close()

            ' UrlDecode also turns '+' into spaces, so a literal plus in the reply must arrive
            ' percent-encoded.
            Return System.Web.HttpUtility.UrlDecode(strResponse)
        Catch webEx As System.Net.WebException
            ' Display the Web exception            
            If (webEx.Response IsNot Nothing) Then
                Dim responseStream As Stream = webEx.Response.GetResponseStream()
                Dim responseRead As StreamReader = New StreamReader(responseStream)

                If webEx.Status = WebExceptionStatus.ProtocolError Then
                    Dim errorResponse As HttpWebResponse = CType(webEx.Response, HttpWebResponse)
                    CatchError(70001, String.Format("Webexception! {0} : {1}", CType(errorResponse.StatusCode, Integer), errorResponse.StatusDescription), responseRead.ReadToEnd)
                End If

                Return ""
            Else
                ' No response means the host was never reached or timed out. strResponse is still
                ' empty here, so only the exception message is recorded.
                InsertError(70001, "Failed to Connect to Razer Merchant Service Server", webEx.Message + strResponse)
                Return ""
            End If
        Catch ex As Exception
            CatchError(70001, "Failed to Connect to E-wallet Server", ex.Message + strResponse)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' GET variant: the command text is appended after "?", so it must already be query-encoded.
    ''' There is no body, and the timeout and decoding match the POST helper.
    ''' </summary>
    Private Function RazerPayGetRequest(ByVal strPostData As String, ByVal strUrl As String, Optional ByVal bIsSetTimeOut As Boolean = False) As String
        Dim strResponse As String = String.Empty

        Try
            Dim webClient As WebRequest = WebRequest.Create(strUrl + "?" + strPostData)
            webClient.Method = "GET"

            webClient.ContentType = "application/x-www-form-urlencoded"
            webClient.Timeout = 30000

            Dim response As WebResponse = webClient.GetResponse()
            Dim dataStream As System.IO.Stream = response.GetResponseStream()
            Dim reader As New StreamReader(dataStream)
            Dim str As String = reader.ReadToEnd()

            strResponse = str

            reader.Close()
            dataStream.Close()
            response.Close()

            Return System.Web.HttpUtility.UrlDecode(strResponse)
        Catch webEx As System.Net.WebException
            ' Display the Web exception            
            If (webEx.Response IsNot Nothing) Then
                Dim responseStream As Stream = webEx.Response.GetResponseStream()
                Dim responseRead As StreamReader = New StreamReader(responseStream)

                ' As in the POST helper, only HTTP error statuses record the status and the body.
                If webEx.Status = WebExceptionStatus.ProtocolError Then
                    Dim errorResponse As HttpWebResponse = CType(webEx.Response, HttpWebResponse)
                    InsertError(70001, String.Format("Webexception! {0} : {1}", CType(errorResponse.StatusCode, Integer), errorResponse.StatusDescription), responseRead.ReadToEnd)
                End If

                Return ""
            Else
                InsertError(70001, "Failed to Connect to Razer Merchant Service Server", webEx.Message + strResponse)
                Return ""
            End If
        Catch ex As Exception
            InsertError(70001, "Failed to Connect to E-wallet Server", ex.Message + strResponse)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Builds the payment command, posts it to the payment URL, and then logs the sent text. The
    ''' log is written whatever the outcome, after the request returns or times out. Returns the
    ''' decoded reply, or "" on failure.
    ''' </summary>
    Public Function DoPayment(ByVal Barcode As String, ByVal RefNo As String, ByVal Amount As String, ByVal Currency As String, ByVal Description As String) As String
        Dim strDecrypted As String

        FSmartRazerPay.BuildCommandPayment(Barcode, RefNo, Amount, Currency, Description)


        strDecrypted = RazerPayRequest(FSmartRazerPay.RazerPayCommandText, GetRazerPayURL(RazerPayAction.Payment))

        InsertTouchNGoTerminalLog("SEND", RefNo, FSmartRazerPay.RazerPayCommandText, "RAZER_EWALLET_PAYMENT")

        Return strDecrypted
    End Function

    ''' <summary>
    ''' A reversal identifies the transaction by both the local RefNo and the vendor's reference,
    ''' and it is posted to the second production host.
    ''' </summary>
    Public Function DoReversal(ByVal RefNo As String, ByVal VendorRefNo As String) As String
        Dim strDecrypted As String

        FSmartRazerPay.BuildCommandReversal(RefNo, VendorRefNo)
        strDecrypted = RazerPayRequest(FSmartRazerPay.RazerPayCommandText, GetRazerPayURL(RazerPayAction.Reversal))

        InsertTouchNGoTerminalLog("SEND", RefNo, FSmartRazerPay.RazerPayCommandText, "RAZER_EWALLET_REVERSAL")

        Return strDecrypted
    End Function


    ''' <summary>
    ''' Inquiry is the only call sent by GET. The log stores the full URL plus query, so the entry
    ''' matches what was requested. GetRazerPayURL is evaluated a second time for the log.
    ''' </summary>
    Public Function DoInquiry(ByVal RefNo As String) As String
        Dim strDecrypted As String

        FSmartRazerPay.BuildCommandInquiry(RefNo)
        strDecrypted = RazerPayGetRequest(FSmartRazerPay.RazerPayCommandText, GetRazerPayURL(RazerPayAction.Inquiry))

        InsertTouchNGoTerminalLog("SEND", RefNo, GetRazerPayURL(RazerPayAction.Inquiry) & "?" & FSmartRazerPay.RazerPayCommandText, "RAZER_EWALLET_INQUIRY")

        Return strDecrypted
    End Function

    ''' <summary>
    ''' A refund is posted like a payment, but it also carries VendorRefNo so the service can match
    ''' the original transaction. Amount and Currency are passed through as strings without checks
    ''' here.
    ''' </summary>
    Public Function DoRefund(ByVal RefNo As String, ByVal VendorRefNo As String, ByVal Amount As String, ByVal Currency As String, ByVal Description As String) As String
        Dim strDecrypted As String

        FSmartRazerPay.BuildCommandRefund(RefNo, VendorRefNo, Amount, Currency, Description)
        strDecrypted = RazerPayRequest(FSmartRazerPay.RazerPayCommandText, GetRazerPayURL(RazerPayAction.Refund))

        InsertTouchNGoTerminalLog("SEND", RefNo, FSmartRazerPay.RazerPayCommandText, "RAZER_EWALLET_REFUND")

        Return strDecrypted
    End Function


End Class
