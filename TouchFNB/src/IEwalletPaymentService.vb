''' <summary>
''' Contract for making an e-wallet payment for an amount and POS reference, returning an
''' IeWalletResult.
''' </summary>
Public Interface IEwalletPaymentService

    Function DoPayment(PaymentCode As String, Amount As Double, PosRefNum As String, TerminalId As String, Remark As String) As IeWalletResult

End Interface
