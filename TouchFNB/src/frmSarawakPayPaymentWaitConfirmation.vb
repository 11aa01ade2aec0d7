' Waits for a customer to confirm an e-wallet order by polling the provider's order-query API
' until the order is confirmed or the cashier cancels. A countdown that starts when the form is
' shown drives each query. The query runs as a background task, and its continuations run on the
' UI context. On confirmation they fill the parent payment form's TransactionResponse, set
' IsTransactionSuccess to True and close the form; otherwise they restart the countdown. Cancel
' stops the countdown, sends a close-order request and closes the form whatever the result. Errors
' are logged and reported under code 97100 before the form closes.
Imports TouchFNB.Ac
Imports SarawakPayAPI
Imports SarawakPayAPI.POCO
Imports System.Threading
Imports SarawakPayAPI.Consts
Imports System.Threading.Tasks

Public Class frmSarawakPayPaymentWaitConfirmation

    Private _frmSarawakPay As frmSarawakPay
    Private _PaymentOrderNo As String
    Private _settingPOCO As SarawakPayPaymentSettingPOCO

    ''' <summary>
    ''' Length of each countdown before a query; the interval callback shows it to the user as
    ''' seconds.
    ''' </summary>
    Const START_TIME_DURATION As Integer = 5
    Dim WithEvents _Querytimer As SarawakPayTimer
    Dim _SarawakPayLogger As New SarawakPayLogging

    Public Sub New(frm As frmSarawakPay, OrderNo As String, settingPOCO As SarawakPayPaymentSettingPOCO)

        InitializeComponent()
        _PaymentOrderNo = OrderNo
        _settingPOCO = settingPOCO
        _frmSarawakPay = frm

        ' The timer takes two callbacks: the interval one updates the status label on each tick,
        ' and the elapsed one runs the query.
        _Querytimer = New SarawakPayTimer(START_TIME_DURATION, AddressOf ConfirmationTimer_Interval, AddressOf ConfirmationTimer_Elapsed, Me)

    End Sub

    Private Sub form_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        _Querytimer.StartTimer()

    End Sub

    Private Sub ConfirmationTimer_Interval()

        Dim queryText As String = ""
        ' While time remains, the label shows the countdown, for example "Query Payment in 3
        ' secs...". At zero it shows the querying text.
        If _Querytimer.GetDuration > 0 Then
            queryText = String.Format("Query Payment in {0} secs...", _Querytimer.GetDuration.ToString)
        Else
            queryText = String.Format("Querying server for payment confirmation...")

        End If

        lbl_QueryStatus.Text = queryText

    End Sub

    Private Sub ConfirmationTimer_Elapsed()

        ' The countdown is stopped before querying, so it restarts only from the query
        ' continuation.
        _Querytimer.StopTimer()

        DoQuery(_PaymentOrderNo)

    End Sub

    ''' <summary>
    ''' Each query builds a new service from the saved settings, the same way DoCancel does.
    ''' </summary>
    Private Sub DoQuery(sPayOrderNo As Object)

        Dim merchantId = _settingPOCO.MerchantID,
            merchantPrivateKey = _settingPOCO.MerchantRSAPrivateKey,
            sarawakPayPublicKey = _settingPOCO.SarawakPayRSAPublicKey,
            baseApiUrl = _settingPOCO.BaseApiUrl,
            paymentService = New SarawakPayPaymentService(merchantId, merchantPrivateKey, sarawakPayPublicKey, baseApiUrl)

        Try
            ' The task is created unstarted. It is started at the end, after both continuations
            ' are attached.
            Dim taskQuery = New Task(Of SarawakPayAPI.POCO.BarCodePaymentAction_QueryOrder_Response)(Function() paymentService.DoQueryOrder(sPayOrderNo))

            ' This continuation runs only for a completed task, so reading t.Result here does not
            ' rethrow a service error. It runs on the context captured here, which is what lets it
            ' set labels and close the form.
            taskQuery.ContinueWith(Sub(t)

                                       Dim response = t.Result

                                       ' Only ResStatus 0 together with orderStatus 1 counts as
                                       ' confirmed; ResStatus 0 with orderStatus 0, for example,
                                       ' takes the retry branch.
                                       If response.ResStatus = 0 And response.orderStatus = 1 Then
                                           lbl_Message.Text = "Transaction have been confirmed. Processing transaction..."
                                           Thread.Sleep(1500)

                                           ProcessQueryResponse(response)
                                           ' The flag is set after the parent's
                                           ' TransactionResponse is filled, so a caller that reads
                                           ' it after the form closes finds the response ready.
                                           IsTransactionSuccess = True
                                           Close()

                                       Else
                                           'try again
                                           lbl_Message.Text = "Transaction failed to confirm. Retrying transaction..."
                                           Thread.Sleep(1000)
                                           lbl_Message.Text = "Waiting for Customer's confirmation..."

                                           ' No retry limit: each unconfirmed reply starts another
                                           ' countdown, until the cashier cancels.
                                           If btn_Cancel.Enabled Then _Querytimer.StartTimer()

                                           IsTransactionSuccess = False

                                       End If

                                   End Sub, CancellationToken.None, TaskContinuationOptions.NotOnFaulted Or
                                           TaskContinuationOptions.NotOnCanceled Or
                                           TaskContinuationOptions.ExecuteSynchronously, TaskScheduler.FromCurrentSynchronizationContext)

            ' Runs only when the query task faults; t.Exception is the AggregateException wrapping
            ' the service error.
            taskQuery.ContinueWith(Sub(t)
                                       Dim ex = t.Exception
                                       _SarawakPayLogger.LogSarawakPayErrorHandling(ex, "SPay Query Failed")
                                       FuncLib.CatchError(97100, "Error in SarawakPay Query transaction.", ex.ToString)
                                       Me.Close()
                                   End Sub, CancellationToken.None,
                                       TaskContinuationOptions.OnlyOnFaulted, TaskScheduler.FromCurrentSynchronizationContext)

            taskQuery.Start()

        Catch ex As Exception

            _SarawakPayLogger.LogSarawakPayErrorHandling(ex, "SPay Query Failed")
            FuncLib.CatchError(97100, "Error in SarawakPay Query transaction.", ex.ToString)
            ' This Catch covers failures while setting up the task and continuations, not errors
            ' inside the running query.
            Me.Close()

        End Try

    End Sub

    ''' <summary>
    ''' Builds a fresh response on the parent form from a confirmed query. Status code "1" is fixed,
    ''' the provider order number is used as both approval and batch number, and the merchant's own
    ''' order number becomes the invoice number.
    ''' </summary>
    Private Sub ProcessQueryResponse(response As BarCodePaymentAction_QueryOrder_Response)

        _frmSarawakPay.TransactionResponse = New frmSarawakPayResponse

        With _frmSarawakPay.TransactionResponse
            .ResMerchantID = response.merchantId
            .ResStatusCode = "1"
            .ResApprovalCode = response.orderNo '-- approvalcode 
            .ResBatchNumber = response.orderNo
            .ResPaymentType = "SARAWAKPAY"
            .ResCardPan = "SarawakPay"
            .ResCardType = "SarawakPay"
            .ResInvoiceNumber = response.merOrderNo '-- merchant invoice no
            .ResMerchantID = response.merchantId
            ' The terminal ID comes from the parent form's request, not from the query response.
            .ResTerminalID = _frmSarawakPay.ReqTerminalID
            .ResTransactionDateTime = DateTime.Now
        End With

    End Sub

    Private Sub btn_Cancel_Click(sender As Object, e As EventArgs) Handles btn_Cancel.Click

        Dim Result As DialogResult = ShowConfirmDialog("Are you sure you want to cancel transaction?")

        If Result = DialogResult.Yes Then

            lbl_Message.Text = "Cancelling transaction..."
            ' Disabling the button also stops further retries, because the query continuation
            ' restarts the countdown only while the button is enabled.
            btn_Cancel.Enabled = False
            _Querytimer.StopTimer()

            ' The order number is copied into a local before the lambda captures it.
            Dim sPayOrder As String = _PaymentOrderNo

            Try

                Dim taskCancel = New Task(Of SarawakPayAPI.POCO.BarCodePaymentAction_CloseOrder_Response)(Function() DoCancel(sPayOrder))

                ' This continuation has no NotOnFaulted option, so it checks IsFaulted itself
                ' before reading t.Result, which would rethrow the fault.
                taskCancel.ContinueWith(Sub(t)

                                            If t.IsFaulted Then
                                                _SarawakPayLogger.LogSarawakPayErrorHandling(t.Exception, "SPay Cancel Failed.")
                                                FuncLib.CatchError(97100, "Error in SarawakPay Cancel transaction.", t.Exception.ToString)
                                                Me.Close()
                                                Return
                                            End If

                                            Dim cancelResponse = t.Result

                                            ProcessCancelResponse(cancelResponse)

                                            ' The form closes on every cancel outcome, so
                                            ' IsTransactionSuccess stays at whatever the last
                                            ' query set.
                                            Me.Close()

                                        End Sub, CancellationToken.None, TaskContinuationOptions.ExecuteSynchronously, TaskScheduler.FromCurrentSynchronizationContext)

                taskCancel.Start()

            Catch ex As Exception

                _SarawakPayLogger.LogSarawakPayErrorHandling(ex, "SPay Cancel Failed.")
                FuncLib.CatchError(97100, "Error in SarawakPay Cancel transaction.", ex.ToString)
                Me.Close()

            End Try

        End If

    End Sub

    Private Function DoCancel(sPayOrderNo As String) As SarawakPayAPI.POCO.BarCodePaymentAction_CloseOrder_Response

        Dim merchantId = _settingPOCO.MerchantID,
            merchantPrivateKey = _settingPOCO.MerchantRSAPrivateKey,
            sarawakPayPublicKey = _settingPOCO.SarawakPayRSAPublicKey,
            baseApiUrl = _settingPOCO.BaseApiUrl,
            paymentService = New SarawakPayPaymentService(merchantId, merchantPrivateKey, sarawakPayPublicKey, baseApiUrl)

        Return paymentService.DoCancel(sPayOrderNo)

    End Function

    ''' <summary>
    ''' Every close-order response is logged. Only ResStatus 0 (cancelled) and 1 (refused, with the
    ''' provider's message) are shown to the user; any other status shows nothing.
    ''' </summary>
    Private Sub ProcessCancelResponse(cancelResponse As SarawakPayAPI.POCO.BarCodePaymentAction_CloseOrder_Response)

        _SarawakPayLogger.LogSarawakPayCloseOrderResponse(cancelResponse)

        If cancelResponse.ResStatus = 0 Then

            FuncLib.ShowWaitDialog(String.Format("Payment for {0} had been cancelled.", cancelResponse.merOrderNo), True, "")

        ElseIf cancelResponse.ResStatus = 1 Then

            FuncLib.ShowWaitDialog("Unable to cancel order: " & cancelResponse.ResMsg, True, "")

        End If

    End Sub

    ''' <summary>
    ''' Read by the caller after the form closes; it starts False and is set only by the query
    ''' continuation.
    ''' </summary>
    Private _IsTransactionSuccess As Boolean = False
    Public Property IsTransactionSuccess As Boolean
        Get
            Return _IsTransactionSuccess
        End Get
        Set(ByVal value As Boolean)
            _IsTransactionSuccess = value
        End Set
    End Property


#Region "dialog box"
    ''' <summary>
    ''' Uses the shared default instance of the confirm form and returns the DialogResult it holds
    ''' after its modal display ends.
    ''' </summary>
    Public Function ShowConfirmDialog(sText As String) As DialogResult

        frmConfirmDialog.lblText.Text = sText
        frmConfirmDialog.ShowDialog()

        Return frmConfirmDialog.DialogResult

    End Function
#End Region


End Class
