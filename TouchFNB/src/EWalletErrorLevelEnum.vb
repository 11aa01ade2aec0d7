''' <summary>
''' Three ranked severities: None (0), Warning (1) and Error (2).
''' </summary>
Public Enum EWalletErrorLevelEnum
    None = 0
    Warning = 1
    [Error] = 2
End Enum
