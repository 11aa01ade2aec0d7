''' <summary>
''' Carries one settled payment's details as public fields, filled either one at a time after the
''' empty constructor or all at once through the full constructor.
''' </summary>
Public Class InsertPaymentSettleParam
    Public MerchantId As String
    Public DocNo As String
    Public PaymentCode As String
    Public CardNo As String
    Public PaymentVendor As String
    Public PaymentVendorType As String
    ''' <summary>
    ''' Amount is the only field that is not a String, so it holds 0 rather than Nothing until it is
    ''' assigned.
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
    Public EntryMode As String
    Public PinRequired As String
    Public TC As String
    Public CardExpiry As String

    ''' <summary>
    ''' Leaves every string field as Nothing and Amount as 0, so the caller must assign each field
    ''' it needs.
    ''' </summary>
    Public Sub New()
    End Sub
    ''' <summary>
    ''' The last four parameters are optional and default to the empty string, so a call that passes
    ''' only the first 24 arguments leaves EntryMode, PinRequired, TC and CardExpiry as "" rather
    ''' than Nothing.
    ''' </summary>
    Public Sub New(ByVal MerchantId As String, ByVal DocNo As String, ByVal PaymentCode As String, ByVal CardNo As String, ByVal PaymentVendor As String, ByVal PaymentVendorType As String, ByVal Amount As Decimal, ByVal CardName As String, ByVal ApprovalCode As String, ByVal VendorReferenceNo As String, ByVal CardType As String, ByVal TransactionNumber As String, ByVal Status As String, ByVal TID As String, ByVal OrderNumber As String, ByVal TranType As String, ByVal MID As String, ByVal ApplID As String, ByVal ApplName As String, ByVal SignatureRequired As String, ByVal TraceNo As String,
                   ByVal PrintCustomerCopy As String, ByVal QRTransactionID As String, ByVal QRHostRetrievalRefNo As String, Optional ByVal EntryMode As String = "", Optional ByVal PinRequired As String = "", Optional ByVal TC As String = "", Optional ByVal CardExpiry As String = "")
        ' Each parameter has the same name as its field, so the Me. prefix is what sends the value
        ' to the field instead of back to the parameter.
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
        Me.EntryMode = EntryMode
        Me.PinRequired = PinRequired
        Me.TC = TC
        Me.CardExpiry = CardExpiry
    End Sub
End Class
