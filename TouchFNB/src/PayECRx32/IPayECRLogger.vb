' Contract for a logger that writes one message string to a log.
Namespace PayECRx32
Public Interface IPayECRLogger
    Sub WriteToLog(message As String)
End Interface
End Namespace
