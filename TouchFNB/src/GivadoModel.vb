' Describes the JSON exchanged with Givado. It covers an order status update request carrying a
' list of order number pairs, its reply, and the authentication reply with its token data.
' Property names match the JSON keys.
Imports Newtonsoft.Json

Public Class GivadoUpdateOrderStatus
    Public Property deliveryOrderNumber As String
    Public Property status As String
    Public Property vehicle_type As String
    Public Property orderList As List(Of GivadoOrder)
End Class
Public Class GivadoOrder
    Public Property smartOrderNumber As String
    Public Property eCommOrderNumber As String
End Class

Public Class GivadoUpdateOrderStatusResult
    Public Property success As String
    ''' <summary>
    ''' Error is a Visual Basic keyword, so the JSON key "error" is mapped to _error.
    ''' </summary>
    <JsonProperty("error")>
    Public Property _error As Object
    Public Property data As Object
    Public Property status As String
End Class

Public Class POST_ApiAuthentication_Result
    Public Property success As Integer
    <JsonProperty("error")>
    Public Property _error As Object
    ''' <summary>
    ''' Holds access_token, whose lifetime in expires_in is not tracked anywhere in these files.
    ''' </summary>
    Public Property data As TokenData
    Public Class TokenData
        Public Property access_token As String
        Public Property expires_in As Integer
        Public Property token_type As String
    End Class
End Class
