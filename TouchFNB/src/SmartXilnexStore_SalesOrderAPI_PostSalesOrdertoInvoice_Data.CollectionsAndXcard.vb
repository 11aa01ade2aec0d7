''' <summary>
''' Holds one payment record as plain public properties with no logic of its own, and nests a second
''' class carrying a card number and PIN under the xCard property; each new record starts with its
''' own empty xCard instance.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Collections
    Public Property id As String

    Public Property clientId As String

    Public Property invoiceId As String

    Public Property amount As Double

    Public Property method As String

    ''' <summary>
    ''' The initializer builds a separate card object for every record, so xCard is never Nothing
    ''' after construction unless code later assigns Nothing to it.
    ''' </summary>
    Public Property xCard As New SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Collection_Xcard

    Public Property reference As String

    Public Property outlet As String

    ''' <summary>
    ''' Dates here are plain strings, so no format or validity is checked on assignment.
    ''' </summary>
    Public Property paymentDate As String

    Public Property isVoid As Boolean

    ''' <summary>
    ''' Integer holds whole numbers only, so a fractional rate cannot be stored.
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
''' Both properties start as Nothing until set.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Collection_Xcard
    Public Property cardNumber As String
    Public Property cardPin As String
End Class
