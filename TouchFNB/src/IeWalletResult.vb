''' <summary>
''' Contract for an e-wallet payment result, the type that IEwalletPaymentService.DoPayment returns,
''' holding response and transaction flags, ids, amount and time.
''' </summary>
Public Interface IeWalletResult
    Property WebResponseBool As Boolean
    Property TransactionAmount As Double
    Property TransactionStatus As Boolean
    Property TransactionId As String

    Property PaymentType As String
    Property PaymentTypeDescription As String
    Property PosReferenceNumber As String

    Property MerchantId As String
    Property TerminalId As String

    Property ResTransactionDateTime As DateTime

    ''' <summary>
    ''' ErrorLevel classifies the error by EWalletErrorLevelEnum, with the message and description
    ''' held as text.
    ''' </summary>
    Property ErrorLevel As EWalletErrorLevelEnum
    Property ErrorMessage As String
    Property ErrorDescription As String

End Interface
