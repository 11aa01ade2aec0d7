' Request body for deleting a payment link, identified by merchant, invoice, amount, currency and
' message id. All fields are filled in the constructor, then ToJson serializes them.
Imports Newtonsoft.Json

Namespace RazerPayDirectPaymentLink.Request
Public Class DeletePaymentLinkRequest_RequestData

    Public Property merchant_id As String

    Public Property amount As Decimal

    Public Property currency As String

    Public Property invoice_id As String

    Public Property MsgID As String


    ''' <summary>
    ''' Parameters are Object and are converted implicitly on assignment. A value that cannot
    ''' convert, for example non-numeric text for amount, fails at run time.
    ''' </summary>
    Public Sub New(ByVal MerchantID As Object, ByVal amount As Object, ByVal currency As Object, ByVal invoiceId As Object, ByVal msgID As Object)
        Me.merchant_id = MerchantID
        Me.amount = amount
        Me.currency = currency
        Me.invoice_id = invoiceId
        Me.MsgID = msgID
    End Sub

    Public Function ToJson(ByVal formatting As Formatting) As String
        Return JsonConvert.SerializeObject(Me, formatting)
    End Function
End Class
End Namespace
