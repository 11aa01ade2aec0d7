''' <summary>
''' Describes posting payments to a sale. The request body holds a list of payment collections, each
''' with amounts, method, card details, dates and outlet. The Params class turns a sale id into the
''' endpoint path. The Response classes hold status fields plus a data block that lists the
''' collections sent back, with the same members as the request collection and the same card class
''' for xCard.
''' </summary>
Public Class SmartXilnexStore_SalesAPI_AddPayment
    ''' <summary>
    ''' Starts as an empty list, so payments can be added straight away without a Nothing check.
    ''' </summary>
    Public Property collections() As List(Of SmartXilnexStore_SalesAPI_AddPayment_Collections) = New List(Of SmartXilnexStore_SalesAPI_AddPayment_Collections)
End Class

Public Class SmartXilnexStore_SalesAPI_AddPayment_Collections
    Public Property clientId() As String
    Public Property amount() As String
    Public Property [method]() As String
    ''' <summary>
    ''' Pre-created card object whose fields stay Nothing unless set, so a payment without a card
    ''' still carries an empty xCard.
    ''' </summary>
    Public Property xCard() As SmartXilnexStore_SalesAPI_AddPayment_Collections_xCard = New SmartXilnexStore_SalesAPI_AddPayment_Collections_xCard
    Public Property reference() As String
    Public Property paymentDate() As String
    Public Property creditCardRate() As Double
    Public Property cardAppCode() As String
    Public Property cardType() As String
    Public Property outlet() As String
    Public Property tenderAmount() As Double
    Public Property businessDate() As String
    Public Property internalReferenceId() As String
    Public Property receivedByCashierName() As String
End Class

Public Class SmartXilnexStore_SalesAPI_AddPayment_Collections_xCard
    Public Property cardNumber() As String
    Public Property cardPin() As String
End Class
Public Class SmartXilnexStore_SalesAPI_AddPayment_Params
    Public Property id() As String
    Public ReadOnly Property APIEndPoint() As String
        Get
            ' Built on each read from the current id: id "S123" gives
            ' "/logic/v2/sales/S123/payments", and a Nothing id leaves an empty segment,
            ' "/logic/v2/sales//payments".
            Return String.Format("/logic/v2/sales/{0}/payments", Me.id)
        End Get
    End Property
End Class

Public Class SmartXilnexStore_SalesAPI_AddPayment_Response
    Public Property ok() As String
    Public Property status() As String
    Public Property warning() As String
    Public Property _error() As String
    Public Property data() As SmartXilnexStore_SalesAPI_AddPayment_Response_Data = New SmartXilnexStore_SalesAPI_AddPayment_Response_Data
End Class
Public Class SmartXilnexStore_SalesAPI_AddPayment_Response_Data
    Public Property metadata() As String
    Public Property collection() As String
    ''' <summary>
    ''' Empty list by default, so reading it right after construction gives zero items rather than
    ''' Nothing.
    ''' </summary>
    Public Property collections() As List(Of SmartXilnexStore_SalesAPI_AddPayment_Response_Data_Collections) = New List(Of SmartXilnexStore_SalesAPI_AddPayment_Response_Data_Collections)
    Public Property collectionInfo() As String
    Public Property otherPaymentTypes() As String
End Class

Public Class SmartXilnexStore_SalesAPI_AddPayment_Response_Data_Collections
    Public Property clientId() As String
    Public Property amount() As String
    Public Property [method]() As String
    Public Property xCard() As SmartXilnexStore_SalesAPI_AddPayment_Collections_xCard = New SmartXilnexStore_SalesAPI_AddPayment_Collections_xCard
    Public Property reference() As String
    Public Property paymentDate() As String
    Public Property creditCardRate() As Double
    Public Property cardAppCode() As String
    Public Property cardType() As String
    Public Property outlet() As String
    Public Property tenderAmount() As Double
    Public Property businessDate() As String
    Public Property internalReferenceId() As String
    Public Property receivedByCashierName() As String
End Class
