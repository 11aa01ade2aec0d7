''' <summary>
''' Holds one record as plain public properties with no logic or validation: strings, doubles,
''' integers and booleans, plus one nested card object. Each new instance creates its own card
''' object, so callers can set its fields without first assigning one.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_Collections
    Public Property id As String
    Public Property clientId As String
    Public Property invoiceId As String
    Public Property amount As Double
    Public Property method As String
    ''' <summary>
    ''' Created eagerly, so xCard returns a usable object on a fresh instance. It is Nothing only if
    ''' a caller assigns Nothing.
    ''' </summary>
    Dim _xCard As New SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_Collection_Xcard

    Public Property xCard As SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_Collection_Xcard
        Get
            Return _xCard
        End Get
        Set(value As SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_Collection_Xcard)
            _xCard = value
        End Set
    End Property
    Public Property reference As String
    Public Property outlet As String
    ''' <summary>
    ''' Date values are kept as raw strings; no format is enforced here.
    ''' </summary>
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
''' <summary>
''' Nested type for xCard: two string fields, no logic.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_Collection_Xcard
    Public Property cardNumber As String
    Public Property cardPin As String

End Class
