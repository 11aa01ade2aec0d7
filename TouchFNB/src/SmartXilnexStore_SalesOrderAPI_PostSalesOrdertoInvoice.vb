''' <summary>
''' Groups sales order data, created non-null per instance, with key, module and reason strings.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice
    Public Property salesOrder As New SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data
    Public Property key As String
    Public Property integrationModule As String
    Public Property forceCompleteReason As String
End Class
