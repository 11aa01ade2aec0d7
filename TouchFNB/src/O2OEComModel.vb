' Describes the JSON for the O2OECom order routes. It covers the history and status update bodies,
' their success and error replies, and the status master list. In the list, each entry pairs a
' status id and language id with a name.
Imports Newtonsoft.Json

Public Class O2OEComUpdateOrderHistory
    Public Property order_status_id As String
    Public Property notify As String
    Public Property comment As String
End Class
Public Class O2OEComUpdateOrderHistoryResult
    Public Property success As String
    ''' <summary>
    ''' Mapped to the JSON key "error" because Error is a Visual Basic keyword.
    ''' </summary>
    <JsonProperty("error")>
    Public Property _error As String
End Class

Public Class O2OEComUpdateOrderStatus
    Public Property status As String
End Class

Public Class O2OEComUpdateOrderStatusResult
    Public Property success As String
    <JsonProperty("error")>
    Public Property _error As String
End Class

Public Class O2OEComGetOrderStatusMasterResult
    Public Class O2OEComOrderStatus
        Public Property order_status_id As String
        Public Property language_id As String
        Public Property name As String
    End Class
    ''' <summary>
    ''' These two keys have no JsonProperty attribute, so Newtonsoft's case-insensitive matching
    ''' binds them to lowercase success and data.
    ''' </summary>
    Public Property Success As String
    Public Property Data As List(Of O2OEComOrderStatus)
End Class
