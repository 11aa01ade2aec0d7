' Plain data holders for creating a sales order, with no logic of their own. The address,
' cancellation info and collection classes are filled property by property by calling code. Only
' the collection class builds a nested object at construction; the cancellation timestamp starts
' empty.
#Region "CreateSalesOrder"

Public Class SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Data_Address
    Public Property street As String
    Public Property city As String
    Public Property state As String
    Public Property zipcode As String
    Public Property country As String
End Class

Public Class SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Data_CancellationInfo
    Public Property cancelBy As String
    Public Property cancelRemark As String
    ''' <summary>
    ''' Unlike xCard in the collection class, this starts as Nothing, so it must be assigned before
    ''' any of its members are read.
    ''' </summary>
    Public Property IsoCancelDateTime As Isocanceldatetime
    Public Property cancelOutlet As String
End Class

''' <summary>
''' Holds one moment in five separate string forms; nothing keeps them consistent or checks their
''' format.
''' </summary>
Public Class Isocanceldatetime
    Public Property IsoPerformDate As String
    Public Property PerformDate As String
    Public Property PerformTime As String
    Public Property DateTimePerformDate As String
    Public Property PerformDateTime As String
End Class

Public Class SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Data_Collection
    Public Property id As String
    Public Property clientId As String
    Public Property invoiceId As String
    ''' <summary>
    ''' Money values here are Double, so decimal amounts such as 0.1 are not held exactly and sums
    ''' can drift slightly.
    ''' </summary>
    Public Property amount As Double
    Public Property method As String
    ''' <summary>
    ''' The As New initializer gives every instance its own xCard object, so it is never Nothing
    ''' unless code sets it to Nothing.
    ''' </summary>
    Public Property xCard As New SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Data_Collection_Xcard
    Public Property reference As String
    Public Property outlet As String
    Public Property paymentDate As String
    Public Property isVoid As Boolean
    ''' <summary>
    ''' Integer storage means a fractional rate such as 1.5 cannot be held here.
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

#End Region
