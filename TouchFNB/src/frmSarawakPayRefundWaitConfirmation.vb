' Polls the SarawakPay service for the status of a refund until the refund is confirmed or the
' cashier cancels. When the form is shown it queries once and starts a countdown timer; when the
' timer elapses it stops itself and queries again, and an unconfirmed result restarts it only
' while the Cancel button is still enabled. Each query runs on a Task. A confirmed refund is
' copied into a SarawakPayQueryRefundResponse, IsTransactionSuccess is set and the form closes.
' Cancel stops the timer, sends a cancel request on a Task and closes the form once that request
' finishes, so IsTransactionSuccess and TransactionResponse hold the outcome after the form
' closes.
Imports SarawakPayAPI.Service
Imports SarawakPayAPI.POCO

Public Class frmSarawakPayRefundWaitConfirmation

#Region "Variables Declaration"
    ' Initialize variable.
    Private Const START_TIME_DURATION As Integer = 5

    Private _PaymentOrderNo As String
    Private _TransFlowNo As String

    Private _settingPOCO As SarawakPayPaymentSettingPOCO

    Private WithEvents _Querytimer As SarawakPayTimer
    Private _SarawakPayLogger As New SarawakPayLogging

    Public Property IsTransactionSuccess As Boolean = False
    Public Property TransactionResponse As SarawakPayQueryRefundResponse

