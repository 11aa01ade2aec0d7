''' <summary>
''' Two plain data classes hold one payment record and the card details nested inside it; every
''' member is a settable auto-property with no checks, and the constructor creates the nested card
''' object up front.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Data_Collections
    Public Sub New()
        ' Creating the card object here lets a caller write xCard.cardNumber right after New
        ' without a null check, though xCard can still be set to Nothing later.
        xCard = New SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Data_Collection_Xcard
    End Sub
    Public Property id As String
    Public Property clientId As String
    Public Property invoiceId As String
    Public Property amount As Double
    Public Property method As String
    ''' <summary>
    ''' This is not read-only, so a caller may replace the card object built in the constructor or
    ''' clear it.
    ''' </summary>
    Public Property xCard As SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Data_Collection_Xcard
    Public Property reference As String
    Public Property outlet As String
    Public Property paymentDate As String
    Public Property isVoid As Boolean
    ''' <summary>
    ''' As an Integer, this cannot hold a fractional rate.
    ''' </summary>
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
''' Nothing creates this except the constructor above, and both strings stay Nothing until assigned.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Data_Collection_Xcard
    Public Property cardNumber As String
    Public Property cardPin As String
End Class
