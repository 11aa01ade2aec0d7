''' <summary>
''' Plain data classes describe a sales-return call: payment records with card, prepaid, currency
''' and session fields, returned line items, a parameters object holding the fixed endpoint path and
''' a rounding flag, and a response wrapper. They hold values only and run no logic of their own.
''' The response wrapper links to a separate header type for its data.
''' </summary>
Public Class SmartXilnexStore_SalesAPI_SalesReturn_Data_Collections
    Public Property id As String
    Public Property clientId As String
    Public Property invoiceId As String
    Public Property amount As Double
    Public Property method As String
    ''' <summary>
    ''' Typed with the Xcard class of the CreateSalesInvoice collections, so any change to that
    ''' class also changes this payment shape.
    ''' </summary>
    Public Property xCard As SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Collections_Xcard
    Public Property reference As String
    Public Property outlet As String
    Public Property paymentDate As String
    Public Property isVoid As Boolean
    Public Property creditCardRate As Integer
    Public Property siteId As Integer
    Public Property cardAppCode As String
    Public Property cardType As String
    Public Property status As String
    Public Property receivedBy As String
    Public Property cardExpiry As String
    Public Property traceNumber As String
    Public Property remark As String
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
    Public Property deleted As Boolean
End Class

Public Class SmartXilnexStore_SalesAPI_SalesReturn_Data_Items
    Public Property id As String
    Public Property unitPrice As Double
    Public Property quantity As Double
    Public Property deliveryQuantity As Double
    Public Property discountPercentage As Double
    Public Property discountAmount As Double
    Public Property remark As String
    Public Property salesPerson As String
    Public Property enterPrice As Double
    ''' <summary>
    ''' Declared as Object, so it can hold a value of any type and readers must check its type
    ''' before use.
    ''' </summary>
    Public Property discountRemark As Object
    Public Property totalDiscountAmount As Double
End Class

Public Class SmartXilnexStore_SalesAPI_SalesReturn_Params
    Public ReadOnly Property APIEndPoint As String
        Get
            ' Fixed relative path with no host, shared by every instance because the property has
            ' no setter.
            Return "/logic/v2/sales/salesreturn/"
        End Get
    End Property

    ''' <summary>
    ''' Held as an Integer rather than a Boolean, and starts at 0 on each new instance unless set.
    ''' </summary>
    Public Property disableRounding As Integer = 0

End Class

Public Class SmartXilnexStore_SalesAPI_SalesReturn_Response
    ''' <summary>
    ''' Typed as String, not Boolean, so checks must compare text.
    ''' </summary>
    Public Property ok As String
    Public Property status As String
    Public Property warning As String
    ''' <summary>
    ''' Brackets escape the Visual Basic keyword Error so it can serve as a property name.
    ''' </summary>
    Public Property [error] As String
    ''' <summary>
    ''' Starts with a new header object, so data is not Nothing right after construction, though it
    ''' can later be set to Nothing.
    ''' </summary>
    Public Property data As SmartXilnexStore_SalesAPI_SalesReturn_Response_Header = New SmartXilnexStore_SalesAPI_SalesReturn_Response_Header
End Class
