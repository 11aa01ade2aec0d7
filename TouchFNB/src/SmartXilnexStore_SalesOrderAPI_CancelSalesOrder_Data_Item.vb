''' <summary>
''' Holds one sales-order line item as plain read-write properties, with no logic of its own. Most
''' members are strings, doubles and booleans. The two initialised members, prices and subItems,
''' start as new objects, so a freshly made item never has them as Nothing until they are
''' reassigned. Each entry in subItems is another instance of this same class, so an item can carry
''' a tree of child items of any depth.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_Item
    Public Property id As String
    Public Property itemId As String
    Public Property itemName As String
    Public Property itemType As String
    Public Property itemModel As String
    Public Property description As String
    ''' <summary>
    ''' On a new instance, Double properties start at 0 and String properties start as Nothing. An
    ''' unset price therefore reads the same as a real price of 0.
    ''' </summary>
    Public Property unitPrice As Double
    Public Property vendorCode As String
    Public Property salesOrderId As String
    Public Property returnId As String
    Public Property numberOfReturn As Double
    Public Property quantity As Double
    Public Property shippedQuantity As Double
    Public Property profit As Double
    Public Property cost As Double
    Public Property discountPercentage As Double
    Public Property instoreLocation As String
    Public Property brand As String
    Public Property clientId As String
    Public Property clientName As String
    ''' <summary>
    ''' The square brackets are needed because Date is a reserved word in Visual Basic; the property
    ''' is still called date. The value is kept as a String, so this class does no date parsing or
    ''' format checking.
    ''' </summary>
    Public Property [date] As String
    Public Property outlet As String
    Public Property itemCode As String
    ''' <summary>
    ''' A new Prices object is created for every new item, so callers can read prices without a null
    ''' check until someone assigns Nothing to it.
    ''' </summary>
    Public Property prices As New Prices
    Public Property isUniqueItem As Boolean
    Public Property uniqueId As String
    Public Property isPackage As Boolean
    Public Property isService As Boolean
    Public Property isPrepack As Boolean
    Public Property commissionOne As Double
    Public Property commissionRateOne As Double
    Public Property commissionTwo As Double
    Public Property commissionRateTwo As Double
    Public Property commissionThree As Double
    Public Property commissionRateThree As Double
    Public Property commissionFour As Double
    Public Property commissionRateFour As Double
    Public Property itemCategory As String
    Public Property remark As String
    Public Property packageCode As String
    Public Property isPrint As Boolean
    Public Property parentId As String
    Public Property pcId As String
    Public Property itemIndex As String
    Public Property isMatrix As Boolean
    Public Property matrixId As String
    Public Property matrixBarcode As String
    Public Property matrixX As String
    Public Property matrixY As String
    Public Property isFOC As Boolean
    Public Property salesOrderPerson As String
    Public Property alternateLookUp As String
    Public Property uom As String
    Public Property size As String
    ''' <summary>
    ''' Unlike the other is-prefixed flags, which are Boolean, this one is an Integer. It starts at
    ''' 0 and can hold any integer, not just true or false.
    ''' </summary>
    Public Property isWeighted As Integer
    Public Property scanCode As String
    Public Property epayTransactionId As String
    Public Property salesNo As String
    Public Property status As String
    Public Property quotationsNo As String
    Public Property postedQuantity As Double
    Public Property postingQuantity As Double
    Public Property multiLevelDiscount As String
    Public Property declarationSessionId As String
    Public Property eodLogId As String
    Public Property promoIgnore As Boolean
    Public Property promoGuid As String
    Public Property customField1 As String
    Public Property customField2 As String
    Public Property customField3 As String
    Public Property customField4 As String
    Public Property customField5 As String
    Public Property promoGroup As String
    Public Property gstTaxCode As String
    Public Property gstPercentage As Double
    Public Property gstAmount As Double
    Public Property gstInclusive As Boolean
    Public Property enterPrice As Double
    Public Property isAdhoc As Boolean
    Public Property recursiveDateFrom As String
    Public Property recursiveDateTo As String
    Public Property foreignUnitPrice As Double
    Public Property foreignSubtotal As Double
    Public Property subTotal As Double
    Public Property totalTaxAmount As Double
    Public Property totalDiscountAmount As Double
    Public Property deleted As Boolean
    ''' <summary>
    ''' This is an Integer, while the three prioritizedBy members after it are Strings.
    ''' </summary>
    Public Property prioritizedByItemId As Integer
    Public Property prioritizedByItemCode As String
    Public Property prioritizedByBarcode As String
    Public Property prioritizedByAlternatelookup As String
    Public Property quotationsItemId As String
    ''' <summary>
    ''' The list starts empty, not Nothing, so a For Each over it works on a new item. Nested items
    ''' have their own subItems, so code that must reach every item has to recurse.
    ''' </summary>
    Public Property subItems As New List(Of SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_Item)
End Class
