' Stand-in for the Boost e-wallet SDK (BoostAPIManager and its request and result classes). A billing service is not
' rebuilt here: every payment is declined, and a refund finds no payment, unless a test sets BoostAPIManager.Approve,
' after which payments are approved and can be refunded (voided). It holds only what TouchFNB uses, and the payment
' call that TouchFNB's Boost payment service needs; it is not the vendor's library.
Namespace BoostApiSDK

    Public Class ApiErrorResult
        Public Property errorCode As String
        Public Property errorMessage As String

        Public Function GetErrorCode() As String
            Return errorCode
        End Function

        Public Function GetErrorMessage() As String
            Return errorMessage
        End Function
    End Class

    Public Class ApiPaymentTransactionData
        Public Property merchantId As String
        Public Property customerToken As String
        Public Property posRefNum As String
        Public Property amount As String
        Public Property remark As String
    End Class

    Public Class ApiPaymentTransactionResult
        Public Property boostRefNum As String
        Public Property posRefNum As String
        Public Property amount As String
        Public Property transactionType As String
        Public Property transactionStatus As String
    End Class

    Public Class ApiRefundTransactionData
        Public Property merchantId As String
        Public Property posRefNum As String
        Public Property boostPaymentRefNum As String
        Public Property remark As String
    End Class

    Public Class ApiRefundTransactionResult
        Public Property boostRefNum As String
        Public Property posRefNum As String
        Public Property amount As String
        Public Property transactionType As String
        Public Property transactionStatus As String
    End Class

    Public Class BoostAPIManager
        ''' <summary>Set by a test to have payments approved; nothing else sets it.</summary>
        Public Shared Property Approve As Boolean

        ' Payments approved while Approve was set, by their Boost reference, so that they can be refunded.
        Private Shared ReadOnly Paid As New Dictionary(Of String, ApiPaymentTransactionResult)

        Private ReadOnly mApiToken As String
        Private ReadOnly mSandbox As Boolean

        Public Sub New(apiToken As String, sandbox As Boolean)
            mApiToken = apiToken
            mSandbox = sandbox
        End Sub

        ''' <summary>Asks for a payment; declined (False, with the error) unless a test approves.</summary>
        Public Function DoPostPaymentTransaction(data As ApiPaymentTransactionData, ByRef result As ApiPaymentTransactionResult,
                                                 ByRef errorMsg As String, ByRef errorResult As ApiErrorResult) As Boolean
            If Not Approve Then
                errorResult = New ApiErrorResult With {.errorCode = "PAYMENT_DECLINED", .errorMessage = "The payment was declined."}
                errorMsg = errorResult.errorMessage
                Return False
            End If
            result = New ApiPaymentTransactionResult With {.boostRefNum = Guid.NewGuid().ToString("N").Substring(0, 20), .posRefNum = data.posRefNum,
                                                          .amount = data.amount, .transactionType = "payment", .transactionStatus = "completed"}
            SyncLock Paid
                Paid(result.boostRefNum) = result
            End SyncLock
            Return True
        End Function

        ''' <summary>Voids a payment made here; otherwise False, with the error.</summary>
        Public Function DoPostRefundTransaction(data As ApiRefundTransactionData, ByRef result As ApiRefundTransactionResult,
                                                ByRef errorMsg As String, ByRef errorResult As ApiErrorResult) As Boolean
            Dim payment As ApiPaymentTransactionResult = Nothing
            SyncLock Paid
                If data.boostPaymentRefNum IsNot Nothing AndAlso Paid.TryGetValue(data.boostPaymentRefNum, payment) Then Paid.Remove(data.boostPaymentRefNum)
            End SyncLock
            If payment Is Nothing Then
                errorResult = New ApiErrorResult With {.errorCode = "TRANSACTION_NOT_FOUND", .errorMessage = "No payment to refund."}
                errorMsg = errorResult.errorMessage
                Return False
            End If
            result = New ApiRefundTransactionResult With {.boostRefNum = payment.boostRefNum, .posRefNum = data.posRefNum,
                                                         .amount = payment.amount, .transactionType = "void", .transactionStatus = "completed"}
            Return True
        End Function
    End Class

End Namespace
