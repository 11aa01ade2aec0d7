''' <summary>
''' Holds one sales order record as plain auto-properties, with no methods, validation or derived
''' values. For example, balance, netAmount and profit are set separately and are never computed
''' from total, paidAmount or cost. Date and time fields such as dateTime, shipmentDateTime and
''' billingDate are plain strings, so nothing here parses or checks their format. The
''' billingAddress, shipmentAdress and cancellationInfo objects, and the salesOrderItems,
''' collections and collection lists, all start as new instances. Code can therefore fill them
''' without a null check unless something later assigns Nothing. The collections and collection
''' lists are separate properties with different element types.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data
    Property id As String
    Property dateTime As String
    Property total As Double
    Property recipient As String
    Property clientId As String
    Property clientName As String
    Property paidAmount As Double
    Property balance As Double
    Property term As Integer
    Property cashier As String
    Property billingAddress As New SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data_Address
    Property billingRemark As String
    Property shipmentAdress As New SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data_Address
    Property shipmentRemark As String
    Property shipmentDateTime As String
    Property salesOrderPerson As String
    Property shipStatus As String
    Property status As String
    Property paymentStatus As String
    Property outlet As String
    Property remark As String
    Property discountPercentage As Double
    Property taxPercentage As Double
    Property cost As Double
    Property profit As Double
    Property isCashSales As Boolean
    Property isWebSales As Boolean
    Property rounding As Double
    Property recipientContact As String
    Property cancellationInfo As New SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data_CancellationInfo
    Property netAmount As Double
    Property returnSales As Boolean
    Property internalSales As Boolean
    Property internalSalesLocationId As String
    Property receiveId As String
    Property frReceiveId As String
    Property internalSalesReceiveVendorId As String
    Property internalSalesReceiveVendorName As String
    Property type As String
    Property tenderedAmount As Double
    Property receiptPrintCount As Integer
    Property serverAudit As Integer
    Property purchaseOrderNo As String
    Property confirmOutlet As String
    Property siteId As String
    Property quotationId As String
    Property customField1 As String
    Property customField2 As String
    Property customField3 As String
    Property customField4 As String
    Property customField5 As String
    Property declarationSessionId As String
    Property eodLogId As String
    Property storeEODId As String
    Property mgstTaxAmount As Double
    Property exchangeRate As Double
    Property isRecursive As Boolean
    Property recursiveFrequency As String
    Property recursiveDateFrom As String
    Property recursiveDateTo As String
    Property recursiveCounter As Integer
    Property billingDate As String
    Property foreignTotalAmount As Double
    Property currencyCode As String
    Property shipmentProvider As String
    Property localAmountExcrate As Double
    Property foreignAmountExcrate As Double
    Property integrationCustomField1 As String
    Property integrationCustomField2 As String
    Property integrationCustomField3 As String
    Property integrationCustomField4 As String
    Property integrationCustomField5 As String
    Property integrationCustomField6 As String
    Property integrationCustomField7 As String
    Property integrationCustomField8 As String
    Property integrationCustomField9 As String
    Property integrationCustomField10 As String
    Property externalRefId As String
    Property salesOrderItems As New List(Of SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data_Item)
    Property collections As New List(Of SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data_Collections)
    Property collection As New List(Of SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data_Collection)
    Property deleted As Boolean
    Property key As String
    Property integrationModule As String
    Property forceCompleteReason As String
End Class
