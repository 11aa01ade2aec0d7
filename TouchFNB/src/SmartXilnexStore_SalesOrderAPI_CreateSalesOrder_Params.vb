''' <summary>
''' Exposes one fixed, read-only path string for the sales order endpoint.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Params
    Public ReadOnly Property APIEndPoint As String
        Get
            Return "/logic/v2/salesorder"
        End Get
    End Property
End Class
