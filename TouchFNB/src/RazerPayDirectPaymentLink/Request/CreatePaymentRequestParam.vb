' Caller-facing input for creating a payment link: order, billing contact, amount, currency,
' expiry, mobile number and line items. CreatePaymentRequest_RequestData.AdaptRequestParam copies
' these into the outgoing request.
Namespace RazerPayDirectPaymentLink.Request
Public Class CreatePaymentRequestParam
    Public Property orderid As String
    Public Property bill_name As String
    Public Property bill_email As String
    Public Property amount As Double
    Public Property remark As String
    Public Property currency As String
    Public Property email_subject As String
    Public Property expire_date As DateTime
    Public Property mobile_number As String
    Public Property tcctype As String
    Public Property item As CreatePaymentRequest_product_item()
End Class

''' <summary>
''' One line item. AdaptRequestParam assigns the array reference, so the request and this parameter
''' share the same item objects.
''' </summary>
Public Class CreatePaymentRequest_product_item
    Public Property descr As String
    Public Property totalcost As Double
End Class
End Namespace
