''' <summary>
''' Logging levels in rising order, from NONE at 0 up to FATAL_ERROR at 4.
''' </summary>
Public Enum LoggingInfoLevel
    NONE = 0
    DEBUG = 1
    INFO = 2
    WARNING = 3
    FATAL_ERROR = 4
End Enum
