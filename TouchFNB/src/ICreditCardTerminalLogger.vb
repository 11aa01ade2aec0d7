''' <summary>
''' Contract for logging a terminal message with its document number, receive-or-send mode and user
''' code.
''' </summary>
Public Interface ICreditCardTerminalLogger
    Sub LogData(DocumentNo As String, MessageData As String, MessageDataType As LogTerminalMessageModeEnum, UserCode As String)
End Interface
