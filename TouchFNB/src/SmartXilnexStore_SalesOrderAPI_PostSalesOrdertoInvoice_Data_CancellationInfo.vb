''' <summary>
''' Plain auto-properties recording who cancelled, the remark, the outlet, and the time as an
''' Isocanceldatetime object.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_CancellationInfo
    Public Property cancelBy As String
    Public Property cancelRemark As String
    Public Property IsoCancelDateTime As Isocanceldatetime
    Public Property cancelOutlet As String
End Class
