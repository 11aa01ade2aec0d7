''' <summary>
''' Holds the fields of one payment collection record as plain auto-properties, with no logic or
''' validation; only xCard gets a default value.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Collection
    Public Property id As String
    Public Property clientId As String
    Public Property invoiceId As String
    ''' <summary>
    ''' Nothing here ties amount, tenderAmount and change together, so any relation between them
    ''' must be kept by the code that fills them.
    ''' </summary>
    Public Property amount As Double
    Public Property method As String
    ''' <summary>
    ''' As New gives every instance its own Xcard object at construction, so xCard is never Nothing
    ''' unless a caller assigns Nothing to it.
    ''' </summary>
    Public Property xCard As New SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Collection_Xcard
    Public Property reference As String
    Public Property outlet As String
    ''' <summary>
    ''' Dates such as paymentDate, businessDate and usedDate are plain strings, so no format is
    ''' checked here.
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
