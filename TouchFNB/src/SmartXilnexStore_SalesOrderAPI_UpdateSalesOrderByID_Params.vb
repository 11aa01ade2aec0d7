''' <summary>
''' Builds the v2 sales-order endpoint path from id each time it is read; a Nothing id leaves the
''' path ending in a slash.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Params
    Public ReadOnly Property APIEndPoint As String
        Get
            Return $"/logic/v2/salesorder/{id}"
        End Get
    End Property

    Public Property id As String

End Class
