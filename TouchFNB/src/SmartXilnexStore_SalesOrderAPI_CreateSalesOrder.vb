''' <summary>
''' Groups a sales order object with key, integration module and force-complete reason strings;
''' salesOrder is created with the instance, so it starts non-null.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_CreateSalesOrder

    Public Property salesOrder As New SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Data

    Public Property key As String

    Public Property integrationModule As String

    Public Property forceCompleteReason As String

End Class
