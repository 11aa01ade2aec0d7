''' <summary>
''' Holds one sales-order-to-invoice result as public auto-properties with no logic of its own:
''' money and rates are Double, counts are Integer, flags are Boolean, and ids, dates and free text
''' are String. Address, cancellation, item and collection data live in companion classes. Every
''' such member starts as a fresh empty instance or list, so a new object can be walked without
''' Nothing checks until something assigns Nothing.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Response_Data
    Public Property id As String
    ''' <summary>The sale that the order became.</summary>
    Public Property salesId As String
    Public Property dateTime As String
    ''' <summary>
    ''' Double stores decimal cents approximately, so 0.1 + 0.2 gives 0.30000000000000004; a sum of
    ''' item amounts may not match total exactly.
    ''' </summary>
    Public Property total As Double
    Public Property recipient As String
    Public Property clientId As String
    Public Property clientName As String
    Public Property paidAmount As Double
    Public Property balance As Double
    ''' <summary>
    ''' An Integer left unassigned reads as 0, which cannot be told apart from an explicit zero
    ''' term.
    ''' </summary>
    Public Property term As Integer
    Public Property cashier As String
    ''' <summary>
    ''' Each new instance builds its own address object, so two results never share billing data at
    ''' construction.
    ''' </summary>
    Public Property billingAddress As SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Address = New SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Address
    Public Property billingRemark As String
    ''' <summary>
    ''' Uses the same address type as billingAddress but a separate instance, so changing one leaves
    ''' the other untouched.
    ''' </summary>
    Public Property shipmentAdress As SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Address = New SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Address
    Public Property shipmentRemark As String
    ''' <summary>
    ''' Date and time values stay as plain strings; nothing here parses them or enforces a format,
    ''' so readers must parse them.
    ''' </summary>
    Public Property shipmentDateTime As String
    Public Property salesOrderPerson As String
    Public Property shipStatus As String
    Public Property status As String
    Public Property paymentStatus As String
    Public Property outlet As String
    Public Property remark As String
    Public Property discountPercentage As Double
    Public Property taxPercentage As Double
    Public Property cost As Double
    Public Property profit As Double
    ''' <summary>
    ''' Booleans left unassigned read as False.
    ''' </summary>
    Public Property isCashSales As Boolean
    Public Property isWebSales As Boolean
    Public Property rounding As Double
    Public Property recipientContact As String
    ''' <summary>
    ''' Created even when nothing was cancelled, so a non-Nothing value does not by itself show a
    ''' cancellation.
    ''' </summary>
    Public Property cancellationInfo As SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_CancellationInfo = New SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_CancellationInfo
    Public Property netAmount As Double
    Public Property returnSales As Boolean
    Public Property internalSales As Boolean
    Public Property internalSalesLocationId As String
    Public Property receiveId As String
    Public Property frReceiveId As String
    Public Property internalSalesReceiveVendorId As String
    Public Property internalSalesReceiveVendorName As String
    Public Property type As String
    Public Property tenderedAmount As Double
    Public Property receiptPrintCount As Integer
    Public Property serverAudit As Integer
    Public Property purchaseOrderNo As String
    Public Property confirmOutlet As String
    Public Property siteId As String
    Public Property quotationId As String
    Public Property customField1 As String
    Public Property customField2 As String
    Public Property customField3 As String
    Public Property customField4 As String
    Public Property customField5 As String
    Public Property declarationSessionId As String ' declarationSessionId 
    Public Property eodLogId As String ' eodLogId 
    Public Property storeEODId As String ' storeEODId
    Public Property mgstTaxAmount As Double
    Public Property exchangeRate As Double
    Public Property isRecursive As Boolean
    Public Property recursiveFrequency As String
    Public Property recursiveDateFrom As String
    Public Property recursiveDateTo As String
    Public Property recursiveCounter As Integer
    Public Property billingDate As String
    Public Property foreignTotalAmount As Double
    Public Property currencyCode As String
    Public Property shipmentProvider As String
    Public Property localAmountExcrate As Double
    Public Property foreignAmountExcrate As Double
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
    Public Property externalRefId As String
    ''' <summary>
    ''' Starts as an empty list, so a result with no items gives Count 0 rather than Nothing.
    ''' </summary>
    Public Property salesOrderItems As List(Of SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Item) = New List(Of SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Item)
    ''' <summary>
    ''' Shares a list-of-collections role with the next property but uses a different element type;
    ''' the two lists are filled and read independently.
    ''' </summary>
    Public Property collections As List(Of SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Collections) = New List(Of SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Collections)
    Public Property collection As List(Of SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Collection) = New List(Of SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Collection)
    ''' <summary>
    ''' Reads as False unless set.
    ''' </summary>
    Public Property deleted As Boolean
End Class
