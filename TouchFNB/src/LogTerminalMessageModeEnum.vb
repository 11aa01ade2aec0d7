Public Enum LogTerminalMessageModeEnum
    ''' <summary>
    ''' NONE has no explicit value but gets 0 as the first member.
    ''' </summary>
    NONE
    ''' <summary>
    ''' Receive
    ''' </summary>
    ''' <remarks></remarks>
    RECEIVE = 1

    ''' <summary>
    ''' Send
    ''' </summary>
    ''' <remarks></remarks>
    SEND = 2

End Enum
