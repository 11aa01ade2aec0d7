Namespace POCO
    Public Class CancelOrderRequestBody
        Public Property merchantID As String
        Public Property orderID As String
        Public Property cancelCode As Integer
    End Class

    ''' <summary>
    ''' CancelOrderRequest.DoRequest deserializes the cancel reply into this. The cancel test reads
    ''' cancelAble from it after cancelling.
    ''' </summary>
    Public Class CancelOrderResponse
        Public Property cancelAble As Boolean
        Public Property nonCancellationReason As String
    End Class
End Namespace
