' Stand-in for the GKash e-wallet SDK (GKashManager and its request classes). A billing service is not rebuilt here:
' every payment is declined, and requery and void find no payment, unless a test sets GKashManager.Approve, after
' which payments are approved (status 88) and can be requeried and voided (status 00). Answers are JSON text with
' status and description, as the gateway's. It holds only what TouchFNB uses; it is not the vendor's library.
Imports Newtonsoft.Json

Namespace GKashEWalletAPI

    Public Class GKashPaymentRequestInfo
        Public Property CID As String
        Public Property v_currency As String
        Public Property v_amount As Decimal
        Public Property v_cartid As String
        Public Property paymentid As String
        Public Property qrcode As String
        Public Property terminalID As String
    End Class

    Public Class RequeryPaymentRequestInfo
        Public Property CID As String
        Public Property currency As String
        Public Property amount As Decimal
        Public Property cartid As String
    End Class

    Public Class GKashVoidRequestInfo
        Public Property CID As String
        Public Property currency As String
        Public Property amount As Decimal
        Public Property cartid As String
    End Class

    Public Class GKashManager
        ''' <summary>Set by a test to have payments approved; nothing else sets it.</summary>
        Public Shared Property Approve As Boolean

        ' Carts paid while Approve was set, with whether they have been voided since.
        Private Shared ReadOnly Paid As New Dictionary(Of String, Boolean)

        Public Function PostPaymentGateway(info As GKashPaymentRequestInfo, ByRef requestData As String) As String
            requestData = JsonConvert.SerializeObject(info)
            If Not Approve Then Return Answer("66", "The payment was declined.", info.v_cartid)
            SyncLock Paid
                Paid(info.v_cartid) = False
            End SyncLock
            Return Answer("88", "Transferred", info.v_cartid)
        End Function

        ''' <summary>88 for a paid cart, 00 for a voided one.</summary>
        Public Function RequeryTransaction(info As RequeryPaymentRequestInfo, ByRef requestData As String) As String
            requestData = JsonConvert.SerializeObject(info)
            Dim voided As Boolean
            SyncLock Paid
                If info.cartid Is Nothing OrElse Not Paid.TryGetValue(info.cartid, voided) Then Return Answer("99", "No such transaction.", info.cartid)
            End SyncLock
            Return If(voided, Answer("00", "Voided", info.cartid), Answer("88", "Transferred", info.cartid))
        End Function

        Public Function VoidPaymentGate(info As GKashVoidRequestInfo, ByRef requestData As String) As String
            requestData = JsonConvert.SerializeObject(info)
            SyncLock Paid
                If info.cartid Is Nothing OrElse Not Paid.ContainsKey(info.cartid) OrElse Paid(info.cartid) Then Return Answer("99", "No payment to void.", info.cartid)
                Paid(info.cartid) = True
            End SyncLock
            Return Answer("00", "Voided", info.cartid)
        End Function

        Private Shared Function Answer(status As String, description As String, cartId As String) As String
            Return JsonConvert.SerializeObject(New Dictionary(Of String, String) From {{"status", status}, {"description", description}, {"cartid", cartId}})
        End Function
    End Class

End Namespace