#End Region

    Public Sub New(OrderNo As String, TransFlowNo As String, settingPOCO As SarawakPayPaymentSettingPOCO)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _PaymentOrderNo = OrderNo
        _TransFlowNo = TransFlowNo
        _settingPOCO = settingPOCO

        ' The timer calls ConfirmationTimer_Interval to refresh the countdown label and
        ' ConfirmationTimer_Elapsed to run the next query.
        _Querytimer = New SarawakPayTimer(START_TIME_DURATION, AddressOf ConfirmationTimer_Interval, AddressOf ConfirmationTimer_Elapsed, Me)
    End Sub

    Private Sub form_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Invoke Query Order function after first loaded
        DoQuery(_PaymentOrderNo, _TransFlowNo)

        ' Start Query Timer
        _Querytimer.StartTimer()
    End Sub

    Private Sub ConfirmationTimer_Interval()
        Dim queryRefIdText As String = ""
        ' While the remaining duration is above zero the label shows the countdown, for example
        ' "Query transaction in 3 secs..."; at zero it shows that the query is running.
        If _Querytimer.GetDuration() > 0 Then
            queryRefIdText = $"Query transaction in {_Querytimer.GetDuration().ToString()} secs..."
        Else
            queryRefIdText = $"Querying server for refund confirmation..."
        End If

        lbl_QueryStatus.Text = queryRefIdText
    End Sub

    'DO Query After Timer elapsed
    Private Sub ConfirmationTimer_Elapsed()
        ' The timer is stopped so it stays idle while the query runs; DoQuery's retry branch
        ' restarts it.
        _Querytimer.StopTimer()

        DoQuery(_PaymentOrderNo, _TransFlowNo)
    End Sub


    Private Sub DoQuery(sPayOrderNo As String, transFlowNo As String)
        'reaching here is timer caught. We will do query now -----------------------
        Dim paymentService = New SarawakPayPaymentService(_settingPOCO.MerchantID, _settingPOCO.MerchantRSAPrivateKey, _settingPOCO.SarawakPayRSAPublicKey, _settingPOCO.BaseApiUrl)

        ' The task is created unstarted so both continuations are attached before Start is called
        ' below.
        Dim queryTask = New Task(Of SarawakPayAPI.POCO.BarCodePaymentAction_RefundOrderQuery_Response)(Function() paymentService.DoRefundOrderQuery(sPayOrderNo, transFlowNo))
        ' ExecuteSynchronously runs this continuation on the task's own worker thread, so every UI
        ' change is marshalled with Invoke and the Sleep calls do not block the form.
        queryTask.ContinueWith(Sub(t)
                                   Dim resQuery As Object = t.Result
                                   ' Only ResStatus 0 together with orderStatus 1 counts as a
                                   ' confirmed refund; any other combination is retried.
                                   If resQuery.ResStatus = 0 And resQuery.orderStatus = 1 Then
                                       'SUCCESS 
                                       Me.Invoke(New MethodInvoker(Sub() lbl_Message.Text = "Transaction have been refund. Processing transaction..."))
                                       Threading.Thread.Sleep(1500)

                                       ' TransactionResponse is filled before the success flag is
                                       ' set and before the form closes.
                                       ProcessQueryResponse(resQuery)
                                       IsTransactionSuccess = True

                                       Me.Invoke(New MethodInvoker(Sub() Me.Close()))
                                   Else
                                       ' failed. Try Again.
                                       Me.Invoke(New MethodInvoker(Sub() lbl_Message.Text = "Failed to verify transaction. Retrying transaction..."))
                                       Threading.Thread.Sleep(1000)
                                       Me.Invoke(New MethodInvoker(Sub() lbl_Message.Text = "Waiting for server's confirmation..."))

                                       ' Start Query Timer, unless the cashier has cancelled
                                       Me.Invoke(New MethodInvoker(Sub() If btn_Cancel.Enabled Then _Querytimer.StartTimer()))
                                       IsTransactionSuccess = False
                                   End If
                               End Sub,
            TaskContinuationOptions.ExecuteSynchronously)

        ' Runs only when the query task faults: it logs the exception, reports error 97100 and
        ' closes the form without setting the success flag.
        queryTask.ContinueWith(Sub(t)
                                   Dim ex = t.Exception
                                   _SarawakPayLogger.LogSarawakPayErrorHandling(ex, "SPay Refund Query Failed")
                                   CatchError(97100, "Error in SarawakPay RefundQuery transaction.", ex.ToString())

                                   Me.Close()
                               End Sub,
            Threading.CancellationToken.None, TaskContinuationOptions.OnlyOnFaulted, TaskScheduler.FromCurrentSynchronizationContext())

        queryTask.Start()
    End Sub

    Private Sub ProcessQueryResponse(response As SarawakPayAPI.POCO.BarCodePaymentAction_RefundOrderQuery_Response)
        ' Only merchant ID, flow number, order number and refund amount come from the response;
        ' the status code, payment and card fields are fixed values, and the timestamp is the
        ' local time of processing.
        Dim responsePOCO As New SarawakPayQueryRefundResponse
        With responsePOCO
            .ResMerchantID = response.merchantId
            .ResStatusCode = "1"
            .ResTranFlowNo = response.tranFlowNo
            .ResPaymentType = "SARAWAKPAY"
            .ResCardPan = "SarawakPay"
            .ResCardType = "SarawakPay"
            .ResMerOrderNo = response.merOrderNo
            .ResMerchantID = response.merchantId
            .ResTransactionDateTime = Date.Now
            .ResRefundAmount = response.refundAmt
        End With

        Me.TransactionResponse = responsePOCO
    End Sub

    Private Sub btn_Cancel_Click(sender As Object, e As EventArgs) Handles btn_Cancel.Click
        Dim confirmCancel = ShowConfirmDialog("Are you sure you want to cancel refund transaction?")

        If confirmCancel <> DialogResult.Yes Then Exit Sub

        lbl_Message.Text = "Cancelling transaction..."
        ' Disabling the button also serves as the signal that stops DoQuery's retry branch from
        ' restarting the timer.
        btn_Cancel.Enabled = False
        _Querytimer.StopTimer()

        Dim sPayOrderNo = _PaymentOrderNo

        Try
            Dim cancelTask = New Task(Of SarawakPayAPI.POCO.BarCodePaymentAction_CloseOrder_Response)(Function() DoCancel(sPayOrderNo))
            ' This continuation runs whether the cancel request succeeded or faulted, and the form
            ' closes in both cases.
            cancelTask.ContinueWith(Sub(t)
                                        If t.IsFaulted Then
                                            CatchError(97100, "Error in SarawakPay Cancel refund transaction.", t.Exception.ToString())
                                        Else
                                            ProcessCancelResponse(t.Result)
                                        End If
                                        Me.Close()
                                    End Sub,
                Threading.CancellationToken.None, TaskContinuationOptions.None, TaskScheduler.FromCurrentSynchronizationContext())

            cancelTask.Start()
        Catch ex As Exception
            CatchError(97100, "Error in SarawakPay Cancel refund transaction.", ex.ToString())

            Me.Close()
        End Try
    End Sub

    Private Function DoCancel(sPayOrderNo As String) As SarawakPayAPI.POCO.BarCodePaymentAction_CloseOrder_Response
        Dim paymentService = New SarawakPayPaymentService(_settingPOCO.MerchantID, _settingPOCO.MerchantRSAPrivateKey, _settingPOCO.SarawakPayRSAPublicKey, _settingPOCO.BaseApiUrl)

        Return paymentService.DoCancel(sPayOrderNo)
    End Function

    Private Sub ProcessCancelResponse(cancelResponse As SarawakPayAPI.POCO.BarCodePaymentAction_CloseOrder_Response)
        ' ResStatus 0 means the order was cancelled and 1 means it failed; any other value shows
        ' no message before the form closes.
        If cancelResponse.ResStatus = 0 Then 'Success = 0
            ShowWaitDialog($"Payment for {cancelResponse.merOrderNo} had been cancelled.", True, "")
        ElseIf cancelResponse.ResStatus = 1 Then 'Failed = 1
            ShowWaitDialog("Unable to cancel order: " & cancelResponse.ResMsg, True, "")
        End If
    End Sub

    ''' <summary>
    ''' Uses the default frmConfirmDialog instance and returns its DialogResult once the modal
    ''' dialog closes.
    ''' </summary>
    Public Function ShowConfirmDialog(sText As String) As DialogResult
        frmConfirmDialog.lblText.Text = sText
        frmConfirmDialog.ShowDialog()

        Return frmConfirmDialog.DialogResult
    End Function
End Class

''' <summary>
''' Holds the confirmed refund details that ProcessQueryResponse fills and the form exposes through
''' TransactionResponse.
''' </summary>
Public Class SarawakPayQueryRefundResponse
    Public Property ResMerchantID As String
    Public Property ResTranFlowNo As String
    Public Property ResStatusCode As String

    Public Property ResPaymentType As String
    Public Property ResCardPan As String
    Public Property ResCardType As String
    Public Property ResMerOrderNo As String

    Public Property ResTransactionDateTime As DateTime
    Public Property ResRefundAmount As Decimal
End Class
