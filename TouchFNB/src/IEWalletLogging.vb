''' <summary>
''' Contract for an e-wallet logger, holding LogInfo text and a LogLevel beside a message-logging
''' call.
''' </summary>
Public Interface IEWalletLogging

    Property LogInfo As String

    Property LogLevel As LoggingInfoLevel

    Sub LoggingData(message As String)

End Interface
