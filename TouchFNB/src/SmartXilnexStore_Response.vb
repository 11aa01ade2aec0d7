' The Xilnex replies and the few request parts that the sync code names and no other file holds.
' Every reply carries ok, status, warning and error beside its data; property names are the JSON keys.

Public Class SmartXilnexStore_SalesAPI_CreateSalesInvoice_Response
    Public Property ok As String
    Public Property status As String
    Public Property warning As String
    ''' <summary>
    ''' The brackets are needed because Error is a Visual Basic keyword; the JSON key is still
    ''' "error", and the same holds in every reply class below.
    ''' </summary>
    Public Property [error] As String
    ''' <summary>
    ''' The invoice-creation reply reuses the GetSalesByID header type, so a newly created invoice
    ''' and a fetched one deserialize into the same shape. Because of As New, data is an empty
    ''' instance, not Nothing, when the reply has no data key.
    ''' </summary>
    Public Property data As New SmartXilnexStore_SalesAPI_GetSalesByID_Response_Header
End Class

Public Class SmartXilnexStore_SalesAPI_GetSalesByID_Response
    Public Property ok As String
    Public Property status As String
    Public Property warning As String
    Public Property [error] As String
    Public Property data As New SmartXilnexStore_SalesAPI_GetSalesByID_Response_Header
End Class

Public Class SmartXilnexStore_VoucherAPI_Redeem_Response
    Public Property ok As String
    Public Property status As String
    Public Property warning As String
    Public Property [error] As String
    Public Property data As New SmartXilnexStore_VoucherAPI_Redeem
End Class

Public Class SmartXilnexStore_ShipmentAPI_Shipment_Response
    Public Property ok As String
    Public Property status As String
    Public Property warning As String
    Public Property [error] As String
    Public Property data As New SmartXilnexStore_ShipmentAPI_Shipment
End Class

Public Class SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Response
    Public Property ok As String
    Public Property status As String
    Public Property warning As String
    Public Property [error] As String
    Public Property data As New SmartXilnexStore_SalesOrderAPI_CreateSalesOrder
End Class

Public Class SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Response
    Public Property ok As String
    Public Property status As String
    Public Property warning As String
    Public Property [error] As String
    Public Property data As New SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID
End Class

Public Class SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Response
    Public Property ok As String
    Public Property status As String
    Public Property warning As String
    Public Property [error] As String
    ''' <summary>
    ''' Unlike the other replies, which reuse the type named after their request, this reply's data
    ''' has its own _Response_Data type.
    ''' </summary>
    Public Property data As New SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Response_Data
End Class

Public Class SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Response
    Public Property ok As String
    Public Property status As String
    Public Property warning As String
    Public Property [error] As String
    Public Property data As New SmartXilnexStore_SalesOrderAPI_CancelSalesOrder
End Class

Public Class SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Params
    ''' <summary>
    ''' The endpoint is rebuilt on every read, so id must be set first. Serializing this object with
    ''' Newtonsoft also writes this read-only value as a key.
    ''' </summary>
    Public ReadOnly Property APIEndPoint As String
        Get
            ' id is inserted without escaping. For example, id "123" gives
            ' "/logic/v2/salesorder/123/postsalesinvoice", and an unset id leaves an empty
            ' segment, "salesorder//postsalesinvoice".
            Return $"/logic/v2/salesorder/{id}/postsalesinvoice"
        End Get
    End Property

    Public Property id As String
    ''' <summary>
    ''' outlet is not part of the endpoint path and travels separately from it.
    ''' </summary>
    Public Property outlet As String
End Class

Public Class SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Collections_Xcard
    Public Property cardNumber As String
    Public Property cardPin As String
End Class

''' <summary>
''' The four address classes have identical fields but are distinct types, so an address from one
''' API must be copied field by field into another.
''' </summary>
Public Class SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Address
    Public Property street As String
    Public Property city As String
    Public Property state As String
    Public Property zipcode As String
    Public Property country As String
End Class

Public Class SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data_Address
    Public Property street As String
    Public Property city As String
    Public Property state As String
    Public Property zipcode As String
    Public Property country As String
End Class

Public Class SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Address
    Public Property street As String
    Public Property city As String
    Public Property state As String
    Public Property zipcode As String
    Public Property country As String
End Class

Public Class SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_Address
    Public Property street As String
    Public Property city As String
    Public Property state As String
    Public Property zipcode As String
    Public Property country As String
End Class
