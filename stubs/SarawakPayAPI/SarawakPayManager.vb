' Stand-in for the SarawakPay SDK (SarawakPayManager, its request and response POCOs, status and exception). A billing
' service is not rebuilt here: every order is declined (ResStatus 1), and refunds find no payment, unless a test sets
' SarawakPayManager.Approve, after which orders are paid at once and can be queried, closed and refunded.
' It holds only what TouchFNB uses; it is not the vendor's library.
Imports SarawakPayAPI.POCO

Namespace SarawakPayAPI

    Public Enum SarawakPayStatus
        SUCCESS_0 = 0
        FAILED_1 = 1
    End Enum

    Namespace SarawakPayExceptionNamespace
        ''' <summary>The server's answer to a create-order request was not a usable response.</summary>
        Public Class SarawakPayCreateOrderNullResponseException
            Inherits Exception

            Public Sub New(message As String)
                MyBase.New(message)
            End Sub
        End Class
    End Namespace

    Namespace POCO
        Public Class BarCodePaymentAction_CreateOrdersRequestParam
            Public Property CurType As String
            Public Property DetailURL As String
            Public Property GoodsName As String
            Public Property MerchantID As String
            Public Property MerOrderNo As String
            Public Property NotifyURL As String
            Public Property OrderAmt As Double
            Public Property Remark As String
            Public Property QrCode As String
            Public Property Sign As String
            Public Property TransactionType As String
        End Class

        Public Class BarcodePaymentAction_CloseOrderParam
            Public Property merchantId As String
            Public Property orderNo As String
        End Class

        Public Class BarcodePaymentAction_QueryOrderRequestParam
            Public Property merchantId As String
            Public Property orderNo As String
        End Class

        Public Class BarcodePaymentAction_OrderRefundParam
            Public Property merchantId As String
            Public Property orderNo As String
            Public Property notifyURL As String
            Public Property refundAmt As Double
        End Class

        Public Class BarcodePaymentAction_RefundOrderQueryRequestParam
            Public Property merchantId As String
            Public Property merOrderNo As String
            Public Property tranFlowNo As String
        End Class

        ''' <summary>ResStatus 0: the request went through; 1: it failed, with ResMsg.</summary>
        Public MustInherit Class SarawakPayResponse
            Public Property ResStatus As Integer
            Public Property ResMsg As String
            Public Property merchantId As String
            Public Property merOrderNo As String
        End Class

        Public Class BarCodePaymentAction_CreateOrder_Response
            Inherits SarawakPayResponse
            Public Property orderNo As String
            Public Property orderAmt As Double
        End Class

        Public Class BarCodePaymentAction_CloseOrder_Response
            Inherits SarawakPayResponse
        End Class

        ''' <summary>orderStatus 1: the order is paid.</summary>
        Public Class BarCodePaymentAction_QueryOrder_Response
            Inherits SarawakPayResponse
            Public Property orderNo As String
            Public Property orderStatus As Integer
        End Class

        Public Class BarCodePaymentAction_OrderRefund_Response
            Inherits SarawakPayResponse
            Public Property tranFlowNo As String
        End Class

        ''' <summary>orderStatus 1: the refund is done.</summary>
        Public Class BarCodePaymentAction_RefundOrderQuery_Response
            Inherits SarawakPayResponse
            Public Property tranFlowNo As String
            Public Property refundAmt As Double
            Public Property orderStatus As Integer
        End Class
    End Namespace

    Public Class SarawakPayManager
        ''' <summary>Set by a test to have orders paid; nothing else sets it.</summary>
        Public Shared Property Approve As Boolean

        Private Class Order
            Public MerchantId As String
            Public MerOrderNo As String
            Public Amount As Double
            Public Refunds As New Dictionary(Of String, Double)
        End Class

        ' Orders paid while Approve was set, by the gateway's order number.
        Private Shared ReadOnly Orders As New Dictionary(Of String, Order)

        ''' <summary>
        ''' Both keys, the base URL and the API path are ignored, so no request is signed or sent to
        ''' the SarawakPay server; every answer below comes from the Approve flag and the in-memory
        ''' Orders table.
        ''' </summary>
        Public Sub New(merchantPrivateKey As String, sarawakPayPublicKey As String, baseApiUrl As String, apiPath As String)
        End Sub

        Public Function BarCodePaymentAction_CreateOrders(param As BarCodePaymentAction_CreateOrdersRequestParam) As BarCodePaymentAction_CreateOrder_Response
            Dim response As New BarCodePaymentAction_CreateOrder_Response With {.merchantId = param.MerchantID, .merOrderNo = param.MerOrderNo, .orderAmt = param.OrderAmt}
            If Not Approve Then
                response.ResStatus = SarawakPayStatus.FAILED_1
                response.ResMsg = "The payment was declined."
                Return response
            End If
            response.orderNo = Guid.NewGuid().ToString("N").Substring(0, 20)
            SyncLock Orders
                Orders(response.orderNo) = New Order With {.MerchantId = param.MerchantID, .MerOrderNo = param.MerOrderNo, .Amount = param.OrderAmt}
            End SyncLock
            Return response
        End Function

        Public Function BarCodePaymentAction_QueryOrder(param As BarcodePaymentAction_QueryOrderRequestParam) As BarCodePaymentAction_QueryOrder_Response
            Dim order = Find(param.orderNo)
            If order Is Nothing Then Return New BarCodePaymentAction_QueryOrder_Response With {.ResStatus = SarawakPayStatus.FAILED_1, .ResMsg = "No such order.", .merchantId = param.merchantId, .orderNo = param.orderNo}
            Return New BarCodePaymentAction_QueryOrder_Response With {.merchantId = order.MerchantId, .merOrderNo = order.MerOrderNo, .orderNo = param.orderNo, .orderStatus = 1}
        End Function

        ''' <summary>Closing an order that is paid or unknown fails; nothing here stays unpaid to close.</summary>
        Public Function BarCodePaymentAction_CloseOrder(param As BarcodePaymentAction_CloseOrderParam) As BarCodePaymentAction_CloseOrder_Response
            Dim order = Find(param.orderNo)
            Return New BarCodePaymentAction_CloseOrder_Response With {.ResStatus = SarawakPayStatus.FAILED_1, .merchantId = param.merchantId,
                .merOrderNo = If(order IsNot Nothing, order.MerOrderNo, Nothing), .ResMsg = If(order IsNot Nothing, "The order is paid.", "No such order.")}
        End Function

        Public Function BarCodePaymentAction_OrderRefund(param As BarcodePaymentAction_OrderRefundParam) As BarCodePaymentAction_OrderRefund_Response
            Dim order = Find(param.orderNo)
            If order Is Nothing Then Return New BarCodePaymentAction_OrderRefund_Response With {.ResStatus = SarawakPayStatus.FAILED_1, .ResMsg = "No payment to refund.", .merchantId = param.merchantId}
            Dim flowNo = Guid.NewGuid().ToString("N").Substring(0, 20)
            SyncLock Orders
                If order.Refunds.Values.Sum() + param.refundAmt > order.Amount + 0.001 Then
                    Return New BarCodePaymentAction_OrderRefund_Response With {.ResStatus = SarawakPayStatus.FAILED_1, .ResMsg = "The refund is more than the payment.", .merchantId = param.merchantId, .merOrderNo = order.MerOrderNo}
                End If
                order.Refunds(flowNo) = param.refundAmt
            End SyncLock
            Return New BarCodePaymentAction_OrderRefund_Response With {.merchantId = order.MerchantId, .merOrderNo = order.MerOrderNo, .tranFlowNo = flowNo}
        End Function

        Public Function BarCodePaymentAction_RefundOrderQuery(param As BarcodePaymentAction_RefundOrderQueryRequestParam) As BarCodePaymentAction_RefundOrderQuery_Response
            SyncLock Orders
                For Each order In Orders.Values
                    If order.MerOrderNo = param.merOrderNo AndAlso order.Refunds.ContainsKey(param.tranFlowNo) Then
                        Return New BarCodePaymentAction_RefundOrderQuery_Response With {.merchantId = order.MerchantId, .merOrderNo = order.MerOrderNo,
                            .tranFlowNo = param.tranFlowNo, .refundAmt = order.Refunds(param.tranFlowNo), .orderStatus = 1}
                    End If
                Next
            End SyncLock
            Return New BarCodePaymentAction_RefundOrderQuery_Response With {.ResStatus = SarawakPayStatus.FAILED_1, .ResMsg = "No such refund.", .merchantId = param.merchantId, .merOrderNo = param.merOrderNo, .tranFlowNo = param.tranFlowNo}
        End Function

        Private Shared Function Find(orderNo As String) As Order
            Dim order As Order = Nothing
            SyncLock Orders
                If orderNo IsNot Nothing Then Orders.TryGetValue(orderNo, order)
            End SyncLock
            Return order
        End Function
    End Class

End Namespace
