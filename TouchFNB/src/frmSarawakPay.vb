' Charges a customer's scanned SarawakPay barcode for the requested amount and reports the result
' to the caller through IsTransactionSuccess. A payment loads the merchant settings, builds a
' payment service and runs the create-order request as a background task while a countdown timer
' ticks. Continuations back on the form's thread either pass a good reply to a wait-confirmation
' screen or show the fault. If the countdown elapses first, the order's token is cancelled and a
' close-order request is sent for the remembered merchant order number. A memento field keeps the
' latest order so the cancel button can close it later.
Imports System.Text
Imports DevComponents.DotNetBar.Controls
Imports RevenueMonsterSDK
Imports SarawakPayAPI
Imports SarawakPayAPI.POCO

Public Class frmSarawakPay
    ''' <summary>
    ''' The three request fields are read when the form is shown and when payment starts, so the
    ''' caller must set them before showing the form.
    ''' </summary>
    Public ReqInvoiceNumber As String = String.Empty
    Public ReqTerminalID As String = String.Empty
    Public ReqTransactionAmount As Double
    ''' <summary>
    ''' Becomes True only when the wait-confirmation screen reports success; every other path leaves
    ''' it False.
    ''' </summary>
    Public Property IsTransactionSuccess As Boolean = False
    Public Property TransactionResponse As frmSarawakPayResponse = New frmSarawakPayResponse

    ''' <summary>
    ''' Built with the empty constructor, so MerchantId stays Nothing until the first SaveMemento;
    ''' btn_Cancel uses that to tell whether any order exists yet.
    ''' </summary>
    Private _transactionMemento As New SPayTransactionMemento
    Private _sarawakPayLogger As New SarawakPayLogging
    ''' <summary>
    ''' DoPayment replaces this source for each order, and the elapsed handler cancels whichever
    ''' source is current.
    ''' </summary>
    Private _cancelTokenSource As New Threading.CancellationTokenSource
    Private _cancellationToken As Threading.CancellationToken
    Private _CreateOrdertimer As SarawakPayTimer
    Private Const TIMEOUT_SECONDS As Integer = 30

    Public Sub New()

        ' Add any initialization after the InitializeComponent() call.
        InitializeComponent()
        ' The timer gets the 30-second limit, a per-tick callback that refreshes the countdown
        ' label, and an elapsed callback that cancels the pending order.
        _CreateOrdertimer = New SarawakPayTimer(TIMEOUT_SECONDS, AddressOf PaymentCommuniationTimer_Interval, AddressOf PaymentCommuniationTimer_Elapsed, Me)
    End Sub

    Private Sub frmSarawakPay_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' N2 gives two decimals with group separators, e.g. 1234.5 shows as 1,234.50 under an
        ' English culture.
        lblAmount.Text = ReqTransactionAmount.ToString("N2")
        ' Focus goes to the barcode box so scanned or typed input lands there without a click.
        txtBarcode.Select()
    End Sub

    Private Sub txtBarcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBarcode.KeyPress
        ' Chr(13) is the carriage return sent by Enter, so finishing a code runs the same path as
        ' clicking the payment button.
        If e.KeyChar = Chr(13) Then
            btnPayment_Click(btnPayment, New EventArgs)
        End If
    End Sub
    Private Sub btnPayment_Click(sender As Object, e As EventArgs) Handles btnPayment.Click

        Dim docNo As String = ReqInvoiceNumber
        Dim customerToken As String = txtBarcode.Text.Trim

        Try
            Dim amountDouble As Double = 0
            ' ReqTransactionAmount is turned into text and parsed back; if parsing fails nothing
            ' happens and the controls stay enabled.
            Dim canConvert As Boolean = Double.TryParse(ReqTransactionAmount, amountDouble)
            If canConvert Then

                ' The busy layout goes up before the request, so the payment and close buttons
                ' can't start a second order while one is pending.
                PaymentUISwitch(False)
                DoPayment(docNo, customerToken, amountDouble)

            End If
        Catch ex As Exception
            FuncLib.CatchError(97100, ex.Message, ex.ToString)

            PaymentUISwitch(True)
        End Try

    End Sub
    ''' <summary>
    ''' True restores the idle layout (progress hidden, payment and close enabled); False shows the
    ''' progress bar, status and countdown and locks both buttons. The cancel button is never
    ''' toggled here.
    ''' </summary>
    Private Sub PaymentUISwitch(ByVal IsUserEnabled As Boolean)

        pb_paymentProcess.Visible = Not IsUserEnabled
        lbl_ProcessingPayment.Visible = Not IsUserEnabled
        lbl_timeOutTimer.Visible = Not IsUserEnabled

        btnClose.Enabled = IsUserEnabled
        btnPayment.Enabled = IsUserEnabled


    End Sub
    Private Sub DoPayment(ByVal DocumentNo As String, ByVal customerToken As String, ByVal amountDouble As Double)

        ' A settings failure is reported on its own and exits before any order number or memento
        ' is created.
        Dim sPaySettingPOCO As SarawakPayPaymentSettingPOCO
        Try
            sPaySettingPOCO = GetSarawakPaySetting()
        Catch ex As Exception
            FuncLib.CatchError(97100, "Error getting SarawakPay Payment Setting: " & ex.Message, ex.ToString)
            PaymentUISwitch(True)
            Exit Sub
        End Try


        Try
            ' A missing record is thrown here so it falls to the catch at the end of this method,
            ' which logs it, shows it and re-enables the form.
            If sPaySettingPOCO Is Nothing Then Throw New NullReferenceException("SarawakPay Merchant Setting is empty. Please ensure SarawakPay setting has been set in Galsaro and sync to POS.")

            ' Construct SarawakPay Payment Service, Generate OrderNo 
            Dim merchantID As String = sPaySettingPOCO.MerchantID
            Dim merchantRSAPrivateKey As String = sPaySettingPOCO.MerchantRSAPrivateKey
            Dim sPayRSAPublicKey As String = sPaySettingPOCO.SarawakPayRSAPublicKey
            Dim sPayBaseApiUrl As String = sPaySettingPOCO.BaseApiUrl

            Dim sPayService As SarawakPayPaymentService = New SarawakPayPaymentService(merchantID, merchantRSAPrivateKey, sPayRSAPublicKey, sPayBaseApiUrl)
            ' The merchant order number is derived from the document number; the provider's own
            ' order number is not known until the reply.
            Dim orderNo As String = sPayService.GenerateOrderNo(DocumentNo)

            ' Saved before the task starts, with an empty provider order number, so the timeout
            ' handler can already cancel by merchant order number.
            SaveMemento(merchantID, orderNo, String.Empty, amountDouble)
            _cancelTokenSource = New Threading.CancellationTokenSource
            _cancellationToken = _cancelTokenSource.Token
            ' The reply is checked against this order's own token, as a later payment replaces the field.
            Dim orderCancellationToken As Threading.CancellationToken = _cancellationToken

            ' The task is created unstarted so both continuations are attached before Start runs
            ' it.
            Dim createOrderTask = New Task(Of BarCodePaymentAction_CreateOrder_Response)(Function()
                                                                                             ' Start Create Order Task

                                                                                             ' The countdown starts inside the task body, so it
                                                                                             ' only begins once the task actually runs, not when
                                                                                             ' it is created; the label and timer are set on the
                                                                                             ' screen's own thread.
                                                                                             Me.Invoke(New MethodInvoker(Sub()
                                                                                                                             lbl_timeOutTimer.Text = TIMEOUT_SECONDS
                                                                                                                             _CreateOrdertimer.StartTimer()
                                                                                                                         End Sub))

                                                                                             ' This blocking call runs inside the task, off the
                                                                                             ' form's thread; the Invoke above would otherwise
                                                                                             ' wait on the thread it runs on.
                                                                                             Return sPayService.DoPayment(orderNo, ReqTerminalID, customerToken, amountDouble)
                                                                                         End Function, _cancellationToken)


            Dim onFaultedAction As Action(Of Task(Of BarCodePaymentAction_CreateOrder_Response)) = Sub(t)

                                                                                                       ' A faulted task's Exception is an
                                                                                                       ' AggregateException, so the SDK's own exception
                                                                                                       ' arrives as its InnerException, which is what the
                                                                                                       ' type check in HandleSarawakPayException examines.
                                                                                                       Dim ex = t.Exception
                                                                                                       HandleSarawakPayException(ex)

                                                                                                   End Sub

            ' Runs only when the create-order task faults, on the form's context so it can show
            ' messages and re-enable controls.
            createOrderTask.ContinueWith(onFaultedAction, Threading.CancellationToken.None, TaskContinuationOptions.OnlyOnFaulted, TaskScheduler.FromCurrentSynchronizationContext)

            Dim onCompleteAction As Action(Of Task(Of BarCodePaymentAction_CreateOrder_Response)) = Sub(t)
                                                                                                        ' A reply that comes after the timeout has started cancelling this order goes no further.
                                                                                                        If orderCancellationToken.IsCancellationRequested Then Exit Sub
                                                                                                        _CreateOrdertimer.StopTimer()
                                                                                                        DoTransactionConfirmation(t, sPaySettingPOCO)


                                                                                                    End Sub

            ' The countdown is stopped before confirmation starts, so the timeout cannot cancel an
            ' order the provider has already answered. It runs on the UI context, as it shows the
            ' confirmation screen and messages.
            createOrderTask.ContinueWith(onCompleteAction, Threading.CancellationToken.None, TaskContinuationOptions.OnlyOnRanToCompletion, TaskScheduler.FromCurrentSynchronizationContext)
            ' Starting the task returns at once; the click handler finishes while the order runs,
            ' and the continuations finish the flow.
            createOrderTask.Start()


        Catch ex As Exception
            ' Errors raised before the task starts arrive unwrapped, e.g. the missing-settings
            ' NullReferenceException has no InnerException, so they get the generic failure
            ' message.
            HandleSarawakPayException(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Stops the countdown so a failed order doesn't also trigger the timeout cancel, logs the
    ''' error, shows a message and always re-enables the form.
    ''' </summary>
    Private Sub HandleSarawakPayException(ByVal ex As Exception)

        Try

            _CreateOrdertimer.StopTimer()

            _sarawakPayLogger.LogSarawakPayErrorHandling(ex, "SPay Payment failed")
            ' Only this SDK exception type gets the list of likely configuration causes; any other
            ' error shows the plain failure text.
            If (ex.InnerException IsNot Nothing) AndAlso (TypeOf (ex.InnerException) Is SarawakPayAPI.SarawakPayExceptionNamespace.SarawakPayCreateOrderNullResponseException) Then

                ' SarawakPayAPI.SarawakPayExceptionNamespace.SarawakPayCreateOrderNullResponseException custom exception is thrown deliberately because 
                ' the data returned does not represents JSON data received from the server.
                ' more information
                ' https://github.com/SarawakPay/POS_SDK_Support/tree/main/existing-data-conversation-method
                Dim sb As New StringBuilder
                sb.AppendLine("Possible Cause of error: ")
                sb.AppendLine("1. MerchantID incorrect. Check Sarawakpay setting merchantID value.")
                sb.AppendLine("2. RSA Key Pair incorrect. Check Sarawakpay setting RSA Private/Public value is matched in portal.")
                sb.AppendLine()
                sb.AppendLine("Error Detail: " & ex.ToString)
                FuncLib.CatchError(97100, "SarawakPay Create Payment Transaction did not response properly.", sb.ToString)

            Else
                FuncLib.CatchError(97100, "SarawakPay Create Payment Transaction Failed.", ex.ToString)

            End If
        Catch exx As Exception
            ' Errors from logging or reporting go to the console only, so PaymentUISwitch below
            ' still runs.
            Console.Write(exx.ToString)
        End Try

        PaymentUISwitch(True)

    End Sub


    ''' <summary>
    ''' Runs on the form's context after a completed create-order task; t.Result can't throw here
    ''' because the continuation only fires on RanToCompletion.
    ''' </summary>
    Private Sub DoTransactionConfirmation(t As Task(Of BarCodePaymentAction_CreateOrder_Response), sPaySettingPOCO As SarawakPayPaymentSettingPOCO)
        ' Completed Create Order Task, Check the status continue or Failed the transaction

        Dim createOrderResponse As BarCodePaymentAction_CreateOrder_Response = t.Result
        ' Only a ResStatus of 0 moves on to confirmation.
        Dim IsOrderCreateSuccess As Boolean = ProcessCreateOrderResponse(createOrderResponse)

        If IsOrderCreateSuccess Then

            ' The memento now holds the provider's order number, which the cancel button needs;
            ' orderAmt is converted with CDbl.
            SaveMemento(createOrderResponse.merchantId, createOrderResponse.merOrderNo, createOrderResponse.orderNo, CDbl(createOrderResponse.orderAmt))

            ' 2nd segment of process, wait for customer to key-in pin and confirm the transaction
            ' If the payment is successful, OR errored (response status 0 and 1), it will be updated on the form.

            Dim frmWaitPaymentSuccess As New frmSarawakPayPaymentWaitConfirmation(Me, createOrderResponse.orderNo, sPaySettingPOCO)
            ' ShowDialog blocks until the wait screen closes, so its IsTransactionSuccess is read
            ' only after the customer has confirmed or the wait ended.
            frmWaitPaymentSuccess.ShowDialog()

            If frmWaitPaymentSuccess.IsTransactionSuccess Then
                IsTransactionSuccess = True
                ' The form closes only on success; otherwise the controls come back so the cashier
                ' can retry, cancel or close.
                Me.Close()
            End If

        End If

        PaymentUISwitch(True)

    End Sub

    ''' <summary>
    ''' A new memento replaces the old one rather than changing it in place.
    ''' </summary>
    Private Sub SaveMemento(merchantId As String, merOrderNo As String, orderNo As String, orderAmt As Double)
        Dim amount As Double = orderAmt
        _transactionMemento = New SPayTransactionMemento(merchantId, merOrderNo, orderNo, amount)
    End Sub

    Private Function ProcessCreateOrderResponse(response As BarCodePaymentAction_CreateOrder_Response) As Boolean

        Dim commSuccessCode As Integer = 0

        ' Any status other than 0 counts as a failed exchange and shows the provider's message.
        Dim IsCommSuccessful As Boolean = (response.ResStatus = commSuccessCode)

        If IsCommSuccessful Then
            Return True
        Else
            IsTransactionSuccess = False
            FuncLib.ShowWaitDialog("Communication Failed: " & response.ResMsg, True, "")
            Return False
        End If

    End Function

    Private Function GetSarawakPaySetting() As SarawakPayPaymentSettingPOCO
        ' Each call opens settings from the login form's connection string, so settings synced
        ' since the form opened are picked up.
        Dim strConn As String = frmLogin.ConnectionString
        Dim sPaySetting As New SarawakPaySetting(strConn)

        Dim setting As SarawakPayPaymentSettingPOCO = Nothing
        Try
            setting = sPaySetting.GetRecord
        Catch ex As Exception
            ' The original error is kept as the inner exception so the caller's error text shows
            ' the real cause.
            Throw New Exception("Failed to load SarawakPay Setting", ex)
        End Try

        Return setting

    End Function

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' The form is closed without setting IsTransactionSuccess, so the caller sees False.
        Me.Close()
    End Sub

    Private Sub btn_Cancel_Click(sender As Object, e As EventArgs) Handles btn_Cancel.Click

        ' No merchant ID means no order has been started since the form opened.
        If _transactionMemento Is Nothing OrElse String.IsNullOrWhiteSpace(_transactionMemento.MerchantId) Then
            FuncLib.ShowWaitDialog("There is no previous transaction to cancel.", True, "")
            Exit Sub
        End If
        ' This is the provider order number, which stays empty until a create-order reply has
        ' succeeded.
        Dim sPayOrderNo As String = _transactionMemento.OrderNo

        PaymentUISwitch(False)
        Try
            ' DoCancel runs on the form's thread here, so the form stays unresponsive until the
            ' provider answers.
            Dim cancelResponse As BarCodePaymentAction_CloseOrder_Response = DoCancel(sPayOrderNo)
            ProcessCancelResponse(cancelResponse)
        Catch ex As Exception
            _sarawakPayLogger.LogSarawakPayErrorHandling(ex, "SPay Cancel Failed.")
            FuncLib.CatchError(97100, "Error in SarawakPay Cancel transaction.", ex.ToString)
        End Try

        PaymentUISwitch(True)

    End Sub

    Private Sub ProcessCancelResponse(cancelResponse As BarCodePaymentAction_CloseOrder_Response)
        ' Status 0 means the order was closed and 1 means the provider refused; any other status
        ' shows nothing.
        If cancelResponse.ResStatus = 0 Then
            FuncLib.ShowWaitDialog($"Payment for {cancelResponse.merOrderNo} had been cancelled.", True, "")
        ElseIf cancelResponse.ResStatus = 1 Then
            FuncLib.ShowWaitDialog($"Unable to cancel order: {cancelResponse.ResMsg}", True, "")
        End If
    End Sub

    ''' <summary>
    ''' Settings are re-read and a fresh payment service is built on every cancel, so nothing is
    ''' shared with the payment that created the order.
    ''' </summary>
    Private Function DoCancel(sPayOrderNo As String) As BarCodePaymentAction_CloseOrder_Response

        Dim sPayPaymentSetting As SarawakPayPaymentSettingPOCO = GetSarawakPaySetting()

        ' Construct SarawakPay Payment Service
        Dim merchantID As String = sPayPaymentSetting.MerchantID
        Dim merchantRSAPrivateKey As String = sPayPaymentSetting.MerchantRSAPrivateKey
        Dim sPayRSAPublicKey As String = sPayPaymentSetting.SarawakPayRSAPublicKey
        Dim sPayBaseApiUrl As String = sPayPaymentSetting.BaseApiUrl

        Dim sPayService As SarawakPayPaymentService = New SarawakPayPaymentService(merchantID, merchantRSAPrivateKey, sPayRSAPublicKey, sPayBaseApiUrl)
        Dim cancelResponse As BarCodePaymentAction_CloseOrder_Response = sPayService.DoCancel(sPayOrderNo)

        Return cancelResponse

    End Function
