''' <summary>What frmSarawakPay hands back to the payment screen for a confirmed order.</summary>
Public Class frmSarawakPayResponse
    Public Property ResMerchantID As String
    Public Property ResStatusCode As String
    Public Property ResApprovalCode As String
    Public Property ResBatchNumber As String
    Public Property ResPaymentType As String
    Public Property ResCardPan As String
    Public Property ResCardType As String
    Public Property ResCardHolderName As String
    Public Property ResInvoiceNumber As String
    Public Property ResTerminalID As String
    Public Property ResTransactionDateTime As DateTime
End Class
