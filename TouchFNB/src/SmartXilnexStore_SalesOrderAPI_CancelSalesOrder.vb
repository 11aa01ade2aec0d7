''' <summary>
''' Groups a sales order object, created on construction, with key, integration module and
''' force-complete reason strings.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_CancelSalesOrder

    Property salesOrder As New SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data
    Property key As String
    Property integrationModule As String
    Property forceCompleteReason As String

End Class
