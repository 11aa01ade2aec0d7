''' <summary>
''' Holds customer and payment data for a sales invoice as plain read-write properties with no logic
''' of their own. The client class groups contact details with two nested address objects, and the
''' collections class describes one payment entry with card, prepaid, currency and session fields.
''' Nothing is validated, so every value, including the dates kept as strings, is taken exactly as
''' the caller sets it.
''' </summary>
Public Class SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Client
    Public Property id As String
    Public Property name As String
    Public Property email As String
    Public Property contactNo As String
    Public Property alternateContactNo As String
    Public Property clientCode As String
    Public Property recipientContact As String
    Public Property recipientName As String
    ''' <summary>
    ''' Created with the object, so billingAddress is never Nothing on a new client unless a caller
    ''' replaces it.
    ''' </summary>
    Public Property billingAddress As SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Address = New SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Address
    ''' <summary>
    ''' A separate instance from billingAddress, so changing one address leaves the other untouched.
    ''' </summary>
    Public Property shippingAddress As SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Address = New SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Address
    Public Property billingRemark As String
    Public Property shippingRemark As String
    Public Property shippingDateTime As String
    Public Property IsoShippingDateTime As String
    Public Property type As String
    Public Property paymentTerms As Int32
    Public Property individualDiscount As Double
End Class


''' <summary>
''' One payment record; unset numeric and Boolean fields keep their defaults of 0 and False.
''' </summary>
Public Class SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Collections

    Public Property id As String
    Public Property clientId As String
    Public Property invoiceId As String
    Public Property amount As Double
    Public Property method As String
    ''' <summary>
    ''' Unlike the client addresses, xCard starts as Nothing, so code reading its members must check
    ''' for Nothing first.
    ''' </summary>
    Public Property xCard As SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Collections_Xcard
    Public Property reference As String
    Public Property outlet As String
    Public Property paymentDate As String
    Public Property isVoid As Boolean
    Public Property creditCardRate As Int32
    Public Property siteId As Int32
    Public Property cardAppCode As String
    Public Property cardType As String
    Public Property status As String
    Public Property receivedBy As String
    Public Property cardExpiry As String
    Public Property traceNumber As String
    Public Property remark As String
    Public Property tenderAmount As Double
    ''' <summary>
    ''' No code here links change to tenderAmount and amount; the caller must keep them consistent.
    ''' </summary>
    Public Property change As Double
    Public Property declarationSessionId As Int32
    Public Property eodLogId As Int32
    Public Property isDeposit As Boolean
    Public Property salesOrderId As String
    Public Property cardType2 As String
    Public Property cardType3 As String
    Public Property businessDate As String
    Public Property internalReferenceId As String
    Public Property availableBalance As Double
    Public Property usedDate As String
    Public Property prepaidCardNumber As String
    Public Property prepaidReferenceNumber As String
    Public Property exchangeRate As Double
    Public Property currencyCode As String
    Public Property cardLookup As String
    Public Property receivedByCashierName As String
    Public Property externalRefID As String
    Public Property deleted As Boolean
End Class
