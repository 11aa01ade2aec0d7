' Stand-in for the Revenue Monster payment SDK (RMManager and its request and result classes). A billing service is
' not rebuilt here: every quick pay is declined, and reverse and refund find no payment, unless a test sets
' RMManager.Approve, after which payments are approved and can be reversed or refunded.
' It holds only what TouchFNB uses; it is not the vendor's library.
Imports System.Net
Imports System.Reflection
Imports System.Threading
Imports Newtonsoft.Json

Namespace RevenueMonsterSDK

    Public Class PostQuickPayData
        Public Class OrderItem
            Public Property id As String
            Public Property title As String
            Public Property detail As String
            Public Property additonalData As String
            Public Property amount As Object
            Public Property currencyType As String
        End Class

        Public Property authCode As String
        Public Property order As OrderItem
        Public Property ipAddress As String
        Public Property terminalId As String
        Public Property storeId As String
    End Class

    Public Class PostRefundData
        Public Class RefundInfo
            Public Property type As String
            Public Property currencyType As String
            Public Property amount As Object
        End Class

        Public Property transactionId As String
        Public Property refund As RefundInfo
        Public Property reason As String
    End Class

    Public Class ErrorItem
        Public Property code As String
        Public Property message As String
    End Class

    Public Class ErrorMessageAPI
        Public Property [Error] As ErrorItem
    End Class

    Public Class IdItem
        Public Property id As String
    End Class

    Public Class PayeeItem
        Public Property userId As String
    End Class

    Public Class TransactionItem
        Public Property status As String
        Public Property transactionId As String
        Public Property referenceId As String
        Public Property method As String
        Public Property type As String
        Public Property terminalId As String
        Public Property transactionAt As String
        Public Property payee As New PayeeItem
        Public Property store As New IdItem
        Public Property order As New IdItem
        Public Property [error] As ErrorItem
    End Class

    Public Class APIPostQuickPayResult
        Public Property code As String
        Public Property item As TransactionItem
    End Class

    Public Class APIPostRefundResult
        Public Property code As String
        Public Property item As TransactionItem
    End Class

    Public Class APIPostReverseResult
        Public Property code As String
        Public Property item As TransactionItem
    End Class

    Public Module SignatureModule
        Public Function GetJsonSerializerSetting() As JsonSerializerSettings
            Return New JsonSerializerSettings With {.NullValueHandling = NullValueHandling.Ignore, .MissingMemberHandling = MissingMemberHandling.Ignore}
        End Function
    End Module

    Public Class RMManager
        ''' <summary>Set by a test to have payments approved; nothing else sets it.</summary>
        Public Shared Property Approve As Boolean

        ' Orders and transactions paid while Approve was set, so that they can be reversed or refunded.
        Private Shared ReadOnly Paid As New Dictionary(Of String, TransactionItem)

        Private ReadOnly mSandbox As Boolean

        ''' <summary>
        ''' The sandbox flag is stored but never read, so sandbox and live calls behave the same in
        ''' this stub, unlike the SDK, which calls the Revenue Monster service.
        ''' </summary>
        Public Sub New(sandbox As Boolean)
            mSandbox = sandbox
        End Sub

        ''' <summary>Asks for a payment: True with the gateway's answer in result, whose item status is SUCCESS or FAILED.</summary>
        Public Function DoPostQuickPay(accessToken As String, clientId As String, clientSecret As String, privateKey As String,
                                       data As PostQuickPayData, ByRef result As APIPostQuickPayResult, ByRef errMsg As String) As Boolean
            ' The access token, client id, secret and private key are ignored, and no request
            ' leaves the process; the answer comes from QuickPay and the Approve flag alone.
            result = QuickPay(data)
            Return True
        End Function

        ''' <summary>As DoPostQuickPay, answering through the handler as a web upload does.</summary>
        Public Sub DoPostQuickPayAsync(accessToken As String, clientId As String, clientSecret As String, privateKey As String,
                                       data As PostQuickPayData, cancel As CancellationToken, handler As UploadStringCompletedEventHandler)
            If String.IsNullOrEmpty(privateKey) Then Throw New ArgumentNullException(NameOf(privateKey))
            Dim json = JsonConvert.SerializeObject(QuickPay(data))
            Dim context = If(SynchronizationContext.Current, New SynchronizationContext())
            context.Post(Sub(state) handler(Me, Completed(json, cancel.IsCancellationRequested)), Nothing)
        End Sub

        ''' <summary>Reverses an order paid here; an order with no payment answers False.</summary>
        Public Function DoPostReverse(accessToken As String, clientId As String, clientSecret As String, privateKey As String,
                                      orderId As String, ByRef result As APIPostReverseResult, ByRef errMsg As String) As Boolean
            Dim paid As TransactionItem = Nothing
            SyncLock RMManager.Paid
                If Not RMManager.Paid.TryGetValue(orderId, paid) Then
                    errMsg = "No payment for order " & orderId
                    Return False
                End If
                RMManager.Paid.Remove(orderId)
            End SyncLock
            paid.status = "REVERSED"
            result = New APIPostReverseResult With {.code = "SUCCESS", .item = paid}
            Return True
        End Function

        ''' <summary>Refunds a transaction paid here. Otherwise False, with the error's JSON on the third line of errMsg.</summary>
        Public Function DoPostRefund(accessToken As String, clientId As String, clientSecret As String, privateKey As String,
                                     data As PostRefundData, ByRef result As APIPostRefundResult, ByRef errMsg As String) As Boolean
            Dim paid As TransactionItem = Nothing
            SyncLock RMManager.Paid
                paid = RMManager.Paid.Values.FirstOrDefault(Function(t) t.transactionId = data.transactionId)
                If paid IsNot Nothing Then RMManager.Paid.Remove(paid.order.id)
            End SyncLock
            If paid Is Nothing Then
                Dim [error] As New ErrorMessageAPI With {.Error = New ErrorItem With {.code = "TRANSACTION_NOT_FOUND", .message = "No payment to refund."}}
                errMsg = "Refund declined." & Environment.NewLine & "Transaction: " & data.transactionId & Environment.NewLine & JsonConvert.SerializeObject([error])
                Return False
            End If
            result = New APIPostRefundResult With {.code = "SUCCESS", .item = New TransactionItem With {
                .status = "FULL_REFUNDED", .transactionId = paid.transactionId, .referenceId = "RF" & paid.referenceId, .method = paid.method,
                .type = "REFUND", .terminalId = paid.terminalId, .transactionAt = DateTime.Now.ToString("o"), .store = paid.store, .order = paid.order}}
            Return True
        End Function

        Private Shared Function QuickPay(data As PostQuickPayData) As APIPostQuickPayResult
            Dim orderId = If(data.order IsNot Nothing, data.order.id, Nothing)
            Dim item As New TransactionItem With {.terminalId = data.terminalId, .transactionAt = DateTime.Now.ToString("o"),
                                                  .store = New IdItem With {.id = data.storeId}, .order = New IdItem With {.id = orderId},
                                                  .method = "WECHATPAY", .type = "QUICK_PAY"}
            If Not Approve Then
                item.status = "FAILED"
                item.error = New ErrorItem With {.code = "PAYMENT_DECLINED", .message = "The payment was declined."}
                Return New APIPostQuickPayResult With {.code = "SUCCESS", .item = item}
            End If
            item.status = "SUCCESS"
            item.transactionId = Guid.NewGuid().ToString("N").Substring(0, 20)
            item.referenceId = DateTime.Now.ToString("yyyyMMddHHmmss") & item.transactionId
            item.payee.userId = data.authCode
            SyncLock Paid
                Paid(If(orderId, item.transactionId)) = item
            End SyncLock
            Return New APIPostQuickPayResult With {.code = "SUCCESS", .item = item}
        End Function

        ''' <summary>The completion of a web upload; its constructor is not public, so it is called by reflection.</summary>
        Private Shared Function Completed(json As String, cancelled As Boolean) As UploadStringCompletedEventArgs
            Dim ctor = GetType(UploadStringCompletedEventArgs).GetConstructors(BindingFlags.Instance Or BindingFlags.NonPublic).First()
            Return CType(ctor.Invoke(New Object() {If(cancelled, Nothing, json), Nothing, cancelled, Nothing}), UploadStringCompletedEventArgs)
        End Function
    End Class

End Namespace
