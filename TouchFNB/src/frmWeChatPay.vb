' Takes a WeChat Pay auth code typed or scanned by the cashier, turns the displayed amount into
' cents and sends a RevenueMonster quick-pay request without blocking the form. A completion
' handler deserializes the JSON reply, copies the result into the public Res* fields and closes
' the form when the status is SUCCESS. Callers set the Req* fields before showing the form and
' read TransactionSuccess and the Res* fields after it closes. The cancel button cancels the
' pending request, asks the cashier to confirm, reverses the order by its generated id and closes
' the form as unpaid. ProcessPayment_UIEnableSwitch moves the controls between idle and processing
' states around each request.
Imports System.Net
Imports System.Threading
Imports Newtonsoft.Json
Imports RevenueMonsterSDK

Public Class frmWeChatPay

    ''' <summary>
    ''' Inputs the caller sets before showing the form. ReqInvoiceNumber is used as the prefix of
    ''' each order id, and after a successful payment it is overwritten with the full order id.
    ''' </summary>
    Public ReqCommandID As String = String.Empty
    Public ReqTerminalID As String = String.Empty
    Public ReqMerchantID As String = String.Empty
    Public ReqTransactionAmount As Double = 0.0
    Public ReqInvoiceNumber As String = String.Empty


    ''' <summary>
    ''' Outputs filled by ProcessPaymentResult only when the reply status is SUCCESS. Otherwise they
    ''' keep their earlier values, except ResTerminalID, which is also copied from ReqTerminalID
    ''' when a request is built.
    ''' </summary>
    Public ResStatusCode As String = String.Empty
    Public ResTransactionDateTime As DateTime
    Public ResTerminalID As String = String.Empty
    Public ResTraceNo As String = String.Empty
    Public ResMerchantID As String = String.Empty
    Public ResCardType As String = String.Empty
    Public ResCardHolderName As String = String.Empty
    Public ResBatchNumber As String = String.Empty
    Public ResCardPan As String = String.Empty
    Public ResApprovalCode As String = String.Empty
    ''' <summary>
    ''' Reset to False at the start of each result check and by the cancel button, so a form closed
    ''' any other way reads False unless a SUCCESS reply arrived.
    ''' </summary>
    Public TransactionSuccess As Boolean = False
    ''' <summary>
    ''' Replaced by WaitWebRequest, which registers DoAfterCancel on its token. The instance created
    ''' here has no registration, so cancelling it only marks the token.
    ''' </summary>
    Dim _CancellationSource As New CancellationTokenSource
    ''' <summary>
    ''' Starts at a random value on load and is incremented before each attempt, so each retry on
    ''' the same form sends a new order id.
    ''' </summary>
    Dim _runningOrderID As Integer = 0
    ''' <summary>
    ''' Holds the order id last sent, which the cancel button uses as the reversal key.
    ''' </summary>
    Dim _OrderId As String = String.Empty

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmWeChatPay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The upper bound of Random.Next is exclusive, so the start value is 1 to 9989.
        _runningOrderID = GetRandom(1, 9990)
        _OrderId = String.Empty
        ' Cancel is enabled only while a request is in progress.
        btn_Cancel.Enabled = False
        ' Shown with two decimals, e.g. 12.5 becomes "12.50". The click handler reads this text
        ' back rather than ReqTransactionAmount.
        lblAmount.Text = ReqTransactionAmount.ToString("F")


    End Sub

    Private Sub frmWeChatPay_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        txtBarcode.Focus()
    End Sub

    Private Sub btnCheckNow_Click(sender As Object, e As EventArgs) Handles btnCheckNow.Click
        ' Switching to the processing state first disables the check button, which also blocks the
        ' Enter key path. Each validation failure below switches back before leaving.
        ProcessPayment_UIEnableSwitch(True)
        Try

            Dim authCode As String = txtBarcode.Text
            Dim errMsg As String = ""
            Dim postData As RevenueMonsterSDK.PostQuickPayData

            ' Codes shorter than two characters are rejected without contacting the gateway.
            If authCode.Length < 2 Then
                ShowWaitDialog("Invalid WeChatPay Auth BarCode.", True, "")
                ProcessPayment_UIEnableSwitch(False)
                Exit Sub
            End If

            Dim txtamount As Object = lblAmount.Text.Trim()

            Dim amount As Double
            If (Double.TryParse(txtamount, amount) = False) Then
                ShowWaitDialog("Error. Amount can not be parse into Double.", True, "")
                ProcessPayment_UIEnableSwitch(False)
                Exit Sub
            End If

            ' Converts ringgit to cents. For example, 12.50 becomes 1250. Fractions of a cent are
            ' rounded.
            Dim amountMsg As Integer = Math.Round(amount * 100)

            ' For example, 0.09 becomes 9 and is rejected, while 0.10 becomes 10 and is accepted.
            If (amountMsg < 10) Then
                errMsg = "Error. Amount can not be lower than RM0.10."
                ShowWaitDialog(errMsg, True, "")
                ProcessPayment_UIEnableSwitch(False)
                Exit Sub
            End If

            postData = New RevenueMonsterSDK.PostQuickPayData
            postData.authCode = authCode
            postData.order = New RevenueMonsterSDK.PostQuickPayData.OrderItem
            postData.order.amount = amountMsg
            postData.order.currencyType = "MYR"
            ' For example, invoice "INV1" with a running id of 500 sends "INV1-501", and a retry
            ' sends "INV1-502".
            _runningOrderID += 1
            _OrderId = ReqInvoiceNumber & "-" & _runningOrderID
            postData.order.id = _OrderId
            postData.order.title = "WeChat Pay Order"
            postData.order.detail = "WeChatPay Using Post."
            postData.ipAddress = "8.8.8.8"

            postData.order.additonalData = "Test order"

            ResTerminalID = ReqTerminalID
            postData.terminalId = ReqTerminalID

            ' Settings are loaded here to supply the store id. The credentials are read again
            ' inside FetchDataAsync.
            Dim wcSetting = New WeChatPaySetting()
            wcSetting.LoadSetting()
            Dim clientSetting = wcSetting.GetClientSettingValue
            postData.storeId = clientSetting.StoreID

            ' Returns as soon as the request starts, so the form stays in the processing state
            ' until the completion handler's Finally block resets it. The Catch below sees only
            ' errors raised while the request was being built.
            FetchDataAsync(postData)

        Catch ex As Exception
            Dim errmsg As String = "Error: "
            errmsg += ex.Message & Environment.NewLine

            If ex.InnerException IsNot Nothing Then
                errmsg += ex.InnerException.Message

            End If
            ShowWaitDialog(errmsg, True, "")
            ProcessPayment_UIEnableSwitch(False)
        End Try

    End Sub

    ''' <summary>
    ''' Starts SendRequestToPaymentGateWay on a task tied to a fresh cancellation token. The task's
    ''' Boolean result is not read here.
    ''' </summary>
    Private Sub WaitWebRequest(payData As RevenueMonsterSDK.PostQuickPayData)

        Dim tsk As Task(Of Boolean)

        _CancellationSource = New CancellationTokenSource
        Dim ct As CancellationToken = _CancellationSource.Token

        ' The current _OrderId is passed as the callback state when the callback is registered, so
        ' a later cancellation reverses that order even if _OrderId has changed since.
        _CancellationSource.Token.Register(AddressOf DoAfterCancel, _OrderId)
        tsk = Task.Factory.StartNew(Function() SendRequestToPaymentGateWay(payData), ct)

    End Sub

    ''' <summary>
    ''' Runs on the thread that calls Cancel, because registered callbacks run during the Cancel
    ''' call. A failed reversal is reported inside ReversePayment, so only success is shown here.
    ''' </summary>
    Private Sub DoAfterCancel(orderId As Object)
        ProcessPayment_UIEnableSwitch(False)
        Dim result = ReversePayment(orderId)
        If result Then
            MessageBox.Show("Payment Canceled and reversed", "Payment Canceled", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        Return
    End Sub

    'post reverse
    Private Function ReversePayment(orderId As Object) As Boolean
        Try
            Dim setting As New WeChatPaySetting
            Dim clientSetting = setting.GetClientSettingValue
            Dim clientId = clientSetting.ClientID
            Dim tokenId = clientSetting.AccessToken
            Dim secret = clientSetting.ClientSecret
            Dim privateKey = clientSetting.PrivateRSAKey
            Dim sand = clientSetting.SandBoxMode

            ' The reversal is keyed by the order id that btnCheckNow_Click generated, e.g.
            ' "INV1-501".
            Dim refundKID = CStr(orderId)
            Dim postReverseResult = New APIPostReverseResult()
            Dim errMsg As String = ""

            Dim rmobj As New RMManager(sand)
            Dim bStatus As Boolean = False
            Try
                ' An exception here is logged through CatchError and leaves bStatus False, which
                ' leads to the "No Payment to Reverse." dialog.
                bStatus = rmobj.DoPostReverse(
                    tokenId, clientId, secret, privateKey, refundKID, postReverseResult, errMsg)
            Catch ex As Exception
                Call CatchError(97100, "Transaction Reverse Error. See error detail for more info.", ex.Message)

            End Try

            If bStatus Then
                ' Success needs both a successful call and a reply code equal to SUCCESS, ignoring
                ' case and surrounding spaces, so " success " passes.
                bStatus = postReverseResult.code.Trim.ToUpper.Equals("SUCCESS")
            Else
                ShowWaitDialog("No Payment to Reverse.", True, "")
            End If

            Return bStatus

        Catch ex As Exception
            ' Any other failure reports the payment as not reversed and shows the error.
            ShowWaitDialog("Payment Reversal Error. " & Environment.NewLine & ex.Message, True, "")
            Return False
        End Try

    End Function

    ''' <summary>
    ''' A blocking counterpart of the asynchronous request. It calls DoPostQuickPay, runs
    ''' ProcessPaymentResult on the reply and, on success, stores the order id in ReqInvoiceNumber
    ''' and closes the form.
    ''' </summary>
    Private Function SendRequestToPaymentGateWay(payData As RevenueMonsterSDK.PostQuickPayData) As Boolean
        Try
            Dim setting = New WeChatPaySetting()
            Dim clientSetting = setting.GetClientSettingValue
            Dim tokenId = clientSetting.AccessToken
            Dim clientId = clientSetting.ClientID
            Dim secret = clientSetting.ClientSecret
            Dim privateKey = clientSetting.PrivateRSAKey
            Dim sand = clientSetting.SandBoxMode
            Dim postData = payData

            Dim postQuickPayResult = New APIPostQuickPayResult()
            Dim errMsg As Object = ""

            Dim rmobj As New RMManager(sand)
            Dim bStatus As Boolean = False
            Try
                ' An exception is logged through CatchError and leaves bStatus False, so the
                ' failure dialog follows with whatever errMsg holds.
                bStatus = rmobj.DoPostQuickPay(
                   tokenId, clientId, secret, privateKey, postData, postQuickPayResult, errMsg)
            Catch ex As Exception
                Call CatchError(97100, "Payment Error. See error detail for more info.", ex.Message)
            End Try


            If bStatus = True Then

                ' ProcessPaymentResult also returns the UI to idle and is True only for a SUCCESS
                ' status.
                Dim bProcessResult = ProcessPaymentResult(postQuickPayResult)

                If bProcessResult Then
                    ReqInvoiceNumber = postData.order.id
                    Me.Close()
                    Return True
                End If
            Else
                Dim msg = "Payment Failure. See detail below for more information." & Environment.NewLine & Environment.NewLine & errMsg

                ShowWaitDialog(msg, True, "")

            End If

        Catch ex As Exception

            Dim msg As String = "Error occurred when requesting WeChatPayment service. Detail Error below:" & Environment.NewLine & Environment.NewLine & ex.Message
            ShowWaitDialog(msg, True, "")
            ProcessPayment_UIEnableSwitch(False)
            Return False
        Finally
        End Try
        ' Reached when the reply was not SUCCESS or after the failure dialog, so the UI is reset
        ' and False is returned.
        ProcessPayment_UIEnableSwitch(False)
        Return False

    End Function
    ''' <summary>
    ''' Maps a quick-pay reply onto the Res* fields. Both the asynchronous handler and the blocking
    ''' path call it. The status is compared in upper case, and FAILED or any other status leaves
    ''' TransactionSuccess False.
    ''' </summary>
    Public Function ProcessPaymentResult(postQuickPayResult As APIPostQuickPayResult) As Boolean
        TransactionSuccess = False
        ProcessPayment_UIEnableSwitch(False)
        Select Case postQuickPayResult.item.status.ToUpper
            Case "SUCCESS"
                Dim BatchNumber As String = postQuickPayResult.item.referenceId
                ' Keeps at most the last 20 characters. For example, a 25-character reference
                ' keeps characters 6 through 25.
                BatchNumber = SubStringFromEndString(BatchNumber, 20)
                TransactionSuccess = True
                ResStatusCode = postQuickPayResult.code
                ResApprovalCode = postQuickPayResult.item.transactionId
                ResBatchNumber = BatchNumber
                ResCardHolderName = postQuickPayResult.item.payee.userId
                ' The wallet's payment method and type are stored in the card fields, so callers
                ' reading card-style results get wallet values.
                ResCardPan = postQuickPayResult.item.method
                ResCardType = postQuickPayResult.item.type

                ResMerchantID = postQuickPayResult.item.store.id
                ResTerminalID = postQuickPayResult.item.terminalId
                ResTraceNo = postQuickPayResult.item.store.id
                Dim txtDateTime As DateTime = Nothing
                ' If transactionAt cannot be parsed, the local current time is recorded instead.
                Dim bResult = DateTime.TryParse(postQuickPayResult.item.transactionAt, txtDateTime)
                ResTransactionDateTime = If(bResult = True, txtDateTime, Date.Now)
            Case "FAILED"

                TransactionSuccess = False
            Case Else

        End Select


        Return TransactionSuccess
    End Function

    Private Sub txtBarcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBarcode.KeyPress
        ' Chr(13) is Enter. Requiring btnCheckNow.Enabled stops Enter from starting a second
        ' request while one is pending.
        If e.KeyChar = Chr(13) AndAlso btnCheckNow.Enabled Then
            'Press enter is equal to btnCheckNow Click
            btnCheckNow_Click(btnCheckNow, New EventArgs)

        End If

    End Sub

    ''' <summary>
    ''' Builds a ten-character string of digits, one per loop pass, from a Random created for this
    ''' call.
    ''' </summary>
    Function GenerateNumber() As String

        Dim r As Random
        r = New Random
        Dim str As String = ""
        For i As Integer = 1 To 10
            str = str & r.Next(0, 9).ToString
        Next
        Return str
    End Function

    ''' <summary>
    ''' True means processing: the check button is disabled, the progress label and bar are shown
    ''' and cancel is enabled. False restores the idle state.
    ''' </summary>
    Private Sub ProcessPayment_UIEnableSwitch(flag As Boolean)
        btnCheckNow.Enabled = Not flag
        lbl_ProcessingPayment.Visible = flag
        pb_paymentProcess.Visible = flag
        btn_Cancel.Enabled = flag
    End Sub


    Private Sub btn_Cancel_Click(sender As Object, e As EventArgs) Handles btn_Cancel.Click
        ' A token from a CancellationTokenSource reports CanBeCanceled as True even after it has
        ' been cancelled, so this check passes whenever the source exists. Cancelling runs
        ' DoAfterCancel if WaitWebRequest registered it.
        If _CancellationSource.Token.CanBeCanceled Then
            _CancellationSource.Cancel()
        End If

        ' This source's token was given to DoPostQuickPayAsync. Answering Cancel in the prompt
        ' leaves the form open and the request running.
        If CancellationSource.Token.CanBeCanceled Then
            If MsgBox("Please ensure customer cancel their payment transaction before proceed.", vbOKCancel).Equals(MsgBoxResult.Ok) Then
                ProcessPayment_UIEnableSwitch(False)

                ' ReversePayment runs first, and the second prompt appears only when it returns
                ' False. Answering No restores the processing state and keeps the form open, while
                ' answering Yes continues to close the form as unpaid.
                If Not ReversePayment(_OrderId) AndAlso MsgBox("Payment was not reversed. Close this payment as unpaid?", vbYesNo).Equals(MsgBoxResult.No) Then
                    ProcessPayment_UIEnableSwitch(True)
                    Exit Sub
                End If
                ' The pending request's token is cancelled only after the reversal step.
                CancellationSource.Cancel()

            Else
                Exit Sub
            End If


        End If

        TransactionSuccess = False
        ' The window closes as unpaid once the cashier confirms the cancellation.
        Me.Close()


    End Sub

    ''' <summary>
    ''' The Static generator is created once and reused on later calls. Max is exclusive.
    ''' </summary>
    Public Function GetRandom(ByVal Min As Integer, ByVal Max As Integer) As Integer
        Static Generator As System.Random = New System.Random()
        Return Generator.Next(Min, Max)
    End Function

    ''' <summary>
    ''' Replaced for each request by FetchDataAsync. Its token is what the cancel button's
    ''' confirmation path cancels.
    ''' </summary>
    Dim CancellationSource As New CancellationTokenSource


    ''' <summary>
    ''' Reads the client credentials, creates a new token source and starts the asynchronous
    ''' quick-pay call with QuickPay_UploadStringCompletedEventHandler as its completion callback.
    ''' An ArgumentNullException is reported as a missing RSA key.
    ''' </summary>
    Private Sub FetchDataAsync(quickPayData As RevenueMonsterSDK.PostQuickPayData)
        Dim setting = New WeChatPaySetting()
        Dim clientSetting = setting.GetClientSettingValue

        Dim clientId = clientSetting.ClientID
        Dim tokenId = clientSetting.AccessToken
        Dim secret = clientSetting.ClientSecret
        Dim privateKey = clientSetting.PrivateRSAKey
        Dim sand = clientSetting.SandBoxMode
        Dim errMsg As Object = ""

        CancellationSource = New CancellationTokenSource


        Dim rmobj As New RMManager(sand)
        Try

            rmobj.DoPostQuickPayAsync(
                tokenId, clientId, secret, privateKey, quickPayData, CancellationSource.Token, AddressOf QuickPay_UploadStringCompletedEventHandler)

        Catch ex As ArgumentNullException
            errMsg = "Client Private RSA key is not set. Please ensure RSA key is set in respective Database."
            errMsg = errMsg + Environment.NewLine & Environment.NewLine + ex.Message
            Call CatchError(97100, "Payment Error. See error detail for more info.", errMsg)
            ProcessPayment_UIEnableSwitch(False)
        Catch ix As Exception
            Call CatchError(97100, "Payment Error. See error detail for more info.", ix.Message)
            ProcessPayment_UIEnableSwitch(False)
        End Try


    End Sub


    ''' <summary>
    ''' e.Result raises an exception when the request failed or was cancelled. A failed request
    ''' arrives wrapped, with the WebException as its inner exception, which the general Catch
    ''' unwraps.
    ''' </summary>
    Private Sub QuickPay_UploadStringCompletedEventHandler(sender As Object, e As Net.UploadStringCompletedEventArgs)
        Try
            Dim jsonResponse As String = e.Result
            Dim responseObject As APIPostQuickPayResult = JsonConvert.DeserializeObject(Of APIPostQuickPayResult)(jsonResponse)
            Dim bProcessResult = ProcessPaymentResult(responseObject)

            If bProcessResult Then
                ' The stored id comes from the reply's order, not from the request.
                ReqInvoiceNumber = responseObject.item.order.id
                Me.Close()
            Else
                Dim errMsg As String = "Error Message: {0}"
                ' Each level is checked for Nothing so that a reply without an item or error still
                ' produces a message.
                If responseObject.item IsNot Nothing AndAlso responseObject.item.error IsNot Nothing AndAlso
    Not String.IsNullOrWhiteSpace(responseObject.item.error.message) Then
                    errMsg = String.Format(errMsg, responseObject.item.error.message)
                Else
                    errMsg = String.Format(errMsg, "No error message.")
                End If
                ShowWaitDialog("Payment Failure. " & Environment.NewLine & errMsg, True, "")

            End If
        Catch webEx As Net.WebException
            Dim errMsg As String = ReturnWebExceptionResponse(webEx)
            ShowWaitDialog(errMsg, True, "")

        Catch ex As Exception
            Dim finalErrorMsg As String = String.Empty
            ' Unwraps the WebException that e.Result wraps, so HTTP status and body details are
            ' shown when there is a response.
            Dim webEx As Net.WebException = TryCast(ex.InnerException, Net.WebException)
            If webEx IsNot Nothing Then
                finalErrorMsg += ReturnWebExceptionResponse(webEx)
            Else
                If ex IsNot Nothing Then
                    Dim text = "Message: {0} " & Environment.NewLine
                    finalErrorMsg += Environment.NewLine & String.Format(text, ex.Message)
                End If

                If ex.InnerException IsNot Nothing Then
                    Dim text = "Inner Exception Error message - {0}" & Environment.NewLine & Environment.NewLine
                    finalErrorMsg += String.Format(text, ex.InnerException.Message)
                End If
            End If
            ' This path logs through CatchError with code 94000 instead of showing the wait
            ' dialog.
            Call CatchError(94000, "Payment Error. See Error Detail for more information", finalErrorMsg)
        Finally
            ' Runs on every outcome, so the form leaves the processing state even after a success
            ' or a failure dialog.
            ProcessPayment_UIEnableSwitch(False)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a multi-line message from the HTTP status code, its description, the JSON error body
    ''' and any hint text. When there is no response, for example when the connection failed, only
    ''' the exception message is returned.
    ''' </summary>
    Private Function ReturnWebExceptionResponse(webEx As Net.WebException) As String
        Dim finalErrorMsg As Object = String.Empty
        If webEx.Response IsNot Nothing Then
            Dim statusCode As String = CStr(CType(webEx.Response, HttpWebResponse).StatusCode)
            ' Enum.Parse accepts the text whether it holds the status name or its number, and CInt
            ' gives the numeric code, for example 403.
            Dim statusCodeId As Integer = CInt([Enum].Parse(GetType(HttpStatusCode), statusCode))
            finalErrorMsg = String.Empty

            Dim strMsg As String = ReturnCodeMessage(statusCodeId)

            ' Only statuses known to ReturnCodeMessage (401, 403 and 422) add cashier instructions.
            finalErrorMsg += String.Format("Status Code : {0}", statusCodeId) & Environment.NewLine

            finalErrorMsg += String.Format("Status Description : {0}", CType(webEx.Response, HttpWebResponse).StatusDescription) & Environment.NewLine

            Dim serverResponse As String = ""
            ' The error body is read as UTF-8 so that it can be deserialized as JSON.
            Using readStream = New System.IO.StreamReader(webEx.Response.GetResponseStream(), System.Text.Encoding.UTF8)
                serverResponse += readStream.ReadToEnd()
            End Using

            ' An empty body deserializes to Nothing, which skips the error lines.
            Dim objResponse = CType(JsonConvert.DeserializeObject(serverResponse, GetType(ErrorMessageAPI)), ErrorMessageAPI)
            If objResponse IsNot Nothing Then
                finalErrorMsg += "Error Code : " & objResponse.Error.message & Environment.NewLine
                finalErrorMsg += "Error Description : " & objResponse.Error.message & Environment.NewLine
            End If
            If strMsg.Length > 0 Then
                finalErrorMsg += Environment.NewLine & strMsg & Environment.NewLine & Environment.NewLine
            End If
        Else
            finalErrorMsg += webEx.Message
        End If
        Return finalErrorMsg

    End Function

    ''' <summary>
    ''' Returns hint lines for 401, 403 and 422, each ending with a newline. Any other code gives an
    ''' empty string, so the caller adds no hint block.
    ''' </summary>
    Private Function ReturnCodeMessage(code As Integer) As String
        Dim msg As String = String.Empty

        Dim sb = New System.Text.StringBuilder()

        Select Case code
            Case 401
                sb.AppendLine("The WeChat API token is unauthorized.")
                sb.AppendLine("Please refresh your WeChat API Access token using Galsaro application.")
                sb.AppendLine("Or contact administrator of the system.")


            Case 403
                sb.AppendLine("Action Fobbiden. Please check your WeChatPay BarCode/QRcode (or Authorization code) payment.")

                sb.AppendLine("Barcode/Qrcode (Authorization code) may already expired or invalid.")
                sb.AppendLine("Please rescan bar code/QR code.")
                sb.AppendLine("See error description for more info.")
                sb.AppendLine("If error is 'request signature is invalid'. Please check for private RSA key value is correctly inserted in database.")


            Case 422
                sb.AppendLine("Payment authorization Code error. Please check your WeChatPay BarCode/QRcode (or Authorization code) payment.")
                sb.AppendLine("Barcode/Qrcode (Authorization code) have already expired or invalid.")
                sb.AppendLine("Please rescan bar code/QR code.")

            Case Else
                msg = String.Empty
                Exit Select
        End Select

        msg = sb.ToString

        Return msg
    End Function

    ''' <summary>
    ''' The length check is fixed at 20 whatever lengthToSub is. For a 25-character input with
    ''' lengthToSub 20, it takes 20 characters starting at index 5.
    ''' </summary>
    Public Shared Function SubStringFromEndString(stringToSub As String, lengthToSub As Integer) As String

        ' Strings of 20 characters or fewer are returned unchanged.
        Dim StringLength As Integer = stringToSub.Length
        Dim temp As String = stringToSub
        If StringLength > 20 Then
            temp = stringToSub.Substring(StringLength - lengthToSub, lengthToSub)
        End If

        Return temp

    End Function

End Class
