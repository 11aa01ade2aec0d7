' Builds, signs and sends terminal requests to the RMS service endpoints for stock, bill payment
' and TNG card reload operations. Each public Do method has the shared FSmartRMS object build a
' request body into RMSCommandText, then resolves the endpoint with GetRMSURL and stamps the
' current UTC time. It passes all three to RazerMerchantServiceRequest, which signs and POSTs the
' body and returns the raw response text, or an empty string on failure. Most Do methods then
' write the sent body to the terminal log. The body sits in FSmartRMS between the build call and
' the log call, so calls on one instance must not interleave.
Imports System.Net
Imports System.IO
Imports Newtonsoft.Json
Imports SmartIMSConnectionLib
Imports System.Web

Public Class SmartRMSManager

    ''' <summary>
    ''' Created once in the constructor and used for everything: the sandbox flag, both base URLs,
    ''' the normal and TNG terminal IDs and secret keys, the signing helper, and the Build methods
    ''' whose output is read back through RMSCommandText.
    ''' </summary>
    Private FSmartRMS As TouchFNB.SmartRMS

    Public Sub New()
        FSmartRMS = New TouchFNB.SmartRMS
    End Sub

    ''' <summary>
    ''' Maps an RMSModule value to a full endpoint URL by appending a fixed path to the
    ''' environment's base URL; for example, InqStockReq in production yields ServiceUrlProduction
    ''' followed by /terminal/v1/stock. Values with no case, such as an integer cast outside 1 to
    ''' 28, return an empty string.
    ''' </summary>
    Public Function GetRMSURL(ByVal enumRMSAction As RMSModule) As String
        Dim sURLService As String
        Dim sRMSPath As String
        Dim sURL As String

        ' Only the exact string Y selects the sandbox; lowercase y, an empty value or anything
        ' else falls through to production.
        If FSmartRMS.IsSandBox = "Y" Then
            sURLService = FSmartRMS.ServiceUrlSandbox
        Else
            sURLService = FSmartRMS.ServiceUrlProduction
        End If

        Select Case enumRMSAction
            Case RMSModule.InitStockReq
                sRMSPath = "/terminal/v1/stock/initiate"
            Case RMSModule.ConfStockReq
                sRMSPath = "/terminal/v1/stock/confirm"
            Case RMSModule.InqStockReq
                sRMSPath = "/terminal/v1/stock"
            Case RMSModule.InitPayBill
                sRMSPath = "/terminal/v1/bill/initiate"
            Case RMSModule.ConfPayBill
                sRMSPath = "/terminal/v1/bill/confirm"
            Case RMSModule.InitGiftCardReq
                sRMSPath = "/terminal/v1/giftcard/initiate"
            Case RMSModule.ConfGiftCardReq
                sRMSPath = "/terminal/v1/giftcard/confirm"
            Case RMSModule.InitRazerCashReq
                sRMSPath = "/terminal/v1/molpay/initiate"
            Case RMSModule.ConfRazerCashReq
                sRMSPath = "/terminal/v1/molpay/confirm"
            Case RMSModule.OfflinePayment
                sRMSPath = "/terminal/v1/offline/payment"
            Case RMSModule.OfflineInquiry
                sRMSPath = "/terminal/v1/offline/inquiry"
            Case RMSModule.OfflineReversal
                sRMSPath = "/terminal/v1/offline/reversal"
            Case RMSModule.OfflineRefund
                sRMSPath = "/terminal/v1/offline/refund"
            Case RMSModule.OfflinePrePayment
                sRMSPath = "/terminal/v1/offline/precreate/payment"
            Case RMSModule.OfflinePreInquiry
                sRMSPath = "/terminal/v1/offline/precreate/inquiry"
            Case RMSModule.GetProductListByMobileNo
                sRMSPath = "/terminal/v1/pinless/getproductidlistbymobilenumber"
            Case RMSModule.SubmitTopUp
                sRMSPath = "/terminal/v1/pinless/submittopup"
            Case RMSModule.ReqTopUp
                sRMSPath = "/terminal/v1/pinless/requesttopup"
            Case RMSModule.CheckTrxStatus
                sRMSPath = "/terminal/v1/pinless/checktransactionstatus"
            Case RMSModule.SubmitEODSum
                sRMSPath = "/terminal/v1/eod"
            Case RMSModule.SubmitEODDetails
                sRMSPath = "/terminal/v1/eod/detail"
            ' GetEODSum and SubmitEODSum resolve to the identical URL.
            Case RMSModule.GetEODSum
                sRMSPath = "/terminal/v1/eod"
            Case RMSModule.InitTNGProfile
                sRMSPath = "/terminal/v1/tngreload/tngProfile"
            Case RMSModule.InitTNGHostAuth
                sRMSPath = "/terminal/v1/tngreload/hostauthentication"
            Case RMSModule.InitTNGOnlineCardValidation
                sRMSPath = "/terminal/v1/tngreload/onlinecardvalidation"
            Case RMSModule.InitTNGReloadFundReq
                sRMSPath = "/terminal/v1/tngreload/fundrequest"

            Case RMSModule.UploadTNGTrx
                sRMSPath = "/terminal/v1/tngreload/cardtransaction"
            Case RMSModule.UploadTNGBlackListCard
                sRMSPath = "/terminal/v1/tngreload/blacklistedcard"
            ' Returning early skips the concatenation below, so the caller gets an empty URL
            ' rather than a bare base URL. Passed on to RazerMerchantServiceRequest, that empty
            ' URL makes WebRequest.Create throw, and the general handler logs error 70009.
            Case Else
                sRMSPath = ""
                GetRMSURL = ""
                Exit Function

        End Select
        ' The two parts are joined with no separator check, so a base URL ending in a slash
        ' produces a double slash before terminal.
        sURL = sURLService & sRMSPath
        GetRMSURL = sURL
    End Function

    ''' <summary>
    ''' Sends one signed request and returns the response body as text, or an empty string once a
    ''' failure is logged, so the return value alone cannot tell a failure from an empty reply.
    ''' TrxDatetime is both sent in the x-mol-date-time header and folded into the signature, so the
    ''' two always match. IsTouchNGOTransaction switches the terminal ID and secret key from the
    ''' normal pair to the TNG pair.
    ''' </summary>
    Private Function RazerMerchantServiceRequest(ByVal strPostData As String, ByVal strUrl As String, ByVal TrxDatetime As String, ByVal bSubmitType As Boolean, Optional ByVal IsTouchNGOTransaction As Boolean = False) As String
        Dim strStatus As String = String.Empty

        Try
            ' This is a process-wide ServicePointManager setting, reapplied on every call, so it
            ' also limits other web requests in the process to TLS 1.2.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

            Dim sMethod As String = ""
            Dim sContentType As String = ""
            ' False means a JSON POST; every Do method in this class passes False.
            If bSubmitType = False Then
                sMethod = "POST"
                sContentType = "application/json"
            Else
                sMethod = "GET"
                sContentType = "application/x-www-form-urlencoded"
            End If

            Dim request As WebRequest = WebRequest.Create(strUrl)

            request.Method = sMethod
            Dim postData As String = strPostData
            ' The body is encoded once as UTF-8, and these same bytes are both written and used
            ' for ContentLength, so multi-byte characters are counted correctly where
            ' postData.Length would undercount them.
            Dim byteArray As Byte() = Text.Encoding.UTF8.GetBytes(postData)
            Dim byteKeys As Byte() = Text.Encoding.UTF8.GetBytes(If(IsTouchNGOTransaction = True, FSmartRMS.TNGMerchantTerminalId, FSmartRMS.MerchantTerminalId))
            ' The signed text joins the method, full URL, body, timestamp and terminal ID with no
            ' separators, keyed by the matching secret key. Any change to the body, URL or
            ' timestamp after this line would leave the header's signature stale.
            Dim key As String = FSmartRMS.GenerateHMACSHA1String(sMethod & strUrl & postData & TrxDatetime & If(IsTouchNGOTransaction = True, FSmartRMS.TNGMerchantTerminalId, FSmartRMS.MerchantTerminalId), If(IsTouchNGOTransaction = True, FSmartRMS.TNGMerchantSecretKey, FSmartRMS.MerchantSecretKey))
            Dim byteValue As Byte() = Text.Encoding.UTF8.GetBytes(key)

            request.ContentType = sContentType
            request.ContentLength = byteArray.Length

            ' The header is mol-req-sign, then the Base64 of the terminal ID, a colon, and the
            ' Base64 of the UTF-8 bytes of the signature string returned above.
            request.Headers.Add("authorization", "mol-req-sign " & Convert.ToBase64String(byteKeys) & ":" & Convert.ToBase64String(byteValue))
            request.Headers.Add("x-mol-date-time", TrxDatetime)
            ' 30000 ms is 30 seconds; a timeout raises a WebException with no response, which is
            ' logged as 70009.
            request.Timeout = 30000
            Dim dataStream As Stream = request.GetRequestStream()
            dataStream.Write(byteArray, 0, byteArray.Length)

            ' The request stream is closed before GetResponse so that the full body has been sent.
            dataStream.Close()
            ' A non-success HTTP status makes GetResponse throw a WebException instead of
            ' returning, so only successful responses reach the reader below.
            Dim response As WebResponse = request.GetResponse()
            dataStream = response.GetResponseStream()
            Dim reader As New StreamReader(dataStream)
            Dim responseFromServer As String = reader.ReadToEnd()
            strStatus = responseFromServer
            reader.Close()
            dataStream.Close()
            response.Close()

            Return strStatus

        Catch eweb As WebException
            ' A response object means the server answered, but its body is read and logged only
            ' for protocol errors; any other status that carries a response returns an empty
            ' string with no log entry.
            If Not eweb.Response Is Nothing Then
                Dim eResponse As Stream = eweb.Response.GetResponseStream()
                Dim sr As StreamReader = New StreamReader(eResponse)
                If eweb.Status = WebExceptionStatus.ProtocolError Then
                    Dim httpResponse = CType(eweb.Response, HttpWebResponse)
                    ' Logs code 70001 with the numeric status and its description, for example
                    ' Webexception! 401 : Unauthorized, plus the error body sent by the server.
                    InsertError(70001, String.Format("Webexception! {0} : {1}", CInt(httpResponse.StatusCode), httpResponse.StatusDescription), sr.ReadToEnd)
                End If
            Else
                ' strStatus is still empty in these handlers unless the failure came after the
                ' body was read, so the appended text is usually just the exception message.
                InsertError(70009, "Failed to Connect to Razer Merchant Service Server", eweb.Message & strStatus)
            End If
            ' Every failure path returns an empty string, never Nothing.
            Return ""
        Catch ex As Exception
            InsertError(70009, "Failed to Connect to Razer Merchant Service Server", ex.Message & strStatus)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Builds the initiate-stock body and sends it with the normal terminal credentials, then logs
    ''' it under RMS_PINREQ_VERIFY. The log is written whether or not the request succeeded, and it
    ''' records the request, not the response.
    ''' </summary>
    Public Function DoInitStockRequest(ByVal RefereceID As String, ByVal ProductCode As String, ByVal Quantity As String) As String
        Dim sReturn As String
        FSmartRMS.BuildCommandInitStockRequest(RefereceID, ProductCode, Quantity)
        Dim PostData As String = FSmartRMS.RMSCommandText
        Dim RMSWebURL As String = GetRMSURL(RMSModule.InitStockReq)
        ' The time is taken just before sending and converted to UTC. The format writes T and Z as
        ' literal characters, so 14:05:09 UTC becomes ...T14:05:09Z.
        Dim TrxDatetime = DateTime.Now
        TrxDatetime = TrxDatetime.ToUniversalTime()
        sReturn = RazerMerchantServiceRequest(PostData, RMSWebURL, TrxDatetime.ToString("yyyy-MM-ddTHH:mm:ssZ", System.Globalization.CultureInfo.InvariantCulture), False)
        ' Reading RMSCommandText again here relies on nothing having rebuilt it since the Build
        ' call above.
        InsertTouchNGoTerminalLog("SEND", RefereceID, FSmartRMS.RMSCommandText, "RMS_PINREQ_VERIFY")
        Return sReturn
    End Function

    ''' <summary>
    ''' Unlike the bill and TNG methods, TrxDate reaches the builder as a Date rather than
    ''' preformatted text, so BuildCommandConfStockRequest decides its text form.
    ''' </summary>
    Public Function DoConfirmStockRequest(ByVal RefereceID As String, ByVal AuthToken As String, ByVal TrxDate As Date) As String
        Dim sReturn As String
        FSmartRMS.BuildCommandConfStockRequest(AuthToken, TrxDate)
        Dim PostData As String = FSmartRMS.RMSCommandText
        Dim RMSWebURL As String = GetRMSURL(RMSModule.ConfStockReq)
        Dim TrxDatetime = DateTime.Now
        TrxDatetime = TrxDatetime.ToUniversalTime()
        sReturn = RazerMerchantServiceRequest(PostData, RMSWebURL, TrxDatetime.ToString("yyyy-MM-ddTHH:mm:ssZ", System.Globalization.CultureInfo.InvariantCulture), False)
        InsertTouchNGoTerminalLog("SEND", RefereceID, FSmartRMS.RMSCommandText, "RMS_PINREQ_CONFIRM")
        Return sReturn
    End Function

    ''' <summary>
    ''' Uses the same send path as the other stock calls, but nothing is written to the terminal log
    ''' afterwards.
    ''' </summary>
    Public Function DoInquiryStockRequest(ByVal Refno As String) As String
        Dim sReturn As String
        FSmartRMS.BuildCommandInquiryStockRequest(Refno)
        Dim PostData As String = FSmartRMS.RMSCommandText
        Dim RMSWebURL As String = GetRMSURL(RMSModule.InqStockReq)
        Dim TrxDatetime = DateTime.Now
        TrxDatetime = TrxDatetime.ToUniversalTime()
        sReturn = RazerMerchantServiceRequest(PostData, RMSWebURL, TrxDatetime.ToString("yyyy-MM-ddTHH:mm:ssZ", System.Globalization.CultureInfo.InvariantCulture), False)
        Return sReturn
    End Function

    ''' <summary>
    ''' Amount reaches the builder as a Decimal, so BuildCommandInitPayBill decides its text form in
    ''' the body; the sent body is logged under RMS_BILL_VERIFY.
    ''' </summary>
    Public Function DoInitPayBill(ByVal RefereceID As String, ByVal ProductCode As String, ByVal ReferenceNo1 As String, ByVal ReferenceNo2 As String, ByVal ReferenceNo3 As String, ByVal ReferenceNo4 As String, ByVal Amount As Decimal) As String
        Dim sReturn As String
        FSmartRMS.BuildCommandInitPayBill(RefereceID, ProductCode, ReferenceNo1, ReferenceNo2, ReferenceNo3, ReferenceNo4, Amount)
        Dim PostData As String = FSmartRMS.RMSCommandText
        Dim RMSWebURL As String = GetRMSURL(RMSModule.InitPayBill)
        Dim TrxDatetime = DateTime.Now
        TrxDatetime = TrxDatetime.ToUniversalTime()
        sReturn = RazerMerchantServiceRequest(PostData, RMSWebURL, TrxDatetime.ToString("yyyy-MM-ddTHH:mm:ssZ", System.Globalization.CultureInfo.InvariantCulture), False)
        InsertTouchNGoTerminalLog("SEND", RefereceID, FSmartRMS.RMSCommandText, "RMS_BILL_VERIFY")

        Return sReturn
    End Function

    Public Function DoConfirmPayBill(ByVal RefereceID As String, ByVal AuthToken As String, ByVal TrxDate As Date) As String
        Dim sReturn As String
        ' TrxDate is formatted without conversion to UTC and without the trailing Z, so a local
        ' 09:30:00 is sent as ...T09:30:00, unlike the UTC header timestamp below.
        FSmartRMS.BuildCommandConfPayBill(AuthToken, TrxDate.ToString("yyyy-MM-ddTHH:mm:ss", System.Globalization.CultureInfo.InvariantCulture))
        Dim PostData As String = FSmartRMS.RMSCommandText
        Dim RMSWebURL As String = GetRMSURL(RMSModule.ConfPayBill)
        Dim TrxDatetime = DateTime.Now
        TrxDatetime = TrxDatetime.ToUniversalTime()
        sReturn = RazerMerchantServiceRequest(PostData, RMSWebURL, TrxDatetime.ToString("yyyy-MM-ddTHH:mm:ssZ", System.Globalization.CultureInfo.InvariantCulture), False)
        InsertTouchNGoTerminalLog("SEND", RefereceID, FSmartRMS.RMSCommandText, "RMS_BILL_CONFIRM")
        Return sReturn
    End Function


    ''' <summary>
    ''' The TNG methods differ from the ones above in two ways. They pass True as the last argument,
    ''' so the request uses the TNG terminal ID and secret key, and they log with TA100 through
    ''' TA600 as the first log argument in place of SEND.
    ''' </summary>
    Public Function DoInitTNGProfile(ByVal MsgCode As String, ByVal RefID As String) As String
        Dim sReturn As String
        FSmartRMS.BuildCommandInitTNGProfile(MsgCode, RefID)
        Dim PostData As String = FSmartRMS.RMSCommandText
        Dim RMSWebURL As String = GetRMSURL(RMSModule.InitTNGProfile)
        Dim TrxDatetime = DateTime.Now
        TrxDatetime = TrxDatetime.ToUniversalTime()
        sReturn = RazerMerchantServiceRequest(PostData, RMSWebURL, TrxDatetime.ToString("yyyy-MM-ddTHH:mm:ssZ", System.Globalization.CultureInfo.InvariantCulture), False, True)
        InsertTouchNGoTerminalLog("TA100", RefID, FSmartRMS.RMSCommandText, "TNG_CARD_RELOAD")
        Return sReturn
    End Function

    Public Function DoInitTNGHostAuth(ByVal MsgCode As String, ByVal RefID As String, ByVal AuthCode As String, ByVal SAMBalance As String, ByVal sRandom As String, ByVal sCryptogram As String, ByVal TrxDate As Date) As String
        Dim sReturn As String
        ' Convert.ToDecimal uses the current culture and throws on text that is not a number. This
        ' runs before RazerMerchantServiceRequest's Try, so the exception reaches the caller; a
        ' Nothing balance converts to 0.
        Dim dBalance As Decimal = Convert.ToDecimal(SAMBalance)
        ' F gives two decimals in the current culture, so 12.5 becomes 12.50 and 7 becomes 7.00.
        Dim TngBalance As String = dBalance.ToString("F")
        FSmartRMS.BuildCommandInitTNGHostAuth(MsgCode, RefID, AuthCode, TngBalance, sRandom, sCryptogram, TrxDate.ToString("yyyy-MM-ddTHH:mm:ss", System.Globalization.CultureInfo.InvariantCulture))
        Dim PostData As String = FSmartRMS.RMSCommandText
        Dim RMSWebURL As String = GetRMSURL(RMSModule.InitTNGHostAuth)
        Dim TrxDatetime = DateTime.Now
        TrxDatetime = TrxDatetime.ToUniversalTime()
        sReturn = RazerMerchantServiceRequest(PostData, RMSWebURL, TrxDatetime.ToString("yyyy-MM-ddTHH:mm:ssZ", System.Globalization.CultureInfo.InvariantCulture), False, True)
        InsertTouchNGoTerminalLog("TA200", RefID, FSmartRMS.RMSCommandText, "TNG_CARD_RELOAD")
        Return sReturn
    End Function
    ''' <summary>
    ''' The card fields go to the builder unchanged as strings; only TrxDate is formatted here, as
    ''' local time with no zone suffix.
    ''' </summary>
    Public Function DoInitTNGOnlineCardValidation(ByVal MsgCode As String, ByVal RefID As String, ByVal sCardNo As String, ByVal sCardMFGNo As String, ByVal sCardBal As String, ByVal sReqAmount As String,
                                                  ByVal sIssuerID As String, ByVal sCardIssuertMachineCode As String, ByVal sCardTransNumber As String, ByVal slastRefillMachineCode As String, ByVal smachineCode As String, ByVal stransType As String, ByVal TrxDate As Date) As String
        Dim sReturn As String
        FSmartRMS.BuildCommandInitTNGOnlineCardValidation(MsgCode, RefID, sCardNo, sCardMFGNo, sCardBal, sReqAmount, sIssuerID, sCardIssuertMachineCode, sCardTransNumber, slastRefillMachineCode, smachineCode, stransType, TrxDate.ToString("yyyy-MM-ddTHH:mm:ss", System.Globalization.CultureInfo.InvariantCulture))
        Dim PostData As String = FSmartRMS.RMSCommandText
        Dim RMSWebURL As String = GetRMSURL(RMSModule.InitTNGOnlineCardValidation)
        Dim TrxDatetime = DateTime.Now
        TrxDatetime = TrxDatetime.ToUniversalTime()
        sReturn = RazerMerchantServiceRequest(PostData, RMSWebURL, TrxDatetime.ToString("yyyy-MM-ddTHH:mm:ssZ", System.Globalization.CultureInfo.InvariantCulture), False, True)
        InsertTouchNGoTerminalLog("TA300", RefID, FSmartRMS.RMSCommandText, "TNG_CARD_RELOAD")
        Return sReturn
    End Function
    ''' <summary>
    ''' Takes the same fields as online card validation plus the cryptogram, sends them to the fund
    ''' request endpoint and logs them as TA400.
    ''' </summary>
    Public Function DoInitTNGReloadFundRequest(ByVal MsgCode As String, ByVal RefID As String, ByVal sCardNo As String, ByVal sCardMFGNo As String, ByVal sCardBal As String, ByVal sReqAmount As String,
                                               ByVal sIssuerID As String, ByVal sCardIssuertMachineCode As String, ByVal sCardTransNumber As String, ByVal slastRefillMachineCode As String, ByVal smachineCode As String, ByVal stransType As String, ByVal TrxDate As Date, ByVal scryptogram As String) As String
        Dim sReturn As String
        FSmartRMS.BuildCommandInitTNGReloadFundRequest(MsgCode, RefID, sCardNo, sCardMFGNo, sCardBal, sReqAmount, sIssuerID, sCardIssuertMachineCode, sCardTransNumber, slastRefillMachineCode, smachineCode, stransType, TrxDate.ToString("yyyy-MM-ddTHH:mm:ss", System.Globalization.CultureInfo.InvariantCulture), scryptogram)
        Dim PostData As String = FSmartRMS.RMSCommandText
        Dim RMSWebURL As String = GetRMSURL(RMSModule.InitTNGReloadFundReq)
        Dim TrxDatetime = DateTime.Now
        TrxDatetime = TrxDatetime.ToUniversalTime()
        sReturn = RazerMerchantServiceRequest(PostData, RMSWebURL, TrxDatetime.ToString("yyyy-MM-ddTHH:mm:ssZ", System.Globalization.CultureInfo.InvariantCulture), False, True)
        InsertTouchNGoTerminalLog("TA400", RefID, FSmartRMS.RMSCommandText, "TNG_CARD_RELOAD")
        Return sReturn
    End Function
    ''' <summary>
    ''' Carries the finished card transaction to the card transaction endpoint: its status and
    ''' status message, card type, user category, obuNumber and batchRandom. It is logged as TA500.
    ''' </summary>
    Public Function DoUploadTNGCardTrx(ByVal MsgCode As String, ByVal RefID As String, ByVal sCardNo As String, ByVal sCardMFGNo As String, ByVal sCardBal As String, ByVal sReqAmount As String,
                                       ByVal sIssuerID As String, ByVal sCardIssuertMachineCode As String, ByVal sCardTransNumber As String, ByVal slastRefillMachineCode As String, ByVal smachineCode As String,
                                       ByVal scardTransactionStatus As String, ByVal CardTransactionStatusMsg As String, ByVal cscCardType As String, ByVal userCategory As String,
                                       ByVal obuNumber As String, ByVal batchRandom As String, ByVal stransType As String, ByVal TrxDate As Date, ByVal scryptogram As String) As String
        Dim sReturn As String
        FSmartRMS.BuildCommandUploadTNGCardTrx(MsgCode, RefID, sCardNo, sCardMFGNo, sCardBal, sReqAmount, sIssuerID, sCardIssuertMachineCode, sCardTransNumber, slastRefillMachineCode, smachineCode,
                                               scardTransactionStatus, CardTransactionStatusMsg, cscCardType, userCategory, obuNumber, batchRandom, stransType, TrxDate.ToString("yyyy-MM-ddTHH:mm:ss", System.Globalization.CultureInfo.InvariantCulture), scryptogram)
        Dim PostData As String = FSmartRMS.RMSCommandText
        Dim RMSWebURL As String = GetRMSURL(RMSModule.UploadTNGTrx)
        Dim TrxDatetime = DateTime.Now
        TrxDatetime = TrxDatetime.ToUniversalTime()
        sReturn = RazerMerchantServiceRequest(PostData, RMSWebURL, TrxDatetime.ToString("yyyy-MM-ddTHH:mm:ssZ", System.Globalization.CultureInfo.InvariantCulture), False, True)
        InsertTouchNGoTerminalLog("TA500", RefID, FSmartRMS.RMSCommandText, "TNG_CARD_RELOAD")
        Return sReturn
    End Function
    ''' <summary>
    ''' Works like the validation call but adds a blacklist code; it is sent to the blacklisted card
    ''' endpoint and logged as TA600.
    ''' </summary>
    Public Function DoUploadTNGBlackList(ByVal MsgCode As String, ByVal RefID As String, ByVal sCardNo As String, ByVal sCardMFGNo As String, ByVal sCardBal As String, ByVal sReqAmount As String,
                                         ByVal sIssuerID As String, ByVal sCardIssuertMachineCode As String, ByVal sCardTransNumber As String, ByVal slastRefillMachineCode As String, ByVal smachineCode As String, ByVal sBlacklistCode As String, ByVal stransType As String, ByVal TrxDate As Date) As String
        Dim sReturn As String
        FSmartRMS.BuildCommandUploadTNGBlackList(MsgCode, RefID, sCardNo, sCardMFGNo, sCardBal, sReqAmount, sIssuerID, sCardIssuertMachineCode, sCardTransNumber, slastRefillMachineCode, smachineCode, sBlacklistCode, stransType, TrxDate.ToString("yyyy-MM-ddTHH:mm:ss", System.Globalization.CultureInfo.InvariantCulture))
        Dim PostData As String = FSmartRMS.RMSCommandText
        Dim RMSWebURL As String = GetRMSURL(RMSModule.UploadTNGBlackListCard)
        Dim TrxDatetime = DateTime.Now
        TrxDatetime = TrxDatetime.ToUniversalTime()
        sReturn = RazerMerchantServiceRequest(PostData, RMSWebURL, TrxDatetime.ToString("yyyy-MM-ddTHH:mm:ssZ", System.Globalization.CultureInfo.InvariantCulture), False, True)
        InsertTouchNGoTerminalLog("TA600", RefID, FSmartRMS.RMSCommandText, "TNG_CARD_RELOAD")
        Return sReturn
    End Function

    ''' <summary>
    ''' Members are numbered 1 to 28 and each has a path in GetRMSURL; a member added without a
    ''' matching case resolves to an empty URL. Only the stock, bill and TNG members have a Do
    ''' method here.
    ''' </summary>
    Enum RMSModule
        InitStockReq = 1
        ConfStockReq = 2
        InqStockReq = 3
        InitPayBill = 4
        ConfPayBill = 5
        InitGiftCardReq = 6
        ConfGiftCardReq = 7
        InitRazerCashReq = 8
        ConfRazerCashReq = 9
        OfflinePayment = 10
        OfflineInquiry = 11
        OfflineReversal = 12
        OfflineRefund = 13
        OfflinePrePayment = 14
        OfflinePreInquiry = 15
        GetProductListByMobileNo = 16
        SubmitTopUp = 17
        ReqTopUp = 18
        CheckTrxStatus = 19
        SubmitEODSum = 20
        SubmitEODDetails = 21
        GetEODSum = 22

        InitTNGProfile = 23
        InitTNGHostAuth = 24
        InitTNGOnlineCardValidation = 25
        InitTNGReloadFundReq = 26
        UploadTNGTrx = 27
        UploadTNGBlackListCard = 28

    End Enum

End Class
