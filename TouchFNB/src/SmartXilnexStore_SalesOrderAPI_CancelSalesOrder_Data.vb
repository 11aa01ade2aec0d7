''' <summary>
''' Holds one sales order's data as plain public auto-properties, with no logic of its own: amounts,
''' payment and tax figures, billing and shipment details, status text, custom and integration
''' fields, cancellation details, and line items. The address and cancellation-info properties and
''' the three lists (salesOrderItems, collections and collection) are created when the object is
''' constructed, so they start as empty instances rather than Nothing, but any caller can still
''' assign Nothing to them. Every date and time value, including dateTime, shipmentDateTime,
''' billingDate and the recursive range, is kept as an unparsed String, and money values are Double.
''' Nothing here checks or keeps in step derived figures such as total, paidAmount, balance and
''' netAmount.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data

    Public Property id As String
    Public Property dateTime As String
    Public Property total As Double
    Public Property recipient As String
    Public Property clientId As String
    Public Property clientName As String
    Public Property paidAmount As Double
    Public Property balance As Double
    Public Property term As Integer
    Public Property cashier As String
    Public Property billingAddress As SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_Address = New SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_Address
    Public Property billingRemark As String
    Public Property shipmentAdress As SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_Address = New SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_Address
    Public Property shipmentRemark As String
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
    Public Property isCashSales As Boolean
    Public Property isWebSales As Boolean
    Public Property rounding As Double
    Public Property recipientContact As String
    Public Property cancellationInfo As SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_CancellationInfo = New SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_CancellationInfo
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
    Public Property declarationSessionId As String
    Public Property eodLogId As String
    Public Property storeEODId As String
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
    Public Property salesOrderItems As List(Of SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_Item) = New List(Of SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_Item)
    Public Property collections As List(Of SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_Collections) = New List(Of SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_Collections)
    Public Property collection As List(Of SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_Collection) = New List(Of SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_Collection)
    Public Property deleted As Boolean
End Class
