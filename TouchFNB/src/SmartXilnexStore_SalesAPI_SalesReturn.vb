''' <summary>
''' Models a sales return as nested plain data holders: the outer wrapper owns one return record,
''' which carries header strings, a client, a rounding amount, and lists of items and collections.
''' The wrapper's record and both lists are created along with their owners, so callers can fill
''' them at once; the client is not, and stays Nothing until assigned.
''' </summary>
Public Class SmartXilnexStore_SalesAPI_SalesReturn

    Public Property sale As New SmartXilnexStore_SalesAPI_SalesReturn_Data

End Class

Public Class SmartXilnexStore_SalesAPI_SalesReturn_Data

    Public Property id As String
    Public Property dateTime As String
    Public Property term As Integer
    Public Property cashier As String
    Public Property status As String
    Public Property outlet As String
    Public Property remark As String
    Public Property customFieldValueOne As String
    Public Property customFieldValueTwo As String
    Public Property customFieldValueThree As String
    Public Property customFieldValueFour As String
    Public Property customFieldValueFive As String
    Public Property estimatedDeliveryDate As String
    ''' <summary>
    ''' Typed with the invoice client class rather than the return client class declared below, and
    ''' left Nothing until a caller sets it.
    ''' </summary>
    Public Property client As SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Client
    Public Property recipientContact As String
    Public Property recipientName As String
    Public Property salesPerson As String
    Public Property externalReferenceId As String
    Public Property rounding As Double

    ''' <summary>
    ''' Both lists start empty rather than Nothing, so a return with no items or collections still
    ''' yields lists that can be looped over.
    ''' </summary>
    Public Property items As New List(Of SmartXilnexStore_SalesAPI_SalesReturn_Data_Items)
    Public Property collections As New List(Of SmartXilnexStore_SalesAPI_SalesReturn_Data_Collections)

End Class

Public Class SmartXilnexStore_SalesAPI_SalesReturn_Data_Address

    Public Property street As String
    Public Property city As String
    Public Property state As String
    Public Property zipcode As String
    Public Property country As String

End Class

Public Class SmartXilnexStore_SalesAPI_SalesReturn_Data_Client

    Public Property id As String
    Public Property name As String
    Public Property email As String
    Public Property contactNo As String
    Public Property alternateContactNo As String
    Public Property clientCode As String
    Public Property recipientContact As String
    Public Property recipientName As String

    ''' <summary>
    ''' Billing and shipping addresses are separate instances made with each client, so changing one
    ''' never alters the other.
    ''' </summary>
    Public Property billingAddress As New SmartXilnexStore_SalesAPI_SalesReturn_Data_Address
    Public Property shippingAddress As New SmartXilnexStore_SalesAPI_SalesReturn_Data_Address
    Public Property billingRemark As String
    Public Property shippingRemark As String

    Public Property shippingDateTime As String
    Public Property IsoShippingDateTime As String


    Public Property type As String
    Public Property paymentTerms As Integer
    Public Property individualDiscount As Double

End Class
