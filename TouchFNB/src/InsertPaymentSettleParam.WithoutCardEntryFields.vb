''' <summary>
''' Carries one set of payment values between callers as public, mutable fields, filled either one
''' by one after the empty constructor or all at once through the full constructor. It does no
''' validation, so Nothing or empty strings pass through unchanged.
''' </summary>
Public Class InsertPaymentSettleParam
    Public MerchantId As String
    Public DocNo As String
    Public PaymentCode As String
    Public CardNo As String
    Public PaymentVendor As String
    Public PaymentVendorType As String
    ''' <summary>
    ''' Decimal keeps base-10 amounts exact, so 0.1D + 0.2D equals 0.3D with no binary rounding.
    ''' </summary>
    Public Amount As Decimal
    Public CardName As String
    Public ApprovalCode As String
    Public VendorReferenceNo As String
    Public CardType As String
    Public TransactionNumber As String
    Public Status As String
    Public TID As String
    Public OrderNumber As String
    Public TranType As String
    Public MID As String
    Public ApplID As String
    Public ApplName As String
    Public SignatureRequired As String
    Public TraceNo As String
    Public PrintCustomerCopy As String
    Public QRTransactionID As String
    Public QRHostRetrievalRefNo As String

    ''' <summary>
    ''' Leaves every string field Nothing and Amount at 0D until the caller sets them.
    ''' </summary>
    Sub New()

    End Sub

    ''' <summary>
    ''' Takes all 24 values by position, so swapping two string arguments still compiles but stores
    ''' them in the wrong fields. Me is needed because each parameter shadows its field, and without
    ''' it the value would be assigned to itself.
    ''' </summary>
    Sub New(MerchantId As String, DocNo As String, PaymentCode As String, CardNo As String, PaymentVendor As String, PaymentVendorType As String, Amount As Decimal, CardName As String, ApprovalCode As String, VendorReferenceNo As String, CardType As String, TransactionNumber As String, Status As String, TID As String, OrderNumber As String, TranType As String, MID As String, ApplID As String, ApplName As String, SignatureRequired As String, TraceNo As String, PrintCustomerCopy As String, QRTransactionID As String, QRHostRetrievalRefNo As String)
        Me.MerchantId = MerchantId
        Me.DocNo = DocNo
        Me.PaymentCode = PaymentCode
        Me.CardNo = CardNo
        Me.PaymentVendor = PaymentVendor
        Me.PaymentVendorType = PaymentVendorType
        Me.Amount = Amount
        Me.CardName = CardName
        Me.ApprovalCode = ApprovalCode
        Me.VendorReferenceNo = VendorReferenceNo
        Me.CardType = CardType
        Me.TransactionNumber = TransactionNumber
        Me.Status = Status
        Me.TID = TID
        Me.OrderNumber = OrderNumber
        Me.TranType = TranType
        Me.MID = MID
        Me.ApplID = ApplID
        Me.ApplName = ApplName
        Me.SignatureRequired = SignatureRequired
        Me.TraceNo = TraceNo
        Me.PrintCustomerCopy = PrintCustomerCopy
        Me.QRTransactionID = QRTransactionID
        Me.QRHostRetrievalRefNo = QRHostRetrievalRefNo
    End Sub
End Class
