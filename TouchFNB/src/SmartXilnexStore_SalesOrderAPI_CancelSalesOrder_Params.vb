''' <summary>
''' Builds the relative cancel endpoint by inserting the current id into the path, so id must be set
''' before APIEndPoint is read.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Params

    Public ReadOnly Property APIEndPoint As String
        Get
            Return $"/logic/v2/salesorder/{id}/cancel"
        End Get
    End Property

    Public Property id As String

End Class
