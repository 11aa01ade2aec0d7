''' <summary>
''' Holds one sale document as plain data: header totals, status texts, outlet, cashier, customer,
''' cancellation and delivery details, plus its line items and collections. It has no methods or
''' checks, so each value is a mutable auto-property that stays exactly as it was set. The two lists
''' and both addresses start as new empty objects, while client starts as Nothing. Every date and
''' time is kept as text, with no parsing or format check here.
''' </summary>
Public Class SmartXilnexStore_SalesAPI_GetSalesByID_Response_Data
#Region "Properties"

    ''' <summary>
    ''' Starts as an empty list rather than Nothing, so a For Each over it runs zero times when
    ''' nothing fills it; assigning Nothing through the setter removes that guarantee.
    ''' </summary>
    Public Property items As List(Of SmartXilnexStore_SalesAPI_GetSalesByID_Response_Data_Item) = New List(Of SmartXilnexStore_SalesAPI_GetSalesByID_Response_Data_Item)
    ''' <summary>
    ''' Same empty-list default as items, with the same rule: only a later assignment of Nothing
    ''' makes it null.
    ''' </summary>
    Public Property collections As List(Of SmartXilnexStore_SalesAPI_GetSalesByID_Response_Data_Collections) = New List(Of SmartXilnexStore_SalesAPI_GetSalesByID_Response_Data_Collections)
    Public Property id As String ' Document No
    Public Property dateTime As String
    ''' <summary>
    ''' No link between grandTotal, paid and balance is kept here, so balance need not equal
    ''' grandTotal minus paid; as Double values, amounts such as 0.1 are not exact, so compare
    ''' totals with a tolerance.
    ''' </summary>
    Public Property grandTotal As Double ' Total Bill Amount    
    Public Property paid As Double ' Total Paid Amount   
    Public Property balance As Double ' Total Balance
    ''' <summary>
    ''' An Integer that reads 0 when never set, so an unset term looks the same as a real zero.
    ''' </summary>
    Public Property term As Integer ' Total Terms        
    Public Property cashier As String ' Cashier
    Public Property shippingStatus As String
    Public Property status As String ' Document Status
    Public Property paymentStatus As String
    Public Property paymentFlowType As String
    Public Property outlet As String ' Outlet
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
    ''' <summary>
    ''' Both flags default to False, so a sale whose flags were never set reads as an ordinary,
    ''' non-internal sale.
    ''' </summary>
    Public Property isSalesReturn As Boolean
    Public Property isInternalSales As Boolean
    Public Property internalOutlet As String ' To Outlet

    ' --- >>  XN Properties << ---
    Public Property salesType As String ' SalesType
    Public Property reference As String ' Reference
    Public Property confirmOutlet As String
    ''' <summary>
    ''' Defaults to 0, which cannot be told apart from an explicit site 0.
    ''' </summary>
    Public Property siteId As Integer
    Public Property salesOrderId As String
    Public Property referenceSalesId As String
    Public Property quotationId As String
    Public Property businessDateTime As String
    Public Property gstTaxAmount As Double
    Public Property customFieldValueOne As String ' Table No
    Public Property customFieldValueTwo As String
    Public Property customFieldValueThree As String
    Public Property customFieldValueFour As String
    Public Property customFieldValueFive As String
    Public Property estimatedDeliveryDate As String
    Public Property exchangeRate As Double
    Public Property foreignTotalAmount As Double
    Public Property recipientContact As String
    Public Property recipientName As String
    Public Property currencyCode As String
    Public Property shipmentProvider As String ' XN Pickup By/Delivery By
    Public Property salesPerson As String
    Public Property clientId As String ' Client Code
    Public Property clientName As String ' Client

    ''' <summary>
    ''' Each instance gets its own two address objects, so changing billingAddress never changes
    ''' shippingAddress.
    ''' </summary>
    Public Property billingAddress As SmartXilnexStore_SalesAPI_GetSalesByID_Response_Data_Address = New SmartXilnexStore_SalesAPI_GetSalesByID_Response_Data_Address
    Public Property shippingAddress As SmartXilnexStore_SalesAPI_GetSalesByID_Response_Data_Address = New SmartXilnexStore_SalesAPI_GetSalesByID_Response_Data_Address
    ''' <summary>
    ''' Has no initializer, unlike the addresses, so it is Nothing until assigned; check it before
    ''' reading its members.
    ''' </summary>
    Public Property client As SmartXilnexStore_SalesAPI_GetSalesByID_Response_Data_Client

    Public Property cancelBy As String
    Public Property cancelRemark As String
    Public Property cancelOutlet As String
    Public Property cancelOutletId As String
    Public Property cancelDateTime As String
    Public Property cancellationInfo As String

    Public Property billDiscountAmount As Double

    ' --- >> Integration Custom Field 1 - 10 Properties << ---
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
    ''' Kept as text, so any head count must be converted before arithmetic.
    ''' </summary>
    Public Property paxNumber As String
    Public Property pickupTime As String
    Public Property orderStatus As String
    Public Property orderSource As String
    Public Property deliveryType As String
    ''' <summary>
    ''' Like eodLogId below, an Integer that reads 0 when unset.
    ''' </summary>
    Public Property declarationSessionId As Integer
    Public Property eodLogId As Integer
    Public Property adjustmentId As String
    Public Property serviceChargeAmount As Double
    Public Property trackingLink As String
    Public Property trackingNumber As String
    Public Property pointAdjustment As Double

    Public Property customerEmail As String ' Client Email
#End Region

End Class