#Region "Other Class"

    ''' <summary>
    ''' Holds the identifiers of the most recent order: merchant and merchant order number from the
    ''' start, provider order number and amount once the create-order reply succeeds.
    ''' </summary>
    Private Class SPayTransactionMemento

        Public Property MerchantId As String
        Public Property Amount As Double

        Public Property MerOrderNo As String
        Public Property OrderNo As String

        Public Sub New()
            ' Default Constructor
        End Sub

        Public Sub New(merchantId As String, merOrderNo As String, orderNo As String, orderAmt As Double)
            Me.MerchantId = merchantId
            Me.MerOrderNo = merOrderNo
            Me.OrderNo = orderNo
            Me.Amount = orderAmt
        End Sub

    End Class

#End Region

    Private Sub PaymentCommuniationTimer_Interval()
        ' Called on each timer tick to show the value returned by GetDuration as the countdown.
        lbl_timeOutTimer.Text = _CreateOrdertimer.GetDuration().ToString
    End Sub

    Private Sub PaymentCommuniationTimer_Elapsed()

        ' Cancelling the token keeps an order task that has not started from running. The token is
        ' not passed into sPayService.DoPayment, so a request already in flight is not interrupted,
        ' but its late reply goes on to no confirmation.
        _cancelTokenSource.Cancel()
        ' Only the status label changes here; the cancel itself runs in the task below.
        lbl_ProcessingPayment.Text = "Server no response. Canceling Payment..."

        ' Read before the task starts, taking the merchant order number saved when the order
        ' began.
        Dim sPayMerOrderNo As String = _transactionMemento.MerOrderNo
        Try
            Dim cancelTask = New Task(Of BarCodePaymentAction_CloseOrder_Response)(Function()
                                                                                       Return DoCancel(sPayMerOrderNo)
                                                                                   End Function)

            cancelTask.ContinueWith(Sub(T)
                                        ' T.Result is read only on RanToCompletion, so it can't
                                        ' rethrow the task's error.
                                        ProcessTimeoutCancelResponse(T.Result)

                                    End Sub, Threading.CancellationToken.None, TaskContinuationOptions.OnlyOnRanToCompletion, TaskScheduler.FromCurrentSynchronizationContext)

            cancelTask.ContinueWith(Sub(T)
                                        ' Fault path: the AggregateException from the cancel task
                                        ' is logged and shown on the form's context.
                                        _sarawakPayLogger.LogSarawakPayErrorHandling(T.Exception, "SPay Payment failed")
                                        FuncLib.CatchError(97100, "Unable to cancel timeout transaction.", T.Exception.ToString)

                                    End Sub, Threading.CancellationToken.None, TaskContinuationOptions.OnlyOnFaulted, TaskScheduler.FromCurrentSynchronizationContext)
            cancelTask.Start()
        Catch ex As Exception
            _sarawakPayLogger.LogSarawakPayErrorHandling(ex, "SPay Payment failed")
            FuncLib.CatchError(97100, "Unable to cancel timeout transaction.", ex.ToString)
        Finally


            ' The controls come back as soon as the cancel task has been started, before the
            ' provider replies.
            PaymentUISwitch(True)
        End Try

    End Sub

    ''' <summary>
    ''' Same status handling as ProcessCancelResponse, with wording that marks the cancel as caused
    ''' by the timeout.
    ''' </summary>
    Private Sub ProcessTimeoutCancelResponse(cancelResponse As BarCodePaymentAction_CloseOrder_Response)
        If cancelResponse.ResStatus = 0 Then
            FuncLib.ShowWaitDialog($"PaymentTimeout. Payment for {cancelResponse.merOrderNo} had been cancelled.", True, "")
        ElseIf cancelResponse.ResStatus = 1 Then
            FuncLib.ShowWaitDialog($"Unable to cancel order: {cancelResponse.ResMsg}", True, "")
        End If
    End Sub

End Class
