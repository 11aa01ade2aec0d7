''' <summary>
''' Operation types SALES and VOID numbered 1 and 2, with NONE at 0.
''' </summary>
Public Enum PaySysOperationTypeEnum
    NONE = 0

    SALES = 1

    VOID = 2
End Enum
