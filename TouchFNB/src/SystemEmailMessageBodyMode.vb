''' <summary>
''' Values start at 1, so a zero value is not any named mode.
''' </summary>
Public Enum SystemEmailMessageBodyMode
    ''' <summary>
    ''' Plain Text
    ''' </summary>
    ''' <remarks></remarks>
    PLAIN = 1

    HTML = 2
End Enum
