' Runs SarawakPay barcode-payment operations for one merchant: create order, refund, close order,
' query order and refund query. The constructor keeps the merchant ID, both RSA keys and the base
' URL. Each Do method builds a request from these and its arguments, logs the request, and creates
' a new SarawakPayManager with the same keys and the "Lib/SarawakPay" argument. It then calls the
' matching action, logs the response and returns it unchanged. The request is logged before the
' call, so if the call throws, a request entry exists without a response entry. GenerateOrderNo
' and GetRandom stand apart and build order numbers for callers.
Imports SarawakPayAPI
Imports SarawakPayAPI.POCO

Public Class SarawakPayPaymentService
    Private _merchantID As String
    Private _merchantPrivateKey As String
    Private _SarawakPayPublicKey As String
    Private _baseAPIUrl As String
    ''' <summary>
    ''' One logging helper per service instance, shared by every Do method.
    ''' </summary>
    Private _SarawakPayLogger As New SarawakPayLogging

    Public Sub New(ByVal merchantID As String, ByVal merchantPrivateKey As String, ByVal SarawakPayPublicKey As String, ByVal baseAPIUrl As String)
        _merchantPrivateKey = merchantPrivateKey
        _SarawakPayPublicKey = SarawakPayPublicKey
        _baseAPIUrl = baseAPIUrl
        _merchantID = merchantID
    End Sub

    ''' <summary>
    ''' sPayMerchantOrderNo is sent as the merchant order number and also appears in the remark.
    ''' customerToken is sent as QrCode.
    ''' </summary>
    Public Function DoPayment(ByVal sPayMerchantOrderNo As String, ByVal TerminalID As String, ByVal customerToken As String, ByVal amount As Double) As BarCodePaymentAction_CreateOrder_Response
        Dim manager As New SarawakPayManager(_merchantPrivateKey, _SarawakPayPublicKey, _baseAPIUrl, "Lib/SarawakPay")
        Dim orderReq As BarCodePaymentAction_CreateOrdersRequestParam = CreateRequestOrderParam(sPayMerchantOrderNo, TerminalID, customerToken, amount)
        _SarawakPayLogger.LogSarawakPayPaymentRequest(orderReq)

        ' Exceptions from the manager are not caught here, so they reach the caller and no
        ' response entry is written.
        Dim orderResponse = manager.BarCodePaymentAction_CreateOrders(orderReq)
        _SarawakPayLogger.LogSarawakPayPaymentResponse(orderResponse)

        Return orderResponse
    End Function

    Public Function DoRefund(OrderNo As String, AmountString As String) As BarCodePaymentAction_OrderRefund_Response
        Dim refundParam As New BarcodePaymentAction_OrderRefundParam

        refundParam.merchantId = _merchantID

        refundParam.orderNo = OrderNo
        refundParam.notifyURL = "https://google.com"
        ' CDbl parses using the current culture, so "12.50" gives 12.5 where '.' is the decimal
        ' separator. Text that is not a number throws before anything is logged.
        refundParam.refundAmt = CDbl(AmountString)
        _SarawakPayLogger.LogSarawakPayRefundRequest(refundParam)

        Dim manager As New SarawakPayManager(_merchantPrivateKey, _SarawakPayPublicKey, _baseAPIUrl, "Lib/SarawakPay")

        Dim refundResponse = manager.BarCodePaymentAction_OrderRefund(refundParam)
        _SarawakPayLogger.LogSarawakPayRefundResponse(refundResponse)

        Return refundResponse

    End Function

    Public Function DoCancel(sPayOrderNo As String) As BarCodePaymentAction_CloseOrder_Response
        Dim closeOrderParam As New BarcodePaymentAction_CloseOrderParam
        closeOrderParam.merchantId = _merchantID
        closeOrderParam.orderNo = sPayOrderNo
        _SarawakPayLogger.LogSarawakPayCloseOrderRequest(closeOrderParam)

        Dim manager As New SarawakPayManager(_merchantPrivateKey, _SarawakPayPublicKey, _baseAPIUrl, "Lib/SarawakPay")
        Dim closeOrderResponse = manager.BarCodePaymentAction_CloseOrder(closeOrderParam)
        _SarawakPayLogger.LogSarawakPayCloseOrderResponse(closeOrderResponse)

        Return closeOrderResponse
    End Function

    Public Function DoQueryOrder(sPayOrderNo As String) As BarCodePaymentAction_QueryOrder_Response
        Dim OrderQueryParam As New BarcodePaymentAction_QueryOrderRequestParam
        OrderQueryParam.merchantId = _merchantID
        OrderQueryParam.orderNo = sPayOrderNo
        _SarawakPayLogger.LogSarawakPayOrderQueryParam(OrderQueryParam)

        Dim manager As New SarawakPayManager(_merchantPrivateKey, _SarawakPayPublicKey, _baseAPIUrl, "Lib/SarawakPay")
        Dim orderQueryResponse As BarCodePaymentAction_QueryOrder_Response = manager.BarCodePaymentAction_QueryOrder(OrderQueryParam)
        _SarawakPayLogger.LogSarawakPayOrderQueryResponse(orderQueryResponse)
        Return orderQueryResponse
    End Function

    Public Function DoRefundOrderQuery(ByVal sPayOrderNo As String, ByVal transFlowNo As String) As BarCodePaymentAction_RefundOrderQuery_Response
        Dim orderRefundQueryParam As New BarcodePaymentAction_RefundOrderQueryRequestParam
        orderRefundQueryParam.merchantId = _merchantID
        ' This request carries the order number in merOrderNo, whereas the other requests use
        ' orderNo.
        orderRefundQueryParam.merOrderNo = sPayOrderNo
        orderRefundQueryParam.tranFlowNo = transFlowNo
        _SarawakPayLogger.LogSarawakPayRefundOrderQuery(orderRefundQueryParam)

        Dim manager As New SarawakPayManager(_merchantPrivateKey, _SarawakPayPublicKey, _baseAPIUrl, "Lib/SarawakPay")
        Dim orderRefundQueryResponse As BarCodePaymentAction_RefundOrderQuery_Response = manager.BarCodePaymentAction_RefundOrderQuery(orderRefundQueryParam)
        _SarawakPayLogger.LogSarawakPayRefundOrderQueryResponse(orderRefundQueryResponse)
        Return orderRefundQueryResponse

    End Function

    ''' <summary>
    ''' Fixed values are currency "RM", transaction type "1", and empty detail URL, goods name and
    ''' Sign. The remark joins terminal and document: TerminalID "T01" with DocumentNo "INV100"
    ''' gives "TID-T01-Doc-INV100".
    ''' </summary>
    Private Function CreateRequestOrderParam(ByVal DocumentNo As String, ByVal TerminalID As String, ByVal customerToken As String, ByVal paymentAmount As Double) As BarCodePaymentAction_CreateOrdersRequestParam
        Dim orderParam = New BarCodePaymentAction_CreateOrdersRequestParam With
        {
            .CurType = "RM",
            .DetailURL = "",
            .GoodsName = "",
            .MerchantID = _merchantID,
            .MerOrderNo = DocumentNo,
            .NotifyURL = "https://google.com",
            .OrderAmt = paymentAmount,
            .Remark = $"TID-{TerminalID}-Doc-{DocumentNo}",
            .QrCode = customerToken,
            .Sign = "",
            .TransactionType = "1"
        }
        Return orderParam
    End Function

    Public Function GenerateOrderNo(ByVal DocumentNo As String) As String
        Dim newOrderNo As String = DocumentNo
        ' Random.Next excludes its upper bound, so the suffix runs from 1 to 9989 and is
        ' zero-padded to four digits. For example, "INV100" with 42 becomes "INV100o0042".
        newOrderNo = newOrderNo + "o" + String.Format("{0:0000}", GetRandom(1, 9990))
        Return newOrderNo
    End Function

    Public Function GetRandom(ByVal Min As Integer, ByVal Max As Integer) As Integer
        ' A Static local in an instance method is created once per service instance and reused on
        ' later calls. This keeps rapid calls from each building a new Random.
        Static Generator As System.Random = New System.Random()
        Return Generator.Next(Min, Max)
    End Function

End Class
