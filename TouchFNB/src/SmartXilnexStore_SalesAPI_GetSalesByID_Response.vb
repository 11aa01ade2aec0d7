''' <summary>
''' Plain property holders shaped like the data in a get-sales-by-ID response: a client that carries
''' two addresses, and payment collection records; none of the classes validate, convert or derive
''' any values.
''' </summary>
Public Class SmartXilnexStore_SalesAPI_GetSalesByID_Response_Data_Address
    Public Property street As String
    Public Property city As String
    Public Property state As String
    Public Property zipcode As String
    Public Property country As String
End Class

Public Class SmartXilnexStore_SalesAPI_GetSalesByID_Response_Data_Client
    Public Property id As String
    Public Property name As String
    Public Property email As String
    Public Property contactNo As String
    Public Property alternateContactNo As String
    Public Property clientCode As String
    Public Property recipientContact As String
    Public Property recipientName As String
    ''' <summary>
    ''' Created with New, so a freshly constructed client already has an empty address and reading
    ''' street or city does not fail on Nothing unless something later assigns Nothing.
    ''' </summary>
    Public Property billingAddress As New SmartXilnexStore_SalesAPI_GetSalesByID_Response_Data_Address
    ''' <summary>
    ''' A separate instance from billingAddress, so changing one address never changes the other.
    ''' </summary>
    Public Property shippingAddress As New SmartXilnexStore_SalesAPI_GetSalesByID_Response_Data_Address
    Public Property billingRemark As String
    Public Property shippingRemark As String
    ''' <summary>
    ''' Both shipping date-time fields are kept as raw strings; nothing here parses them or keeps
    ''' the two consistent.
    ''' </summary>
    Public Property shippingDateTime As String
    Public Property IsoShippingDateTime As String
    Public Property type As String
    ''' <summary>
    ''' Values are stored as given: no range is enforced on the payment terms or the discount.
    ''' </summary>
    Public Property paymentTerms As Integer
    Public Property individualDiscount As Double
End Class

Public Class SmartXilnexStore_SalesAPI_GetSalesByID_Response_Data_Collections
    Public Property id As String
    Public Property clientId As String
    Public Property invoiceId As String
    Public Property amount As Double
    Public Property method As String
    ''' <summary>
    ''' Reuses the card type from the create-sales-invoice classes and, unlike the client addresses,
    ''' starts as Nothing, so callers must check it before use.
    ''' </summary>
    Public Property xCard As SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Collections_Xcard
    Public Property reference As String
    Public Property outlet As String
    Public Property paymentDate As String
    Public Property isVoid As Boolean
    Public Property creditCardRate As Double
    Public Property siteId As Integer
    Public Property cardAppCode As String
    Public Property cardType As String
    Public Property status As String
    Public Property receivedBy As String
    Public Property cardExpiry As String
    Public Property traceNumber As String
    Public Property remark As String
    ''' <summary>
    ''' amount, tenderAmount and change are independent doubles; this class does not enforce any
    ''' relation between them.
    ''' </summary>
    Public Property tenderAmount As Double
    Public Property change As Double
    Public Property declarationSessionId As Integer
    Public Property eodLogId As Integer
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
    ''' <summary>
    ''' Both deleted and isVoid default to False and are set separately.
    ''' </summary>
    Public Property deleted As Boolean
End Class
