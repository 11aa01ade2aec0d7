''' <summary>
''' Holds a sales order's cancellation details and its payment collection records as plain
''' properties with no logic of their own. Neither class refers to the other. Every string property
''' starts as Nothing until it is assigned.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data_CancellationInfo
    Public Property cancelBy As String
    Public Property cancelRemark As String
    Public Property IsoCancelDateTime As Isocanceldatetime
    Public Property cancelOutlet As String
End Class

''' <summary>
''' Numeric fields start at 0 and Boolean flags at False until assigned.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data_Collection
    Public Property id As String
    Public Property clientId As String
    Public Property invoiceId As String
    ''' <summary>
    ''' Money values are Double, which cannot hold every decimal exactly (0.1 is stored
    ''' approximately), so sums of amounts can drift by tiny fractions.
    ''' </summary>
    Public Property amount As Double
    Public Property method As String
    ''' <summary>
    ''' Created with New, so each collection gets its own card object rather than Nothing, until
    ''' something assigns over it.
    ''' </summary>
    Public Property xCard As New SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data_Collection_Xcard
    Public Property reference As String
    Public Property outlet As String
    ''' <summary>
    ''' Dates here are plain strings, so no format is checked or parsed by this class.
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
