Imports Newtonsoft.Json
Imports Newtonsoft.Json.Converters

Namespace POCO
    ''' <summary>
    ''' Body of the edit-order PUT: the items to change, each by id, with its new quantity and price or
    ''' its deletion. With onlyRecalculate the partner API returns the new totals without saving them.
    ''' </summary>
    Public Class EditOrderRequestBody
        Public Property orderID As String
        Public Property items As OrderItem()
        Public Property onlyRecalculate As Boolean

        Public Class OrderItem
            Public Property id As String
            Public Property quantity As Integer
            Public Property price As Integer
            <JsonConverter(GetType(StringEnumConverter))>
            Public Property status As EditOrderItemStatusEnum
        End Class
    End Class
End Namespace
