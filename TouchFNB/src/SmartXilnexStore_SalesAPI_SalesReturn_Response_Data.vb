''' <summary>
''' Holds one sales-return record as plain public properties, with no logic, validation or derived
''' values. Every scalar starts at its type default (Nothing for strings, 0 for numbers, False for
''' Booleans) until something assigns it. Only the line-item list is created up front.
''' </summary>
Public Class SmartXilnexStore_SalesAPI_SalesReturn_Response_Data
    ''' <summary>
    ''' Created as an empty list when the object is constructed, so reading it before any assignment
    ''' gives zero items rather than Nothing. Assigning Nothing to it later removes that guarantee.
    ''' </summary>
    Public Property items As New List(Of SmartXilnexStore_SalesAPI_SalesReturn_Response_Data_Items)
    Public Property id As String
    ''' <summary>
    ''' Date and time values here and below are held as raw strings. Nothing parses them or checks
    ''' their format, so any code comparing or sorting them must parse them first.
    ''' </summary>
    Public Property dateTime As String
    ''' <summary>
    ''' grandTotal, paid and balance are stored independently, and balance is never derived. For
    ''' example, with grandTotal 50 and paid 30, balance stays 0 unless it is assigned 20.
    ''' </summary>
    Public Property grandTotal As Double
    Public Property paid As Double
    Public Property balance As Double
    Public Property term As Integer
    Public Property cashier As String
    Public Property shippingStatus As String
    Public Property status As String
    Public Property paymentStatus As String
    Public Property paymentFlowType As String
    Public Property outlet As String
    Public Property outletId As String
    Public Property remark As String
    Public Property discountPercentage As Double
    Public Property salesDiscountAmount As Double
    Public Property taxPercentage As Double
    Public Property cost As Double
    Public Property profit As Double
    Public Property rounding As Double
    Public Property netAmount As Double
    Public Property settlementDateTime As String
    Public Property isSalesReturn As Boolean
    Public Property isInternalSales As Boolean
    Public Property internalOutlet As String
    Public Property salesType As String
    Public Property reference As String
    Public Property confirmOutlet As String
    ''' <summary>
    ''' An unset siteId reads as 0, which cannot be told apart from a real 0.
    ''' </summary>
    Public Property siteId As Integer
    Public Property salesOrderId As String
    Public Property referenceSalesId As String
    Public Property quotationId As String
    Public Property businessDateTime As String
    Public Property gstTaxAmount As Double
    Public Property customFieldValueOne As String
    Public Property customFieldValueTwo As String
    Public Property customFieldValueThree As String
    Public Property customFieldValueFour As String
    Public Property customFieldValueFive As String
    Public Property estimatedDeliveryDate As String
    ''' <summary>
    ''' foreignTotalAmount is not computed from exchangeRate and grandTotal. An unset exchangeRate
    ''' is 0, so dividing by it would fail.
    ''' </summary>
    Public Property exchangeRate As Double
    Public Property foreignTotalAmount As Double
    Public Property recipientContact As String
    Public Property recipientName As String
    Public Property currencyCode As String
    Public Property shipmentProvider As String
    Public Property salesPerson As String
    Public Property clientId As String
    Public Property clientName As String
    Public Property cancelBy As String
    Public Property cancelRemark As String
    Public Property cancelOutlet As String
    Public Property cancelOutletId As String
    Public Property cancelDateTime As String
    Public Property cancellationInfo As String
    Public Property billDiscountAmount As Double
    Public Property integrationCustomField1 As String
    Public Property integrationCustomField2 As String
    Public Property integrationCustomField3 As String
    Public Property integrationCustomField4 As String
    Public Property integrationCustomField5 As String
    Public Property integrationCustomField6 As String
    Public Property integrationCustomField7 As String
    Public Property integrationCustomField8 As String
    Public Property integrationCustomField9 As String
    Public Property integrationCustomField10 As String
    Public Property externalReferenceId As String
    Public Property totalQuantity As Double
    Public Property orderNo As String
    ''' <summary>
    ''' paxNumber is a String, not a numeric type, so counting with it needs a conversion.
    ''' </summary>
    Public Property paxNumber As String
    Public Property pickupTime As String
    Public Property orderStatus As String
    Public Property orderSource As String
    Public Property deliveryType As String
    ''' <summary>
    ''' declarationSessionId and eodLogId read as 0 when unset.
    ''' </summary>
    Public Property declarationSessionId As Integer
    Public Property eodLogId As Integer
    Public Property adjustmentId As String
    Public Property serviceChargeAmount As Double
    Public Property trackingLink As String
    Public Property trackingNumber As String
    ''' <summary>
    ''' pointAdjustment is a Double that defaults to 0. Nothing applies it to any total.
    ''' </summary>
    Public Property pointAdjustment As Double
    Public Property customerEmail As String
End Class
