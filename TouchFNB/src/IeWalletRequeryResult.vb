''' <summary>
''' Contract for the outcome of re-querying an e-wallet transaction: status, references, amount,
''' time and payment type.
''' </summary>
Public Interface IeWalletRequeryResult

    Property TransactionStatus() As Boolean

    Property PosReferenceNumber() As String
    Property TransactionId() As String
    Property TransactionAmount() As Double
    Property TerminalId() As String

    ''' <summary> Date Time of the transaction</summary>
    Property TransactionDateTime() As DateTime

    Property PaymentType() As String
    Property PaymentTypeDescription() As String

    ''' <summary>
    ''' ErrorLevel classifies the error by EWalletErrorLevelEnum, with the message and description
    ''' held as text.
    ''' </summary>
    Property ErrorLevel As EWalletErrorLevelEnum
    Property ErrorMessage As String
    Property ErrorDescription As String

End Interface
