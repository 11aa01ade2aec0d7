''' <summary>Hands a PaySys refund from the refund screens to frmPayment, which voids it on the terminal once shown.</summary>
Public Class PaysysRefundContainer
    Private Shared _instance As PaysysRefundContainer

    Public Shared Function GetInstance() As PaysysRefundContainer
        If _instance Is Nothing Then _instance = New PaysysRefundContainer()
        Return _instance
    End Function

    Public Property IsPaySysPaymentRefund As Boolean
    Public Property PaySysRefundAmount As Decimal
    Public Property PaysysTraceNo As String
    Public Property PaySysPaymentCode As String
    Public Property PaysysVoidHostNo As String
End Class
