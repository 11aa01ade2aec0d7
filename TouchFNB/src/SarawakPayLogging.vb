' Writes SarawakPay traffic and failures to the e-wallet database log. Every method follows the
' same steps. It puts a single object into a new VbJsonLogger's dictionary, then calls
' LogSarawakPayLogger, which sets the label and level and hands over the serialised text. Because
' each call builds its own logger, a dictionary key is never added twice. The callers are expected
' to log the request before the API call and the response after it, so one operation yields two
' entries.
Imports DevExpress.XtraRichEdit.Model
Imports SarawakPayAPI.POCO

''' <summary>
''' Each method wraps one request or response object in a new VbJsonLogger, keyed by the object's
''' type name. It then hands it to LogSarawakPayLogger with a fixed label at INFO level (an error at
''' FATAL_ERROR), so every request and response ends up as one database log entry.
''' </summary>
Public Class SarawakPayLogging
    Public Sub LogSarawakPayPaymentRequest(ByVal CreateOrdersRequestParam As BarCodePaymentAction_CreateOrdersRequestParam)
        Dim log As New VbJsonLogger
        log.LogInfoDictionary.Add("BarCodePaymentAction_CreateOrdersRequestParam", CreateOrdersRequestParam)
        LogSarawakPayLogger(log, "SarawakPay Request Param", LoggingInfoLevel.INFO)
    End Sub

    Public Sub LogSarawakPayPaymentResponse(ByVal CreateOrder_Response As BarCodePaymentAction_CreateOrder_Response)
        Dim log As New VbJsonLogger
        log.LogInfoDictionary.Add("BarCodePaymentAction_CreateOrder_Response", CreateOrder_Response)
        LogSarawakPayLogger(log, "SarawakPay Payment Response", LoggingInfoLevel.INFO)
    End Sub

    Friend Sub LogSarawakPayOrderQueryParam(closeOrderParam As BarcodePaymentAction_QueryOrderRequestParam)
        Dim log As New VbJsonLogger
        ' Whatever the parameter name suggests, this entry holds a query-order request, and it is
        ' stored under the QueryOrderRequestParam key.
        log.LogInfoDictionary.Add("BarcodePaymentAction_QueryOrderRequestParam", closeOrderParam)
        LogSarawakPayLogger(log, "SarawakPay Payment Order Query Param", LoggingInfoLevel.INFO)
    End Sub

    Public Sub LogSarawakPayOrderQueryResponse(ByVal OrderQuery_response As BarCodePaymentAction_QueryOrder_Response)
        Dim log As New VbJsonLogger
        log.LogInfoDictionary.Add("BarCodePaymentAction_QueryOrder_Response", OrderQuery_response)
        LogSarawakPayLogger(log, "SarawakPay Payment Order Query Response", LoggingInfoLevel.INFO)
    End Sub

    Friend Sub LogSarawakPayRefundRequest(ByVal refundParam As BarcodePaymentAction_OrderRefundParam)
        Dim log As New VbJsonLogger
        log.LogInfoDictionary.Add("BarcodePaymentAction_OrderRefundParam", refundParam)
        LogSarawakPayLogger(log, "SarawakPay Refund Param", LoggingInfoLevel.INFO)
    End Sub

    Friend Sub LogSarawakPayRefundResponse(ByVal refundResponse As BarCodePaymentAction_OrderRefund_Response)
        Dim log As New VbJsonLogger
        log.LogInfoDictionary.Add("BarCodePaymentAction_OrderRefund_Response", refundResponse)
        LogSarawakPayLogger(log, "SarawakPay Refund Response", LoggingInfoLevel.INFO)
    End Sub

    Friend Sub LogSarawakPayCloseOrderRequest(ByVal closeOrderParam As BarcodePaymentAction_CloseOrderParam)
        Dim log As New VbJsonLogger
        log.LogInfoDictionary.Add("BarcodePaymentAction_CloseOrderParam", closeOrderParam)
        LogSarawakPayLogger(log, "SarawakPay Closes Order Request", LoggingInfoLevel.INFO)
    End Sub

    Friend Sub LogSarawakPayCloseOrderResponse(ByVal closeOrderResponse As BarCodePaymentAction_CloseOrder_Response)
        Dim log As New VbJsonLogger
        log.LogInfoDictionary.Add("BarCodePaymentAction_CloseOrder_Response", closeOrderResponse)
        LogSarawakPayLogger(log, "SarawakPay Closes Order Response", LoggingInfoLevel.INFO)
    End Sub

    Friend Sub LogSarawakPayRefundOrderQuery(ByVal refundOrderQueryParam As BarcodePaymentAction_RefundOrderQueryRequestParam)
        Dim log As New VbJsonLogger
        log.LogInfoDictionary.Add("BarcodePaymentAction_RefundOrderQueryRequestParam", refundOrderQueryParam)
        ' This label and the next one start with "SPay" rather than "SarawakPay", so a search of
        ' the log by label prefix must allow for both.
        LogSarawakPayLogger(log, "SPay RefundOrderQuery Param", LoggingInfoLevel.INFO)
    End Sub

    Friend Sub LogSarawakPayRefundOrderQueryResponse(refundOrderQueryResponse As BarCodePaymentAction_RefundOrderQuery_Response)
        Dim log As New VbJsonLogger
        log.LogInfoDictionary.Add("BarCodePaymentAction_RefundOrderQuery_Response", refundOrderQueryResponse)
        LogSarawakPayLogger(log, "SPay RefundOrderQuery Response", LoggingInfoLevel.INFO)
    End Sub

    ''' <summary>
    ''' Runs at FATAL_ERROR, unlike the INFO-level methods above. Passing Nothing for ex or
    ''' errorTypeMessage throws inside this method, at the GetType or Length access.
    ''' </summary>
    Friend Sub LogSarawakPayErrorHandling(ex As Exception, ByVal errorTypeMessage As String)
        Dim log As New VbJsonLogger
        Dim exptMsg As String = ex.GetType.ToString
        Dim shortExptMsg As String = If(exptMsg.Length > 75, "Trim." + exptMsg.Substring(0, 70), exptMsg)

        ' Messages longer than 23 characters are cut to their first 22. A 30-character message
        ' keeps 22 characters, while a 23-character message is kept whole.
        Dim shortErrTypeMessage As String = If(errorTypeMessage.Length > 23, errorTypeMessage.Substring(0, 22), errorTypeMessage)

        ' The key puts the shortened message first and the full exception type name second. For
        ' example, "Payment failed" with a WebException gives "Payment failed:
        ' System.Net.WebException".
        log.LogInfoDictionary.Add(String.Format("{1}: {0}", exptMsg, shortErrTypeMessage), ex)
        LogSarawakPayLogger(log, "SarawakPay Error", LoggingInfoLevel.FATAL_ERROR)
    End Sub

    ''' <summary>
    ''' Label and level are assigned on the GetInstance object before LoggingData runs, so they are
    ''' in place for the entry this call writes.
    ''' </summary>
    Private Sub LogSarawakPayLogger(ByVal jsonLog As VbJsonLogger, ByVal LogInfo As String, ByVal InfoLevel As LoggingInfoLevel)
        Dim logger As EWalletDBLogging = EWalletDBLogging.GetInstance()
        logger.LogInfo = LogInfo
        logger.LogLevel = InfoLevel
        logger.LoggingData(jsonLog.WriteToLog)
    End Sub
End Class
