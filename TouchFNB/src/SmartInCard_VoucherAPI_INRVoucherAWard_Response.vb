''' <summary>
''' Plain container of string properties for a voucher award reply, covering status, messages,
''' invoice and approval numbers; it holds no logic.
''' </summary>
Public Class SmartInCard_VoucherAPI_INRVoucherAWard_Response

    Public Property Status As String
    Public Property trxStatus As String
    Public Property statusMsg As String
    Public Property invoiceNo As String
    Public Property approvalNo As String
    Public Property Command As String
    Public Property apiVersion As String
    Public Property DebugMsg As String

End Class
