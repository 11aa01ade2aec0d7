Namespace POCO
    ''' <summary>
    ''' One page of the partner order list; more is True when a later page holds further orders.
    ''' </summary>
    Public Class ListOrderResponse
        Public Property orders As grabOrder() = {}
        Public Property more As Boolean
    End Class
End Namespace
