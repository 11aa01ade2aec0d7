''' <summary>
''' Defines two data classes: one with no members, and one that holds a nested sales-order data
''' object plus three string properties.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Response_Header_SalesItemID
End Class

Public Class SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID
    Public Property salesOrder As SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data
    Public Property key As String
    Public Property integrationModule As String
    Public Property forceCompleteReason As String

    Sub New()
        ' Creating the nested object here lets callers set its fields right after construction
        ' without first assigning it.
        salesOrder = New SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data
    End Sub
End Class
