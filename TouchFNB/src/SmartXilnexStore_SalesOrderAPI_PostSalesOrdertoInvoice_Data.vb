' A property bag for one sales order record posted as an invoice: header amounts, customer and
' cashier details, billing and shipment addresses, cancellation data, recurrence settings, custom
' fields, line items and collections. It holds only auto-properties, with no methods and no
' calculations. The nested address and cancellation objects and the three lists are created with
' New. A fresh instance therefore has empty child objects and empty lists rather than Nothing.
#Region "Post SalesOrder to Invoice Route"
Public Class SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data

    Public Property id As String
    ''' <summary>
    ''' Dates and times are kept as plain strings, and this class neither parses them nor enforces a
    ''' format.
    ''' </summary>
    Public Property dateTime As String
    ''' <summary>
    ''' Amounts are Double and default to 0. Nothing here rounds them; the separate rounding
    ''' property carries any adjustment.
    ''' </summary>
    Public Property total As Double
    Public Property recipient As String
    Public Property clientId As String
    Public Property clientName As String
    Public Property paidAmount As Double
    ''' <summary>
    ''' balance is not derived from total and paidAmount. Whoever fills the object must keep these
    ''' figures consistent.
    ''' </summary>
    Public Property balance As Double
    Public Property term As Integer
    Public Property cashier As String
    ''' <summary>
    ''' Created on construction, so fields can be set right away without assigning a new address
    ''' first.
    ''' </summary>
    Public Property billingAddress As New SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Address
    Public Property billingRemark As String
    ''' <summary>
    ''' Uses the same address type as billingAddress, but each property holds its own separate
    ''' object.
    ''' </summary>
    Public Property shipmentAdress As New SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Address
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
    'is the order cancelled?
    Public Property cancellationInfo As New SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_CancellationInfo
    Public Property netAmount As Double
    Public Property returnSales As Boolean
    Public Property internalSales As Boolean
    Public Property internalSalesLocationId As String
    'id of issue doo if internal sales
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
    ''' <summary>
    ''' Defaults to 0 when unset, and no check here stops a zero rate.
    ''' </summary>
    Public Property exchangeRate As Double

    ''' <summary>
    ''' The recurrence fields below are independent values, and nothing ties them to isRecursive
    ''' being True.
    ''' </summary>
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
    ''' Starts as an empty list, so callers can Add line items directly.
    ''' </summary>
    Public Property salesItems As New List(Of SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Item)

    Public Property collections As New List(Of SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Collections)

    ''' <summary>
    ''' A separate list from collections with a different element type, and the class keeps no link
    ''' between the two.
    ''' </summary>
    Public Property collection As New List(Of SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Collection)

    ''' <summary>
    ''' Defaults to False, like every Boolean here.
    ''' </summary>
    Public Property deleted As Boolean

End Class
#End Region
