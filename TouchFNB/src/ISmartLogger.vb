''' <summary>
''' Contract for a logger that writes a message at a LoggingInfoLevel with accompanying info text.
''' </summary>
Public Interface ISmartLogger


    Property LogInfo As String

    Property LogLevel As LoggingInfoLevel

    Sub LogData(LogLevel As LoggingInfoLevel, LogInfo As String, message As String)

End Interface
